Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts a string with AES under a key derived from the given text, and gives it back as
''' Base64 text: a random IV, the cipher text and an HMAC-SHA256 over both. Decrypt throws
''' CryptographicException for any text that Encrypt with the same key did not make.
''' </summary>
Public NotInheritable Class LicenseCipher
    Private ReadOnly cipherKey As Byte()
    Private ReadOnly macKey As Byte()

    Public Sub New(key As String)
        Using sha As SHA256 = SHA256.Create()
            Me.cipherKey = sha.ComputeHash(Encoding.UTF8.GetBytes("cipher:" & key))
            Me.macKey = sha.ComputeHash(Encoding.UTF8.GetBytes("mac:" & key))
        End Using
    End Sub

    Public Function Encrypt(text As String) As String
        Using aes As Aes = Aes.Create()
            aes.Key = Me.cipherKey
            aes.GenerateIV()
            Dim plain As Byte() = Encoding.UTF8.GetBytes(text)
            Dim body As Byte() = aes.IV.Concat(aes.CreateEncryptor().TransformFinalBlock(plain, 0, plain.Length)).ToArray()
            Using hmac As New HMACSHA256(Me.macKey)
                Return Convert.ToBase64String(body.Concat(hmac.ComputeHash(body)).ToArray())
            End Using
        End Using
    End Function

    Public Function Decrypt(text As String) As String
        Dim data As Byte()
        Try
            data = Convert.FromBase64String(text)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentNullException
            Throw New CryptographicException("The text is not an encrypted licence.", ex)
        End Try
        If data.Length < 16 + 16 + 32 Then
            Throw New CryptographicException("The text is not an encrypted licence.")
        End If
        Dim body As Byte() = data.Take(data.Length - 32).ToArray()
        Using hmac As New HMACSHA256(Me.macKey)
            If Not hmac.ComputeHash(body).SequenceEqual(data.Skip(body.Length)) Then
                Throw New CryptographicException("The encrypted licence does not match its key.")
            End If
        End Using
        Using aes As Aes = Aes.Create()
            aes.Key = Me.cipherKey
            aes.IV = body.Take(16).ToArray()
            Return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(body, 16, body.Length - 16))
        End Using
    End Function
End Class
