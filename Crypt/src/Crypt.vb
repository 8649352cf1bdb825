Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' RSA keys as the framework's XML key strings; RSA_ver encrypts (verschlüsseln) text with the public key to base64,
''' RSA_ent decrypts (entschlüsseln) it again with the private key.
''' </summary>
Public Module Crypt

    Public Structure RSA_key_Struct
        Dim open_key As String
        Dim privat_key As String
    End Structure

    Public Function Create_RSA_Key(ByVal bits As Integer) As RSA_key_Struct
        Using rsa As New RSACryptoServiceProvider(bits)
            Return New RSA_key_Struct With {.open_key = rsa.ToXmlString(False), .privat_key = rsa.ToXmlString(True)}
        End Using
    End Function

    Public Function RSA_ver(ByVal text As String, ByVal open_key As String, ByVal bits As Integer) As String
        Using rsa As New RSACryptoServiceProvider(bits)
            rsa.FromXmlString(open_key)
            Return Convert.ToBase64String(rsa.Encrypt(Encoding.UTF8.GetBytes(text), True))
        End Using
    End Function

    Public Function RSA_ent(ByVal crypted As String, ByVal privat_key As String, ByVal bits As Integer) As String
        Using rsa As New RSACryptoServiceProvider(bits)
            rsa.FromXmlString(privat_key)
            Return Encoding.UTF8.GetString(rsa.Decrypt(Convert.FromBase64String(crypted), True))
        End Using
    End Function
End Module
