' Manages a folder-based certificate keystore behind a Windows form. It generates an RSA key pair
' and a PKCS #10 request for each IK number, imports certificates from a PKCS #7 certification
' response and from a base64 bundle, and signs and envelopes files through CryptoSysPKI. Two
' sKeystore arrays are the shared state: keystore holds public certificates (type 1) and
' keystore_priv holds certificates from certification responses (type 0). Each import appends to
' one array, writes it to keystore.xml or keystore_priv.xml and redraws the grid. setKeystorePath
' must run before the form loads, because every path is built by appending a name to keystorePath.
Imports System.IO
Imports CryptoSysPKI
Imports System.Security
Imports DevComponents.DotNetBar.SuperGrid



Public Class Form1


    ''' <summary>
    ''' Folder for all keystore files; setKeystorePath gives it a trailing backslash, so names can
    ''' be appended directly.
    ''' </summary>
    Dim keystorePath As String = Nothing
    ''' <summary>
    ''' Declared with upper bound -1, so the array starts empty (Length 0) rather than Nothing;
    ''' after loading it may still become Nothing if keystore.xml is absent.
    ''' </summary>
    Dim keystore(-1) As sKeystore
    Dim keystore_priv(-1) As sKeystore

    ''' <summary>
    ''' One row of either keystore list, as written to and read from XML by XmlSerializer; owner,
    ''' _alias and person come from the first OU, second OU and CN of the certificate subject.
    ''' </summary>
    Public Structure sKeystore
        Dim owner As String
        Dim _alias As String
        Dim person As String
        Dim validBis As String
        Dim fileName As String
        Dim type As Integer
        '0=private
        '1=public
    End Structure

    ''' <summary>
    ''' Nothing is written as an empty array, so the XML file always holds a readable list, possibly
    ''' with no entries.
    ''' </summary>
    Private Sub serialize(ByVal path As String, ByVal filename As String, ByVal keystore() As sKeystore)
        If keystore Is Nothing Then keystore = New sKeystore() {}
        Dim fs As New System.IO.FileStream(path & filename, IO.FileMode.OpenOrCreate)
        Dim serializer As New System.Xml.Serialization.XmlSerializer(keystore.GetType)
        serializer.Serialize(fs, keystore)
        fs.Close()
    End Sub

    ''' <summary>
    ''' Returns Nothing when the file or its folder is missing; callers (showTable,
    ''' insertCertIntoKeystore, the search functions) all accept Nothing. The array built from the
    ''' count of &lt;sKeystore&gt; tags only supplies the type for XmlSerializer, since Deserialize
    ''' returns a new array that replaces it.
    ''' </summary>
    Private Function deserialize(ByVal path As String, ByVal filename As String) As sKeystore()
        Dim anz As Integer
        Try
            anz = UBound(Split(IO.File.ReadAllText(path & filename), "<sKeystore>"))
            Dim keystore(0 To anz) As sKeystore
            Dim serializer As New System.Xml.Serialization.XmlSerializer(keystore.GetType)
            Dim fs As New System.IO.FileStream(path & filename, IO.FileMode.Open)
            keystore = serializer.Deserialize(fs)
            fs.Close()
            Return keystore
        Catch ex As System.IO.FileNotFoundException
            Return Nothing
        Catch ex As System.IO.DirectoryNotFoundException
            Return Nothing
        End Try
    End Function

    Private Sub ButtonX4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX4.Click
        Split_p7c_file()
    End Sub

    ''' <summary>
    ''' Imports a base64 certificate bundle into the public keystore, then saves keystore.xml and
    ''' redraws the grid.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX5.Click
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = "Öffentliche Zertifikatsdatei auswählen..."
        openFileDialog1.InitialDirectory = "C:\"
        openFileDialog1.Filter = "annahme-sha256.key (*key) |*.key"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.InitialDirectory = "C:\"
        openFileDialog1.RestoreDirectory = True
        openFileDialog1.Multiselect = False

        If openFileDialog1.ShowDialog = DialogResult.OK Then
            ExtractCertsFromB64File(openFileDialog1.FileName, keystorePath)
            serialize(keystorePath, "keystore.xml", keystore)
            showTable()
        End If
    End Sub

    ''' <summary>
    ''' Runs only after the form validator passes. It creates the folder keystorePath\&lt;IK&gt;\
    ''' and writes four files there: the public key (.p1), the password-protected private key (.p8),
    ''' the certificate request (.p10) and the SHA-256 hash of the public key file (.sha256).
    ''' </summary>
    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        If SuperValidator1.Validate Then
            Dim dauer As Integer = 2048
            Dim userIK As String = TextBoxXUserIK.Text

            Dim path As String = keystorePath & userIK & "\"
            If Not Directory.Exists(path) Then
                Directory.CreateDirectory(path)
            End If

            Dim reqFile As String = userIK & ".p10"
            Dim pri8File As String = userIK & "_pri.p8"
            Dim pub1File As String = userIK & "_pub.p1"
            Dim sha256File As String = userIK & ".sha256"
            Dim _passwort As String = TextBoxXPw1.Text
            Dim debugFlag As Boolean = False

            Dim randomFileName As String = "seed.tmp"
            Dim enableEntropy As Boolean = False

            ' The second OU is "IK" plus the IK number; getCertDetail later reads that OU back as
            ' the alias, which is what searchPrivCert and searchPubCert match on.
            Dim subjectFinal As String = "C=DE;" &
                           "O=" & "ITSG TrustCenter fuer sonstige Leistungserbringer" &
                           ";OU=" & TextBoxXPraxisbezeichnung.Text &
                           ";OU=IK" & userIK &
                           ";CN=" & TextBoxXAnsprechpartner.Text 'diese angaben stimmen mit denen im antrag ueberein!

            Dim nResult As Long

            ' 2048-bit RSA key with public exponent 65537; the private key file is encrypted with
            ' the password from TextBoxXPw1, and signFile later needs that same password to read
            ' it.
            nResult = Rsa.MakeKeys(path & pub1File, path & pri8File, 2048, Rsa.PublicExponent.Exp_EQ_65537, 2000, _passwort, Rsa.PbeOptions.Default, True)
            ' Any nonzero result stops the handler, so no request or hash file is written after a
            ' failed key generation.
            If nResult <> 0 Then
                MsgBox(General.LastError(), MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' The request is signed with the private key just written, using
            ' sha256WithRSAEncryption, and carries subjectFinal as its subject.
            nResult = CryptoSysPKI.X509.CertRequest(path & reqFile, path & pri8File, subjectFinal, _passwort, CryptoSysPKI.X509.Options.SigAlg_Sha256WithRSAEncryption)
            If nResult <> 0 Then
                MsgBox(General.LastError(), MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' The hex SHA-256 digest of the public key file is shown in the form and also saved to
            ' <IK>.sha256 below.
            Dim sPub8Hash As String = Hash.HexFromFile(path & pub1File, HashAlgorithm.Sha256)

            TextBoxXHash.Text = sPub8Hash


            'fingerprint in txt-Datei schreiben aber nicht zwingend notwendig!


            'sha256 eintrag in datei
            Dim sw As StreamWriter
            sw = New StreamWriter(path & sha256File)
            sw.WriteLine(sPub8Hash)
            sw.Close()


        End If
    End Sub

    ''' <summary>
    ''' Fills the IK and name fields for the chosen user; these fields feed the subject built in
    ''' ButtonX7_Click.
    ''' </summary>
    Private Sub ComboBoxUser_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxUser.SelectedIndexChanged
        Dim user As String

        Dim daten() As String

        user = ComboBoxUser.SelectedItem

        TextBoxXUserIK.Text = sql.user.LoadIKForUser(user)

        TextBoxXIKNummer.Text = "IK" & TextBoxXUserIK.Text

        daten = sql.user.LoadDataForUser(user)

        ' Field 3 of the user's data is taken as the contact person (CN) and field 2 as the
        ' practice name (first OU); both are trimmed.
        TextBoxXAnsprechpartner.Text = daten(3).Trim

        TextBoxXPraxisbezeichnung.Text = daten(2).Trim
    End Sub


    ''' <summary>
    ''' Imports every certificate from a chosen .p7b/.p7c response into keystore_priv as type 0.
    ''' Each one is extracted to TheCert&lt;i&gt;.cer, renamed to &lt;alias&gt;.cer, and recorded;
    ''' keystore_priv.xml is rewritten after the loop.
    ''' </summary>
    Private Sub Split_p7c_file()
        Dim zertifizierungsAntwortFile As String
        Dim targetFile As String
        Dim certCount As Long
        Dim retVal As Long
        Dim password As String = ""

        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Title = "Zertifizierungsantwort auswählen..."
        openFileDialog1.InitialDirectory = "C:\"
        openFileDialog1.Filter = "Zertifikat (*p7b) |*.p7b | Zertifikat (*p7c) |*.p7c"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.InitialDirectory = "C:\"
        openFileDialog1.RestoreDirectory = True
        openFileDialog1.Multiselect = False

        If openFileDialog1.ShowDialog = DialogResult.OK Then
            zertifizierungsAntwortFile = openFileDialog1.FileName


            ' Called with an empty output name and index 0, its result is taken as the certificate
            ' count; indexes 1 to certCount are then extracted one by one.
            certCount = CryptoSysPKI.X509.GetCertFromP7Chain("", zertifizierungsAntwortFile, 0)

            If certCount > 0 Then
                For i As Long = 1 To certCount
                    targetFile = keystorePath & "TheCert" & CStr(i) & ".cer"
                    retVal = CryptoSysPKI.X509.GetCertFromP7Chain(targetFile, zertifizierungsAntwortFile, i)
                    Dim subjectName As String

                    subjectName = CryptoSysPKI.X509.CertSubjectName(targetFile, ";")

                    Dim _owner As String = getCertDetail(subjectName, "owner")
                    Dim _alias As String = getCertDetail(subjectName, "alias")
                    Dim _person As String = getCertDetail(subjectName, "person")
                    Dim validUntil As String = CryptoSysPKI.X509.CertExpiresOn(targetFile)

                    Try
                        Dim certFile As String = keystorePath & _alias & ".cer"
                        ' The alias comes from the certificate subject, so the target name is
                        ' checked to stay inside keystorePath before any file is deleted or
                        ' renamed.
                        If isWithinFolder(keystorePath, certFile) Then
                            ' An existing <alias>.cer is replaced first. A failed rename is
                            ' caught silently, and the entry is still recorded as <alias>.cer.
                            If File.Exists(certFile) Then File.Delete(certFile)
                            Rename(targetFile, certFile)
                        End If
                    Catch ex As Exception

                    End Try

                    ' The entry is appended even when the alias lies outside the keystore folder
                    ' and no rename was done.
                    insertCertIntoKeystore(keystore_priv, _owner, _alias, _person, validUntil, _alias & ".cer", 0)


                Next i

            End If

            ' Written even when the dialog produced no certificates, so the file reflects the
            ' current keystore_priv.
            serialize(keystorePath, "keystore_priv.xml", keystore_priv)
            showTable()





        End If

    End Sub

    ''' <summary>
    ''' Compares fully resolved paths with a trailing separator. Example: base "C:\ks" becomes
    ''' "C:\ks\"; "C:\ks\IK1.cer" passes, while "C:\ks\..\x.cer" resolves to "C:\x.cer" and
    ''' "C:\ks2\a.cer" does not start with "C:\ks\", so both fail. An empty base means the current
    ''' directory.
    ''' </summary>
    Private Function isWithinFolder(ByVal baseDir As String, ByVal fileName As String) As Boolean
        Dim basePath As String = Path.GetFullPath(If(String.IsNullOrEmpty(baseDir), ".", baseDir))
        If Not basePath.EndsWith(Path.DirectorySeparatorChar.ToString()) Then basePath &= Path.DirectorySeparatorChar
        Return Path.GetFullPath(fileName).StartsWith(basePath, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function pkiErrorLookup(ByVal nErrCode As Long) As String
        ' Returns the text of the PKI error stored in the ErrText variable,
        ' given the error code.

        Dim nErrText As Long = 127
        Dim ErrText As String = New String(" ", nErrText)

        nErrText = General.ErrorLookup(nErrCode)

        pkiErrorLookup = Strings.Left(ErrText, nErrText)
    End Function

    ''' <summary>
    ''' Blocks of base64 lines are separated by blank lines. Each block is joined into one string,
    ''' saved as cert&lt;NN&gt;.cer in strOutPath and passed to ShowCertDetailsFromString, which
    ''' adds it to keystore only if it is not a CA certificate. strOutPath is concatenated directly,
    ''' so it needs a trailing separator.
    ''' </summary>
    Private Function ExtractCertsFromB64File(ByVal strFileIn As String, ByVal strOutPath As String) As Integer

        ' Purpose   : Extract B64 certificates from input file and save to output path.
        ' Arguments : strFileIn = filename of file with B64-encoded certificates in it.
        '             strOutPath = output path
        ' Returns   : Number of certificates saved as files
        ' Note      : It helps if the input file ends with a couple of blank lines

        ' Save off-line cert from disk

        ' PKI function overview: http://www.cryptosys.net/pki/X509-Simplify_Cert_Details.html

        Dim strLine As String
        Dim strB64 As String
        Dim fileNum As Integer
        Dim strFileOut As String
        Dim ret As Long
        Dim pFile As String
        Dim CertTxtFile As String

        strOutPath = Trim$(strOutPath)

        ' A missing input file is reported and returns -1, so a negative result means nothing was
        ' read.
        If Len(Dir(strFileIn)) = 0 Then
            MsgBox("Cannot find file '" & strFileIn & "'", MsgBoxStyle.Critical)
            Return -1
        End If
        fileNum = FreeFile()

        Dim strData As String
        Dim nFile As Integer = 0
        Dim nName As Integer = 0
        strB64 = ""
        Dim read As StreamReader = New StreamReader(strFileIn)

        Using read

            While Not read.EndOfStream
                strData = read.ReadLine

                If Len(Trim$(strData)) = 0 Then
                    nFile += 1
                    ' Numbers already used by files in strOutPath are skipped, so an earlier
                    ' import keeps its files. Past 99 the number has three digits.
                    Do
                        nName += 1
                        strFileOut = strOutPath & "cert" & Format(nName, "00") & ".cer"
                    Loop While File.Exists(strFileOut)
                    ret = CryptoSysPKI.X509.SaveFileFromString(strFileOut, strB64, False)

                    ShowCertDetailsFromString(strB64, strFileOut)

                    strB64 = ""
                Else
                    strB64 &= strData
                End If

            End While
            read.Close()
        End Using

        ' A final block with no blank line after it is saved here, so a bundle need not end with a
        ' blank line.
        If Len(strB64) > 0 Then
            nFile += 1
            Do
                nName += 1
                strFileOut = strOutPath & "cert" & Format(nName, "00") & ".cer"
            Loop While File.Exists(strFileOut)
            ret = CryptoSysPKI.X509.SaveFileFromString(strFileOut, strB64, False)
            ShowCertDetailsFromString(strB64, strFileOut)
            strB64 = ""
        End If
        ' nFile counts the saves made, including the final block, whether or not each certificate
        ' was accepted into the keystore.
        Return nFile
    End Function

    ''' <summary>
    ''' Reads one field from a subject string joined with ";". For
    ''' "C=DE;O=X;OU=Praxis;OU=IK123;CN=Name", "owner" gives "Praxis", "alias" gives "IK123" and
    ''' "person" gives "Name". A missing field gives "".
    ''' </summary>
    Private Function getCertDetail(ByVal info As String, ByVal querry As String) As String


        Dim labels() As String = info.Split(";")
        Dim i As Integer = 0
        Dim key As String = ""
        Dim instance As Integer = 0 'defines which OU to take, first or second (between 0;1)

        Select Case querry

            Case "owner"
                key = "OU"
                instance = 0
            Case "alias"
                key = "OU"
                instance = 1
            Case "person"
                instance = 0
                key = "CN"
        End Select

        For i = 0 To labels.Length - 1
            Dim splitz() As String = labels(i).Split("=")

            ' Keys are matched case-sensitively with no trimming, and only text up to a second "="
            ' is returned as the value.
            If splitz(0) = key Then
                If instance = 0 Then
                    Return splitz(1)
                Else
                    ' The first matching OU is skipped by resetting instance, so the next OU is
                    ' returned; this supports only the first and second occurrence.
                    instance = 0 'mach repeat
                End If

            End If
        Next i
        Return ""
    End Function

    ''' <summary>
    ''' Rebuilds the grid from scratch: public entries first, then private ones. Column 0 shows a
    ''' key icon for type 0 and a certificate icon for any other type.
    ''' </summary>
    Private Sub showTable()
        'einlesen
        SuperGridControl1.PrimaryGrid.Rows.Clear()


        If Not keystore Is Nothing Then
            For i = 0 To keystore.Length - 1
                With keystore(i)
                    'tabelle
                    Dim row As New DevComponents.DotNetBar.SuperGrid.GridRow(.owner, ._alias, .person, .validBis)
                    If .type = 0 Then
                        row.Cells(0).CellStyles.Default.Image = My.Resources.key_solid
                    Else
                        row.Cells(0).CellStyles.Default.Image = My.Resources.ssl_certificates
                    End If

                    SuperGridControl1.PrimaryGrid.Rows.Add(row)
                End With
            Next i
        End If

        If Not keystore_priv Is Nothing Then
            For i = 0 To keystore_priv.Length - 1
                With keystore_priv(i)
                    'tabelle
                    Dim row As New DevComponents.DotNetBar.SuperGrid.GridRow(.owner, ._alias, .person, .validBis)
                    If .type = 0 Then
                        row.Cells(0).CellStyles.Default.Image = My.Resources.key_solid
                    Else
                        row.Cells(0).CellStyles.Default.Image = My.Resources.ssl_certificates
                    End If

                    SuperGridControl1.PrimaryGrid.Rows.Add(row)
                End With
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Grows the array passed ByRef by one element and fills the new last slot. Nothing becomes a
    ''' one-element array; an empty array of Length 0 is redimmed to bounds 0 To 0. The caller's
    ''' variable is replaced, which is why keystore and keystore_priv are passed directly.
    ''' </summary>
    Private Sub insertCertIntoKeystore(ByRef keystore() As sKeystore, ByVal owner As String, ByVal _alias As String, ByVal ansprechpartner As String, ByVal validBis As String, ByVal fileName As String, ByVal type As Integer)


        If keystore Is Nothing Then
            ReDim Preserve keystore(0)
        Else
            ReDim Preserve keystore(0 To keystore.Length)
        End If
        keystore(keystore.Length - 1).owner = owner
        keystore(keystore.Length - 1)._alias = _alias
        keystore(keystore.Length - 1).person = ansprechpartner
        keystore(keystore.Length - 1).validBis = validBis
        keystore(keystore.Length - 1).fileName = fileName
        keystore(keystore.Length - 1).type = type
    End Sub


    ''' <summary>
    ''' Queries the certificate string for its CA flag, serial number, subject and expiry date; only
    ''' a result of "0" for isCA adds an entry, as type 1.
    ''' </summary>
    Private Sub ShowCertDetailsFromString(ByVal strData As String, ByVal fileName As String)
        ' Purpose: adds a non-CA certificate given as base64 string to the public keystore.
        Dim retVal As Long
        Dim expiresOn As String = Nothing
        Dim what As String

        what = "isCA"
        Dim isCA As String = CryptoSysPKI.X509.QueryCert(strData, what)
        what = "serialNumber"
        Dim sNr As String = CryptoSysPKI.X509.QueryCert(strData, what)
        what = "subjectName"
        Dim sSubj As String = CryptoSysPKI.X509.QueryCert(strData, what)
        what = "notAfter"
        expiresOn = CryptoSysPKI.X509.QueryCert(strData, what)


        If isCA = "0" Then
            Dim _owner As String = getCertDetail(sSubj, "owner")
            Dim _alias As String = getCertDetail(sSubj, "alias")
            Dim _ansprechpartner As String = getCertDetail(sSubj, "person")

            ' Only the bare file name is stored; searchPubCert prepends keystorePath when the file
            ' is needed.
            Dim filename_wopfad As String = Path.GetFileName(fileName).ToString
            insertCertIntoKeystore(keystore, _owner, _alias, _ansprechpartner, expiresOn, filename_wopfad, 1)
        End If

    End Sub

    ''' <summary>
    ''' The private key is read into a StringBuilder and wiped after signing, whether signing
    ''' succeeded or not. The signature uses SHA-256 and includes signed attributes with the signing
    ''' time.
    ''' </summary>
    Private Function Make_SignedData( _
      ByVal sigFile As String, _
      ByVal inFile As String, _
      ByVal priKeyFile As String, _
      ByVal password As String, _
      ByVal signersCertList As String) As Boolean

        ' Purpose   : Read PEM-encoded PKCS #8 private key from file
        '           : Make a signed-data file from input file
        '           : signed with the given private key and certificate
        ' Arguments : sigFile = name of output sig file; inFile = name of input file;
        '           : priKeyFile = name of private key file (PEM format); 
        '           : password = password for private key; signersCertList = string containing
        '           : single signer certificate instance to match private key
        ' Returns   : TRUE if OK, FALSE otherwise
        '
        ' Displays error messages in Console Window.
        ' Detailed notes for PKCS7 (SignedData) method here: http://www.cryptosys.net/pki/manpki/pki_cms_sigdata.html

        Dim retC As Integer
        Dim sbPriKey As Text.StringBuilder
        Dim sbStatus As Text.StringBuilder

        Console.WriteLine("Reading private key from PRI file...")
        sbPriKey = Rsa.ReadPrivateKey(priKeyFile, password)
        ' An empty result means the key could not be read, for example because of a wrong
        ' password, and no signing is attempted.
        If sbPriKey.Length = 0 Then
            Console.WriteLine("ERROR: Cannot read private key")
            Return False
        End If
        Console.WriteLine("...OK, read in private key: key length=" & _
            Rsa.KeyBits(sbPriKey).ToString() & " bits")

        retC = Cms.MakeSigData(sigFile, inFile, signersCertList, sbPriKey.ToString(), _
            HashAlgorithm.Sha256, Cms.SigDataOptions.IncludeAttributes Or Cms.SigDataOptions.AddSignTime)
        Console.WriteLine("CMS_MakeSigDataFromString returns " & retC.ToString() & " (expecting 0)")
        Wipe.String(sbPriKey)

        ' If signing failed at this point, then something seriously could be 
        '  wrong with your encoded input data, certificate or private key
        If (retC) Then
            Return False
        End If

        Console.WriteLine("OK, created signed-data file '" & sigFile & "'")

        Return True
    End Function

    Private Function Make_EnvelopedData( _
    ByVal outputFile As String, _
    ByVal sigFile As String, _
    ByVal recipCertFile As String) As Boolean

        ' Purpose   : Make an enveloped-data file from the signed-data file,
        '           : encrypted for the recipient's certificate
        ' Arguments : outputFile = name of output file; sigFile = name of input file;
        '           : recipCertFile = name of recipient's certificate file
        ' Returns   : TRUE if OK, FALSE otherwise
        '
        ' Displays error messages in Console Window.

        Dim retC As Integer

        ' Encrypts the input file for the recipient certificate with AES-256. A positive result
        ' counts as success; zero or negative is failure, and the library error text is written to
        ' the console.
        retC = Cms.MakeEnvData(outputFile, sigFile, recipCertFile, CipherAlgorithm.Aes256, _
             Cms.EnvDataOptions.Default)
        If (retC <= 0) Then
            Console.Write(General.LastError())
            Return False
        End If

        Console.WriteLine("OK, created enveloped-data file '" & outputFile & "'")

        Return True
    End Function

    ''' <summary>
    ''' Returns the full path of the first keystore_priv entry whose alias is "IK" plus the given
    ''' number, or Nothing if there is none or the list is Nothing.
    ''' </summary>
    Private Function searchPrivCert(ByVal IK As String) As String
        If keystore_priv Is Nothing Then
            Return Nothing
        End If

        For i = 0 To keystore_priv.Length - 1

            If keystore_priv(i)._alias = "IK" & IK Then
                Return keystorePath & keystore_priv(i).fileName
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Same lookup as searchPrivCert, run over the public keystore; used to find the recipient
    ''' certificate for enveloping.
    ''' </summary>
    Private Function searchPubCert(ByVal IK As String) As String
        If keystore Is Nothing Then
            Return Nothing
        End If

        For i = 0 To keystore.Length - 1

            If keystore(i)._alias = "IK" & IK Then
                Return keystorePath & keystore(i).fileName
            End If
        Next
        Return Nothing
    End Function

    Private Sub LoadAbsenderDropDown()
        Dim users() As String = sql.user.LoadAllUsers()
        ComboBoxUser.Items.AddRange(users)
    End Sub

    ''' <summary>
    ''' Reads both lists again from keystorePath. It returns False if either file is missing; the
    ''' missing list is then Nothing, which the other methods accept.
    ''' </summary>
    Public Function loadKeystore() As Boolean
        keystore = deserialize(keystorePath, "keystore.xml")
        keystore_priv = deserialize(keystorePath, "keystore_priv.xml")

        If keystore Is Nothing Or keystore_priv Is Nothing Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Order matters: keystorePath must already be set for the title and loadKeystore, and the grid
    ''' is drawn only after both lists are loaded.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text &= " [Keystore:" & keystorePath & "]"
        LoadAbsenderDropDown()
        loadKeystore()
        tools.SuperGrid.enableRowCount(Me.SuperGridControl1)
        showTable()

    End Sub

    Public Sub setKeystorePath(ByVal p As String)
        keystorePath = p

        ' Guarantees the trailing backslash that every path concatenation in this class relies on.
        If Not keystorePath.Last = "\" Then keystorePath &= "\"

    End Sub

    ''' <summary>
    ''' The private key path follows the layout written by ButtonX7_Click:
    ''' keystorePath\&lt;IK&gt;\&lt;IK&gt;_pri.p8. The password dialog is shown even when no
    ''' matching certificate exists, and the result is False if the dialog is cancelled or no
    ''' certificate is found.
    ''' </summary>
    Public Function signFile(ByVal quellDatei As String, ByVal zielDatei As String, ByVal IK As String) As Boolean
        Dim pri8Datei As String = keystorePath & IK & "\" & IK & "_pri.p8"
        Dim pwd As String
        Dim certificate As String = searchPrivCert(IK)
        Dim FormPW As New FormPW
        FormPW.ShowDialog()

        If FormPW.OKpressed And certificate IsNot Nothing Then
            pwd = FormPW.pw
            Return Make_SignedData(zielDatei, quellDatei, pri8Datei, pwd, certificate)
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Envelopes quellDatei for the public certificate with alias "IK" plus the recipient number.
    ''' It returns False when no such certificate is in keystore.
    ''' </summary>
    Public Function envelopeFile(quellDatei As String, zielDatei As String, ByVal IK As String) As Boolean
        Dim pwd As String
        Dim certificate As String = searchPubCert(IK)

        If certificate IsNot Nothing Then
            Return Make_EnvelopedData(zielDatei, quellDatei, certificate)
        Else
            Return False
        End If
    End Function
End Class
