' Stands in for the CryptoSys PKI toolkit's Cms class, written from the calls in 006_X509: signed-data (.p7s) and
' enveloped-data (.p7m) files in binary DER, content included. The work is done by BouncyCastle.
Imports System.IO
Imports Org.BouncyCastle.Cms
Imports BcCert = Org.BouncyCastle.X509.X509Certificate
Imports BcParser = Org.BouncyCastle.X509.X509CertificateParser

Namespace CryptoSysPKI

    Public NotInheritable Class Cms

        <Flags>
        Public Enum SigDataOptions
            IncludeAttributes = &H800
            AddSignTime = &H1000
        End Enum

        Public Enum EnvDataOptions
            [Default] = 0
        End Enum

        ''' <summary>Signs inputFile with the internal private key string; certList holds the signer's certificate file first,
        ''' further ones after ";". Signed attributes carry content type, digest and signing time. 0 on success.</summary>
        Public Shared Function MakeSigData(ByVal outputFile As String, ByVal inputFile As String, ByVal certList As String,
                                           ByVal privateKey As String, ByVal hashAlg As HashAlgorithm, ByVal advOptions As SigDataOptions) As Integer
            Try
                Dim certs As List(Of BcCert) = ReadCerts(certList)
                Dim gen As New CmsSignedDataGenerator
                gen.AddSigner(Rsa.KeyFromString(privateKey), certs(0), CmsSignedGenerator.DigestSha256)
                gen.AddCertificates(Org.BouncyCastle.Utilities.Collections.CollectionUtilities.CreateStore(certs))
                File.WriteAllBytes(outputFile, gen.Generate(New CmsProcessableByteArray(File.ReadAllBytes(inputFile)), True).GetEncoded())
                Return 0
            Catch ex As Exception
                Return General.Fail(ex)
            End Try
        End Function

        ''' <summary>Encrypts inputFile for the recipients in certList (RSA key transport); returns the number of recipients,
        ''' negative on error.</summary>
        Public Shared Function MakeEnvData(ByVal outputFile As String, ByVal inputFile As String, ByVal certList As String,
                                           ByVal cipherAlg As CipherAlgorithm, ByVal advOptions As EnvDataOptions) As Integer
            Try
                Dim certs As List(Of BcCert) = ReadCerts(certList)
                Dim gen As New CmsEnvelopedDataGenerator
                For Each c As BcCert In certs
                    gen.AddKeyTransRecipient(c)
                Next
                File.WriteAllBytes(outputFile, gen.Generate(New CmsProcessableByteArray(File.ReadAllBytes(inputFile)), CmsEnvelopedGenerator.Aes256Cbc).GetEncoded())
                Return certs.Count
            Catch ex As Exception
                Return -General.Fail(ex)
            End Try
        End Function

        Private Shared Function ReadCerts(ByVal certList As String) As List(Of BcCert)
            Dim certs As New List(Of BcCert)
            For Each f As String In certList.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries)
                certs.Add(New BcParser().ReadCertificate(General.DerFromFile(f)))
            Next
            Return certs
        End Function
    End Class

End Namespace
