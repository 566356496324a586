Imports System.Security.Cryptography
''' <summary>
''' 128-bit AES encryption. The key and IV are derived from the passphrase alone, so the same text
''' and passphrase always give the same Base64 string.
''' </summary>
Public Class Crypter
    Public Function EncryptString128Bit(ByVal text As String, ByVal passphrase As String) As String
        Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(text)
        Using kdf As New Rfc2898DeriveBytes(passphrase, System.Text.Encoding.UTF8.GetBytes("Crypter128"), 1000), alg As Aes = Aes.Create()
            alg.Key = kdf.GetBytes(16)
            alg.IV = kdf.GetBytes(16)
            Return Convert.ToBase64String(alg.CreateEncryptor().TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function
End Class
