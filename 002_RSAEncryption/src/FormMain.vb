' Drives OpenSSL as a child process to make a password-protected RSA key, a DER certificate
' request and a SHA-256 fingerprint of its public key for a user picked from a drop-down. Picking
' a user fills the IK, contact and practice fields, and picking a folder sets ablageordner. The
' path helpers combine that folder with the IK to name every generated file. After validation,
' genKeys writes a request config from the form fields and calls Execute once per OpenSSL step,
' each step reading the file the previous one wrote. Another button opens a certificate file in
' the system viewer.
Imports System.Diagnostics
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Public Class FormMain
    ''' <summary>
    ''' Only the folder dialog sets this, so typing into TextBoxXPath leaves it unchanged; while it
    ''' is empty, every generated path starts with a backslash, e.g. "\123456789.key".
    ''' </summary>
    Dim ablageordner As String = ""
    ''' <summary>
    ''' Writes both key strings to files relative to the working directory, then shows plain,
    ''' encrypted and decrypted text so a matching pair can be checked by eye; creation and both
    ''' conversions use the same key size.
    ''' </summary>
    Sub Schlüssel_erstellen_und_funktion_prüfen()
        Dim keys As Crypt.RSA_key_Struct
        keys = Crypt.Create_RSA_Key(2048)
        System.IO.File.WriteAllText("Öffentlicher_Schlüssel.xml", keys.open_key)
        System.IO.File.WriteAllText("Privater_Schlüssel.xml", keys.privat_key)
        Dim text As String = "Hello World"
        Dim crypted As String = Crypt.RSA_ver(text, keys.open_key, 2048)
        Dim decrypted As String = Crypt.RSA_ent(crypted, keys.privat_key, 2048)
        MsgBox("Plain: " & text)
        MsgBox("Crypted: " & crypted)
        MsgBox("Encrypted: " & decrypted)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Schlüssel_erstellen_und_funktion_prüfen()

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub LoadAbsenderDropDown()
        ' Called once from FormMain_Load; the names are added after any items already in the list.
        Dim values() As String = sql.user.LoadAllUsers()
        ComboBoxUser.Items.AddRange(values)

    End Sub


    Private Sub ComboBoxUser_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxUser.SelectedIndexChanged
        ' The selected item is the key for all three lookups. TextBoxXIKNummer gets the IK with an
        ' "IK" prefix, e.g. 123456789 becomes IK123456789, and ends up as the config's second
        ' organizational unit.
        Dim key As String = CStr(ComboBoxUser.SelectedItem)
        Me.TextBoxXUserIK.Text = sql.user.LoadIKForUser(key)
        Me.TextBoxXIKNummer.Text = "IK" & Me.TextBoxXUserIK.Text

        Dim values() As String = sql.user.LoadDataForUser(key)
        ' Needs at least four entries; index 3 becomes the contact (later the common name) and
        ' index 2 the practice name (the first organizational unit).
        Me.TextBoxXAnsprechpartner.Text = values(3).Trim
        Me.TextBoxXPraxisbezeichnung.Text = values(2).Trim
    End Sub

    Private Sub FormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LoadAbsenderDropDown()
    End Sub

    ''' <summary>
    ''' Runs the OpenSSL executable named in the settings, with no window, and returns its standard
    ''' output followed by its standard error as one string.
    ''' </summary>
    Private Function Execute(args As String) As String
        Dim myProcess As New Process
        With myProcess.StartInfo
            Dim openssl As String = My.Settings.OpensslPath
            .FileName = openssl
            .Arguments = args
            .UseShellExecute = False
            .RedirectStandardOutput = True
            .RedirectStandardError = True
            .CreateNoWindow = True
            ' genrsa and req take the key password from here (env:KEY_PASSWORD), so it is on no command line.
            .EnvironmentVariables("KEY_PASSWORD") = Me.TextBoxXPw1.Text
        End With

        myProcess.Start()

        ' Error output is read asynchronously while standard output is read to its end, so neither
        ' pipe can fill up and block the child process.
        Dim errTask As System.Threading.Tasks.Task(Of String) = myProcess.StandardError.ReadToEndAsync()
        Dim res As String = myProcess.StandardOutput.ReadToEnd & errTask.Result
        ' Both streams are already drained here, so this wait cannot block on a full pipe.
        myProcess.WaitForExit()
        myProcess.Close()
        Return res
    End Function

    Private Function QuotePath(path As String) As String
        ' openssl gets the path as its own argument, so the folder separator is the one of this system.
        Return """" & path.Trim().Replace("\", IO.Path.DirectorySeparatorChar) & """"
    End Function

    Private Function GetKeyfile() As String
        ' Every path helper ends its result with a space. QuotePath, createConfigFile and ExtractFingerprint trim it, e.g.
        ' folder C:\Ablage and IK 123456789 give "C:\Ablage\123456789.key".
        Return Me.ablageordner & "\" & Me.TextBoxXUserIK.Text & ".key "
    End Function

    Private Function GetCertRequestFile() As String
        Dim P10File As String = Me.ablageordner & "\" & Me.TextBoxXUserIK.Text & ".p10 "
        Return P10File
    End Function

    Private Function GetPublicKeyFileAsTxt() As String
        Return Me.ablageordner & "\" & Me.TextBoxXUserIK.Text & ".pkey_txt "
    End Function

    Private Function GetPublicKeyFile() As String
        Return Me.ablageordner & "\" & Me.TextBoxXUserIK.Text & ".pkey "
    End Function

    Private Function GetFingerprintFile() As String
        Dim Fingerprintfile = Me.ablageordner & "\" & Me.TextBoxXUserIK.Text & ".sha256 "
        Return Fingerprintfile
    End Function

    Private Function GetConfigFile() As String
        Dim ConfigFile = Me.ablageordner & "\" & Me.TextBoxXUserIK.Text & ".config "
        Return ConfigFile
    End Function

    Private Sub createConfigFile()
        ' Trimmed because StreamWriter uses the path exactly as given; an existing file is
        ' overwritten.
        Dim ConfigFile As String = GetConfigFile().Trim()

        Dim sw As New StreamWriter(ConfigFile)
        If sw IsNot Nothing Then
            ' With -batch, req asks no questions and uses each _default value below as the subject
            ' field, so these lines decide the request's subject.
            sw.WriteLine("[ req ]")
            sw.WriteLine("default_bits = 2048")
            sw.WriteLine("distinguished_name = req_DN")
            sw.WriteLine("string_mask = nombstr")

            sw.WriteLine("[ req_DN ]")
            sw.WriteLine("countryName                        = ""1. Country Name             (2 letter code)""")
            sw.WriteLine("countryName_default                = " & Me.TextBoxXLandeskennzeichen.Text)
            ' Together with the max line, the country must be exactly two characters, e.g. DE.
            sw.WriteLine("countryName_min                    = 2")
            sw.WriteLine("countryName_max                    = 2")

            sw.WriteLine("0.organizationName                 = ""4. Organization Name        (eg, company)  """)
            sw.WriteLine("0.organizationName_default         = " & Me.TextBoxXOrganisation.Text)

            ' the two organizational units are part of Mandant
            sw.WriteLine("0.organizationalUnitName           = ""5. Organizational Unit Name (eg, section)  """)
            sw.WriteLine("0.organizationalUnitName_default  = " & Me.TextBoxXPraxisbezeichnung.Text)

            sw.WriteLine("1.organizationalUnitName            = ""6. Organizational Unit Name (eg, section)  """)
            sw.WriteLine("1.organizationalUnitName_default   = " & Me.TextBoxXIKNummer.Text)

            sw.WriteLine("commonName                         = ""7. Common Name              (eg, CA name) """)
            sw.WriteLine("commonName_max                     = 64")
            sw.WriteLine("commonName_default                 = " & Me.TextBoxXAnsprechpartner.Text)
            sw.Close()
        End If
    End Sub

    Private Function ExtractFingerprint() As String
        ' The dgst file holds a label, "=" and the hex digest. All its lines are joined, split at
        ' "=", and the trimmed second part is returned. A missing file gives "0".
        Dim FingerprintFile As String = GetFingerprintFile().Trim()
        Dim contents As String = ""
        If File.Exists(FingerprintFile) Then
            Dim sr As New StreamReader(FingerprintFile)
            While sr.Peek() <> -1
                contents = contents + sr.ReadLine()
            End While
            sr.Close()
            Dim res As String() = contents.Split("="c)
            Return res(1).Trim(" "c)
        End If
        Return CStr(0)
    End Function
    Private Sub genKeys()
        ' Must run first, because the second req step reads this config.
        createConfigFile()
        Dim args As String
        Dim Keyfile As String = GetKeyfile()
        Dim ConfigFile As String = GetConfigFile()
        ' The key size comes from TextBoxXKeysize and not from default_bits, because req is handed
        ' this key and does not create one. The key is encrypted with the password that Execute
        ' puts into the environment.
        args = " genrsa -aes256 -passout env:KEY_PASSWORD -out " & QuotePath(Keyfile) & " " & Me.TextBoxXKeysize.Text
        Me.RichTextBoxProtokoll.AppendText("openssl.exe " & args)
        Me.RichTextBoxProtokoll.AppendText(Me.Execute(args))

        Dim P10File As String = GetCertRequestFile()
        ' Signs the request with the key, unlocked with the same environment password, and writes
        ' it in binary DER form to the .p10 file.
        args = " req -new -batch -config " & QuotePath(ConfigFile) & " -key " & QuotePath(Keyfile) & " -passin env:KEY_PASSWORD -outform DER -sha256 -out " & QuotePath(P10File)
        Me.RichTextBoxProtokoll.AppendText("openssl.exe " & args)
        Me.RichTextBoxProtokoll.AppendText(Me.Execute(args))

        Dim PubKeyFileAsTxt As String = GetPublicKeyFileAsTxt()
        ' Reads the DER request back, and -pubkey writes its public key in PEM form into the
        ' .pkey_txt file.
        args = " req -inform der -in " & QuotePath(P10File) & " -pubkey -out " & QuotePath(PubKeyFileAsTxt)
        Me.RichTextBoxProtokoll.AppendText("openssl.exe " & args)
        Me.RichTextBoxProtokoll.AppendText(Me.Execute(args))

        Dim PubKeyFile As String = GetPublicKeyFile()
        ' Writes the DER of the element at the given byte offset of the PEM data into .pkey; these
        ' are the bytes the fingerprint is taken over.
        args = " asn1parse -strparse 19 -out " & QuotePath(PubKeyFile) & " -in " & QuotePath(PubKeyFileAsTxt)
        Me.RichTextBoxProtokoll.AppendText("openssl.exe " & args)
        Me.RichTextBoxProtokoll.AppendText(Me.Execute(args))
        Dim FingerPrintFile As String = GetFingerprintFile()
        args = " dgst -sha256 -out " & QuotePath(FingerPrintFile) & " " & QuotePath(PubKeyFile)
        Me.RichTextBoxProtokoll.AppendText("openssl.exe " & args)
        Me.RichTextBoxProtokoll.AppendText(Me.Execute(args))
        ' Runs only after every step has been logged, so the field shows "0" when dgst wrote no
        ' file.
        Me.TextBoxXHash.Text = ExtractFingerprint()

    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' genKeys runs only when all validators on the form pass.
        If SuperValidator1.Validate = True Then
            genKeys()

        End If
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Dim myFileDialog As New OpenFileDialog()
        myFileDialog.Title = "Kefile Auswählen"
        myFileDialog.InitialDirectory = "C:\"
        myFileDialog.FilterIndex = 1
        myFileDialog.RestoreDirectory = True

        Dim out As DialogResult
        out = myFileDialog.ShowDialog()
        If out = Windows.Forms.DialogResult.OK Then
            Dim openFileName As String = myFileDialog.FileName()
            ' The constructor reads the chosen file, and the system dialog shows the resulting
            ' certificate.
            Dim cert As New X509Certificate2(openFileName)
            X509Certificate2UI.DisplayCertificate(cert)
        End If
    End Sub

    Private Sub TextBoxX1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXPath.ButtonCustomClick
        Dim ordner As String
        Dim myFileDialog As New FolderBrowserDialog()
        myFileDialog.ShowNewFolderButton = True
        Dim out As DialogResult = myFileDialog.ShowDialog()
        If out = Windows.Forms.DialogResult.OK Then
            ordner = myFileDialog.SelectedPath
            Me.TextBoxXPath.Text = ordner
            ' Keeps the text box and the folder field in step, since the path helpers read only
            ' the field.
            ablageordner = ordner
        End If
    End Sub
End Class
