Imports System.Security.Cryptography

''' <summary>
''' Encrypts the user name and password of an entry with Triple DES. The key and the IV are derived from the
''' key text, and the cipher text is Base64, as the ini file stores it.
''' </summary>
Public NotInheritable Class Simple3Des
    Private ReadOnly TripleDes As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
    End Sub

    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim hash As Byte() = New SHA1CryptoServiceProvider().ComputeHash(System.Text.Encoding.Unicode.GetBytes(key))
        ReDim Preserve hash(length - 1)
        Return hash
    End Function

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plainBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(plaintext)
        Dim encrypted As Byte() = TripleDes.CreateEncryptor().TransformFinalBlock(plainBytes, 0, plainBytes.Length)
        Return Convert.ToBase64String(encrypted)
    End Function

    ''' <summary>Any text that is not cipher text of this key throws a CryptographicException.</summary>
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Try
            Dim encryptedBytes As Byte() = Convert.FromBase64String(encryptedtext)
            If encryptedBytes.Length = 0 Then Throw New CryptographicException("No cipher text.")
            Dim plainBytes As Byte() = TripleDes.CreateDecryptor().TransformFinalBlock(encryptedBytes, 0, encryptedBytes.Length)
            Return System.Text.Encoding.Unicode.GetString(plainBytes)
        Catch ex As Exception When Not TypeOf ex Is CryptographicException
            Throw New CryptographicException(ex.Message, ex)
        End Try
    End Function
End Class
