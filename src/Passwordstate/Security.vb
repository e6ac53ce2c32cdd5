Imports System.Configuration
Imports System.IO
Imports System.Security.Cryptography

Namespace Passwordstate.Security

    ''' <summary>
    ''' AES encryption of stored values, under the key in the EncryptionKey setting (base64, 32
    ''' bytes). Each value gets its own random IV, stored before the cipher text; the result is base64.
    ''' </summary>
    Public Class Encryption

        Private Shared Function NewAes() As Aes
            Dim aes = System.Security.Cryptography.Aes.Create()
            aes.Key = Convert.FromBase64String(ConfigurationManager.AppSettings("EncryptionKey"))
            Return aes
        End Function

        Public Shared Function Encrypt(ByVal plainText As String) As String
            Using aes = NewAes(), ms As New MemoryStream()
                ms.Write(aes.IV, 0, aes.IV.Length)
                Using cs As New CryptoStream(ms, aes.CreateEncryptor(), CryptoStreamMode.Write), sw As New StreamWriter(cs)
                    sw.Write(plainText)
                End Using
                Return Convert.ToBase64String(ms.ToArray())
            End Using
        End Function

        Public Shared Function Decrypt(ByVal cipherText As String) As String
            Dim data = Convert.FromBase64String(cipherText)
            Using aes = NewAes()
                aes.IV = data.Take(aes.BlockSize \ 8).ToArray()
                Using ms As New MemoryStream(data, aes.IV.Length, data.Length - aes.IV.Length),
                      cs As New CryptoStream(ms, aes.CreateDecryptor(), CryptoStreamMode.Read), sr As New StreamReader(cs)
                    Return sr.ReadToEnd()
                End Using
            End Using
        End Function

    End Class

End Namespace
