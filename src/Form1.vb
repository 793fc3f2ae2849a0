''' <summary>
''' Hashes the text in TextBox1 with SHA-256 when Button1 is clicked and shows the digest in
''' TextBox2 as lowercase hexadecimal.
''' </summary>
Public Class Form1


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        Dim Pass As String

        Pass = TextBox1.Text

        Dim sha256Provider As Security.Cryptography.SHA256CryptoServiceProvider
        Dim Hash() As Byte
        Dim Result As String

        sha256Provider = New Security.Cryptography.SHA256CryptoServiceProvider()

        ' The text is encoded as UTF-8 before hashing.
        Hash = sha256Provider.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Pass))
        sha256Provider.Dispose()
        Result = ""

        For Each b As Byte In Hash
            ' "x2" writes each byte as two lowercase hex digits with a leading zero, so byte 10
            ' becomes "0a" and the 32-byte hash becomes 64 characters.
            Result += b.ToString("x2")
        Next


        TextBox2.Text = Result


    End Sub
End Class
