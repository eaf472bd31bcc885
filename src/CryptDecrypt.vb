Imports System.Security.Cryptography

''' <summary>
''' Firmware file cipher: the file holds the Intel-HEX text encrypted with AES-256-CBC and written
''' as Base64. The AES key is the SHA-256 of the key string and the IV the MD5 of the same string.
''' </summary>
Public Class CryptDecrypt

    ''' <summary>
    ''' Gives the plain text, or "" when the text is no such file for this key.
    ''' </summary>
    Public Function Decrypt(ByVal text As String, ByVal key As String) As String
        Dim keyBytes() As Byte = System.Text.Encoding.UTF8.GetBytes(key)
        Try
            Using aes As Aes = Aes.Create()
                aes.Key = SHA256.Create().ComputeHash(keyBytes)
                aes.IV = MD5.Create().ComputeHash(keyBytes)
                Dim cipher() As Byte = Convert.FromBase64String(text)
                Dim plain() As Byte = aes.CreateDecryptor().TransformFinalBlock(cipher, 0, cipher.Length)
                Return System.Text.Encoding.ASCII.GetString(plain)
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
