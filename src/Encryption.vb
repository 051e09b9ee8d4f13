Public Class Encryption
    Private ReadOnly key As Byte()
    Private ReadOnly iv As Byte()

    ''' <summary>
    ''' The AES key is the SHA-256 hash of the password and the IV its MD5 hash, so the same
    ''' password always decrypts what it encrypted.
    ''' </summary>
    Public Sub New(ByVal password As String)
        Dim bytes As Byte() = Encoding.UTF8.GetBytes(password)
        Using sha As New SHA256Managed()
            key = sha.ComputeHash(bytes)
        End Using
        Using md5 As New MD5CryptoServiceProvider()
            iv = md5.ComputeHash(bytes)
        End Using
    End Sub

    Public Function Encrypt(ByVal text As String) As String
        Dim data As Byte() = Encoding.UTF8.GetBytes(text)
        Return Convert.ToBase64String(Transform(data, True))
    End Function

    Public Function Decrypt(ByVal text As String) As String
        Dim data As Byte() = Convert.FromBase64String(text)
        Return Encoding.UTF8.GetString(Transform(data, False))
    End Function

    Private Function Transform(ByVal data As Byte(), ByVal encrypting As Boolean) As Byte()
        Using aes As New RijndaelManaged()
            Dim crypto As ICryptoTransform = If(encrypting, aes.CreateEncryptor(key, iv), aes.CreateDecryptor(key, iv))
            Return crypto.TransformFinalBlock(data, 0, data.Length)
        End Using
    End Function
End Class
