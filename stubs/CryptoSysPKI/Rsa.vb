' Stands in for the CryptoSys PKI toolkit's Rsa class, written from the calls in 006_X509: key files as the toolkit writes
' them (public key: PKCS#1 RSAPublicKey, private key: PKCS#8 EncryptedPrivateKeyInfo, both binary DER) and the private key
' held in memory as a base64 string. The work is done by BouncyCastle.
Imports System.IO
Imports System.Text
Imports Org.BouncyCastle.Crypto.Parameters
Imports Org.BouncyCastle.Math
Imports Org.BouncyCastle.Pkcs
Imports Org.BouncyCastle.Security

Namespace CryptoSysPKI

    Public NotInheritable Class Rsa

        ''' <summary>Exponent 2^(2^n)+1 with n the value.</summary>
        Public Enum PublicExponent
            Exp_EQ_65537 = 4
        End Enum

        ''' <summary>Default: pbeWithSHAAnd3-KeyTripleDES-CBC.</summary>
        Public Enum PbeOptions
            [Default] = 0
        End Enum

        ''' <summary>Writes a new key pair; returns 0 on success, else an error code.</summary>
        Public Shared Function MakeKeys(ByVal publicKeyFile As String, ByVal privateKeyFile As String, ByVal bits As Integer,
                                        ByVal exponent As PublicExponent, ByVal iterCount As Integer, ByVal password As String,
                                        ByVal cipherAlg As PbeOptions, ByVal showProgress As Boolean) As Integer
            Try
                Dim rnd As New SecureRandom
                Dim gen As New Org.BouncyCastle.Crypto.Generators.RsaKeyPairGenerator
                gen.Init(New RsaKeyGenerationParameters(BigInteger.One.ShiftLeft(1 << exponent).Add(BigInteger.One), rnd, bits, 80))
                Dim kp = gen.GenerateKeyPair()
                Dim pub = DirectCast(kp.Public, RsaKeyParameters)
                File.WriteAllBytes(publicKeyFile, New Org.BouncyCastle.Asn1.X509.RsaPublicKeyStructure(pub.Modulus, pub.Exponent).GetDerEncoded())
                Dim salt(7) As Byte
                rnd.NextBytes(salt)
                File.WriteAllBytes(privateKeyFile, EncryptedPrivateKeyInfoFactory.CreateEncryptedPrivateKeyInfo(
                    Org.BouncyCastle.Asn1.Pkcs.PkcsObjectIdentifiers.PbeWithShaAnd3KeyTripleDesCbc.Id, password.ToCharArray, salt, iterCount, kp.Private).GetEncoded())
                Return 0
            Catch ex As Exception
                Return General.Fail(ex)
            End Try
        End Function

        ''' <summary>Decrypts an encrypted private key file into the internal key string; empty on error (wrong password).</summary>
        Public Shared Function ReadPrivateKey(ByVal privateKeyFile As String, ByVal password As String) As StringBuilder
            Try
                Dim key = KeyFromFile(privateKeyFile, password)
                Return New StringBuilder(Convert.ToBase64String(PrivateKeyInfoFactory.CreatePrivateKeyInfo(key).GetDerEncoded()))
            Catch ex As Exception
                General.Fail(ex)
                Return New StringBuilder
            End Try
        End Function

        Public Shared Function KeyBits(ByVal key As StringBuilder) As Integer
            Return DirectCast(KeyFromString(key.ToString), RsaKeyParameters).Modulus.BitLength
        End Function

        Friend Shared Function KeyFromString(ByVal key As String) As RsaPrivateCrtKeyParameters
            Return DirectCast(PrivateKeyFactory.CreateKey(Convert.FromBase64String(key)), RsaPrivateCrtKeyParameters)
        End Function

        Friend Shared Function KeyFromFile(ByVal privateKeyFile As String, ByVal password As String) As RsaPrivateCrtKeyParameters
            Return DirectCast(PrivateKeyFactory.DecryptKey(password.ToCharArray, General.DerFromFile(privateKeyFile)), RsaPrivateCrtKeyParameters)
        End Function
    End Class

End Namespace
