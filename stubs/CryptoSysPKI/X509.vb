' Stands in for the CryptoSys PKI toolkit's X509 class, written from the calls in 006_X509. Distinguished names are
' "key=value" pairs joined by ";" (or the delimiter given), times are ISO 8601 UTC ("2025-12-31T23:59:59Z"), certificates
' are read from binary DER or base64/PEM and written as DER. The work is done by BouncyCastle.
Imports System.IO
Imports System.Text
Imports Org.BouncyCastle.Asn1
Imports Org.BouncyCastle.Crypto.Parameters
Imports BcName = Org.BouncyCastle.Asn1.X509.X509Name
Imports BcCert = Org.BouncyCastle.X509.X509Certificate
Imports BcParser = Org.BouncyCastle.X509.X509CertificateParser

Namespace CryptoSysPKI

    Public NotInheritable Class X509

        Public Enum Options
            SigAlg_Sha256WithRSAEncryption = 3
        End Enum

        ''' <summary>Writes a PKCS#10 request (base64 PEM) signed with the encrypted private key; 0 on success.</summary>
        Public Shared Function CertRequest(ByVal reqFile As String, ByVal epkFile As String, ByVal distName As String,
                                           ByVal password As String, ByVal opts As Options) As Integer
            Try
                Dim pri = Rsa.KeyFromFile(epkFile, password)
                Dim oids As New List(Of DerObjectIdentifier), values As New List(Of String)
                For Each part As String In distName.Split(";"c)
                    Dim kv As String() = part.Split(New Char() {"="c}, 2)
                    oids.Add(BcName.DefaultLookup(kv(0).Trim.ToLowerInvariant))
                    values.Add(kv(1))
                Next
                Dim req As New Org.BouncyCastle.Pkcs.Pkcs10CertificationRequest(
                    New Org.BouncyCastle.Crypto.Operators.Asn1SignatureFactory("SHA256WITHRSA", pri),
                    New BcName(oids, values), New RsaKeyParameters(False, pri.Modulus, pri.PublicExponent), Nothing)
                File.WriteAllText(reqFile, "-----BEGIN CERTIFICATE REQUEST-----" & vbCrLf &
                    Convert.ToBase64String(req.GetEncoded(), Base64FormattingOptions.InsertLineBreaks) & vbCrLf &
                    "-----END CERTIFICATE REQUEST-----" & vbCrLf)
                Return 0
            Catch ex As Exception
                Return General.Fail(ex)
            End Try
        End Function

        ''' <summary>Index 0: the number of certificates in a PKCS#7 chain file; index n: writes the n-th to outputFile and
        ''' returns its size in bytes. Negative on error.</summary>
        Public Shared Function GetCertFromP7Chain(ByVal outputFile As String, ByVal inputFile As String, ByVal index As Integer) As Integer
            Try
                Dim certs = New BcParser().ReadCertificates(General.DerFromFile(inputFile))
                If index = 0 Then Return certs.Count
                Dim der As Byte() = certs(index - 1).GetEncoded()
                File.WriteAllBytes(outputFile, der)
                Return der.Length
            Catch ex As Exception
                Return -General.Fail(ex)
            End Try
        End Function

        Public Shared Function CertSubjectName(ByVal certFile As String, ByVal delim As String) As String
            Try
                Return SubjectOf(New BcParser().ReadCertificate(General.DerFromFile(certFile)), delim)
            Catch ex As Exception
                General.Fail(ex)
                Return ""
            End Try
        End Function

        Public Shared Function CertExpiresOn(ByVal certFile As String) As String
            Return QueryCert(certFile, "notAfter")
        End Function

        ''' <summary>Saves a base64/PEM certificate string as a certificate file (PEM or binary DER); 0 on success.</summary>
        Public Shared Function SaveFileFromString(ByVal newCertFile As String, ByVal certString As String, ByVal inPEMFormat As Boolean) As Integer
            Try
                Dim der As Byte() = New BcParser().ReadCertificate(General.DerFromString(certString)).GetEncoded()
                If inPEMFormat Then
                    File.WriteAllText(newCertFile, "-----BEGIN CERTIFICATE-----" & vbCrLf & Convert.ToBase64String(der, Base64FormattingOptions.InsertLineBreaks) & vbCrLf & "-----END CERTIFICATE-----" & vbCrLf)
                Else
                    File.WriteAllBytes(newCertFile, der)
                End If
                Return 0
            Catch ex As Exception
                Return General.Fail(ex)
            End Try
        End Function

        ''' <summary>One detail of a certificate given as file name or base64/PEM string: isCA ("1"/"0"), serialNumber (hex),
        ''' subjectName, notAfter. "" on error or an unknown query.</summary>
        Public Shared Function QueryCert(ByVal certFileOrString As String, ByVal query As String) As String
            Try
                Dim der As Byte() = If(File.Exists(certFileOrString), General.DerFromFile(certFileOrString), General.DerFromString(certFileOrString))
                Dim c As BcCert = New BcParser().ReadCertificate(der)
                Select Case query
                    Case "isCA" : Return If(c.GetBasicConstraints() >= 0, "1", "0")
                    Case "serialNumber" : Return c.SerialNumber.ToString(16)
                    Case "subjectName" : Return SubjectOf(c, ";")
                    Case "notAfter" : Return c.NotAfter.ToUniversalTime.ToString("yyyy-MM-dd\THH:mm:ss\Z")
                End Select
            Catch ex As Exception
                General.Fail(ex)
            End Try
            Return ""
        End Function

        Private Shared Function SubjectOf(ByVal c As BcCert, ByVal delim As String) As String
            Dim oids = c.SubjectDN.GetOidList(), values = c.SubjectDN.GetValueList()
            Dim sb As New StringBuilder
            For i As Integer = 0 To oids.Count - 1
                Dim sym As String = Nothing
                If Not BcName.DefaultSymbols.TryGetValue(oids(i), sym) Then sym = oids(i).Id
                If i > 0 Then sb.Append(If(String.IsNullOrEmpty(delim), ";", delim))
                sb.Append(sym).Append("=").Append(values(i))
            Next
            Return sb.ToString
        End Function
    End Class

End Namespace
