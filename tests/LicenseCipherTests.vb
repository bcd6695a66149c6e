Imports System.Security.Cryptography

Public Class LicenseCipherTests
    <Fact>
    Public Sub DecryptGivesBackWhatEncryptMade()
        Dim cipher As New LicenseCipher("<license-cipher-key>")
        Dim stored As String = cipher.Encrypt("download-42")
        Assert.NotEqual("download-42", stored)
        Assert.Equal("download-42", New LicenseCipher("<license-cipher-key>").Decrypt(stored))
    End Sub

    <Fact>
    Public Sub DecryptRefusesTextItDidNotMake()
        Dim cipher As New LicenseCipher("<license-cipher-key>")
        Dim stored As String = cipher.Encrypt("download-42")
        Dim altered As Char() = stored.ToCharArray()
        altered(5) = If(altered(5) = "A"c, "B"c, "A"c)
        For Each other As String In {"not a licence", "", Convert.ToBase64String(New Byte(63) {}), New String(altered)}
            Assert.Throws(Of CryptographicException)(Function() cipher.Decrypt(other))
        Next
        Assert.Throws(Of CryptographicException)(Function() New LicenseCipher("another key").Decrypt(stored))
    End Sub
End Class
