Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts the credentials kept in the registry for the current user (Windows data protection),
''' as Base64 text.
''' </summary>
Public Class CryptoProvider

    Private Shared ReadOnly entropy As Byte() = Encoding.UTF8.GetBytes("LanviNor")

    Public Sub New()
    End Sub

    Public Function EncryptStringUTF8(ByVal plainText As String) As String
        Return Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(plainText), entropy, DataProtectionScope.CurrentUser))
    End Function

    Public Function DecryptStringUTF8(ByVal cipherText As String) As String
        Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(cipherText), entropy, DataProtectionScope.CurrentUser))
    End Function

End Class
