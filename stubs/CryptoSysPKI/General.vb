' Stands in for the CryptoSys PKI toolkit (General, Wipe, Hash and the algorithm enums), written from the calls in 006_X509
' and 001_Minezo. Errors are kept as the toolkit does: a code returned to the caller, its text held for General.LastError.
Imports System.IO
Imports System.Text

Namespace CryptoSysPKI

    Public Enum HashAlgorithm
        Sha256 = 3
    End Enum

    Public Enum CipherAlgorithm
        Aes256 = 4
    End Enum

    Public NotInheritable Class General
        Private Shared ReadOnly errTexts As New Dictionary(Of Integer, String)
        Private Shared lastErr As String = ""

        ' The toolkit's version number (major*10000 + minor*100 + release) and licence letter ("D" developer, "T" trial).
        Public Shared Function Version() As Integer
            Return 120000
        End Function

        Public Shared Function LicenceType() As Char
            Return "D"c
        End Function

        Public Shared Function ErrorLookup(ByVal errCode As Integer) As String
            Dim s As String = Nothing
            Return If(errTexts.TryGetValue(errCode, s), s, "")
        End Function

        Public Shared Function LastError() As String
            Return lastErr
        End Function

        ''' <summary>Records an exception as the last error and returns its code: 1 for a missing file, 9999 otherwise.</summary>
        Friend Shared Function Fail(ByVal ex As Exception) As Integer
            Dim code As Integer = If(TypeOf ex Is FileNotFoundException OrElse TypeOf ex Is DirectoryNotFoundException, 1, 9999)
            lastErr = ex.Message
            errTexts(code) = ex.Message
            Return code
        End Function

        ''' <summary>Reads binary DER or base64 text (with or without PEM armour) as DER bytes.</summary>
        Friend Shared Function DerFromFile(ByVal fileName As String) As Byte()
            Dim b As Byte() = File.ReadAllBytes(fileName)
            If b.Length > 0 AndAlso b(0) = &H30 Then Return b
            Return DerFromString(Encoding.ASCII.GetString(b))
        End Function

        Friend Shared Function DerFromString(ByVal s As String) As Byte()
            Dim sb As New StringBuilder
            For Each line As String In s.Split(ControlChars.Lf)
                If Not line.Trim.StartsWith("-----") Then sb.Append(line.Trim)
            Next
            Return Convert.FromBase64String(sb.ToString)
        End Function
    End Class

    Public NotInheritable Class Wipe
        Public Shared Function [String](ByVal sb As StringBuilder) As Boolean
            For i As Integer = 0 To sb.Length - 1
                sb(i) = ChrW(0)
            Next
            sb.Length = 0
            Return True
        End Function
    End Class

    Public NotInheritable Class Hash
        ''' <summary>The digest of a file's bytes as lowercase hex; "" on error.</summary>
        Public Shared Function HexFromFile(ByVal fileName As String, ByVal alg As HashAlgorithm) As String
            Try
                Using sha As New System.Security.Cryptography.SHA256Managed
                    Return BitConverter.ToString(sha.ComputeHash(File.ReadAllBytes(fileName))).Replace("-", "").ToLowerInvariant
                End Using
            Catch ex As Exception
                General.Fail(ex)
                Return ""
            End Try
        End Function
    End Class

End Namespace
