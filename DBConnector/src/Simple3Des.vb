Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts the connection files that Form2 writes and VerbindungsManager reads: TripleDES, key and IV
''' taken from the SHA1 hash of the password, the text as UTF-16, the cipher as Base64.
''' </summary>
Public NotInheritable Class Simple3Des

    Private TripleDes As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        TripleDes.Key = TruncateHash(key, TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)
    End Sub

    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim hash() As Byte = New SHA1CryptoServiceProvider().ComputeHash(Encoding.Unicode.GetBytes(key))
        ReDim Preserve hash(length - 1)
        Return hash
    End Function

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plaintextBytes() As Byte = Encoding.Unicode.GetBytes(plaintext)
        Return Convert.ToBase64String(TripleDes.CreateEncryptor().TransformFinalBlock(plaintextBytes, 0, plaintextBytes.Length))
    End Function

    ''' <summary>Throws CryptographicException when the text was encrypted with another key.</summary>
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)
        Return Encoding.Unicode.GetString(TripleDes.CreateDecryptor().TransformFinalBlock(encryptedBytes, 0, encryptedBytes.Length))
    End Function

End Class
