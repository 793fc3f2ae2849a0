Public Class Form1Tests

    ' Empty input hashes the empty string; a non-ASCII character is hashed as its UTF-8 bytes.
    <Theory>
    <InlineData("abc", "ba7816bf8f01cfea414140de5dae2223b00361a396177a9cb410ff61f20015ad")>
    <InlineData("", "e3b0c44298fc1c149afbf4c8996fb92427ae41e4649b934ca495991b7852b855")>
    <InlineData("é", "4a99557e4033c3539de2eb65472017cad5f9557f7a0625a09f1c3f6e2ba69c4c")>
    Public Sub EncodeShowsTheDigestInTheBottomBox(text As String, digest As String)
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = text
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal(digest, form.Controls("TextBox2").Text)
        End Using
    End Sub
End Class
