Imports System.IO
Imports System.Reflection
Imports Xunit

' Key management as the program runs it: the practice's user from the database, key pair and request (ButtonX7), the trust
' centre's answer (ButtonX4) and the data office's public keys (ButtonX5) read through the file dialogs, then signFile and
' envelopeFile as 009 calls them. openssl plays trust centre and data office. Run with MONO_IOMAP=all.
Public Class X509Tests
    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so each test gets its own folder. The trailing
    ''' "/" lets paths be built by plain concatenation, such as d &amp; "ALGE.db".
    ''' </summary>
    Private ReadOnly d As String = Path.Combine(Path.GetTempPath(), "x509_" & Guid.NewGuid.ToString("N")) & "/"

    ''' <summary>
    ''' Standard error is read to its end before WaitForExit, so a full pipe cannot stall openssl. A
    ''' non-zero exit fails the test with the arguments and openssl's message.
    ''' </summary>
    Private Shared Sub Ssl(ByVal args As String)
        Dim p = Process.Start(New ProcessStartInfo("openssl", args) With {.UseShellExecute = False, .RedirectStandardError = True})
        Dim err = p.StandardError.ReadToEnd
        p.WaitForExit()
        Assert.True(p.ExitCode = 0, args & ": " & err)
    End Sub

    ''' <summary>
    ''' Calls the protected OnClick by reflection, so the control's Click handlers run as if it had
    ''' been clicked.
    ''' </summary>
    Private Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Answers the next modal dialog: a file dialog with a file name, FormPW with a password.</summary>
    Private Shared Sub Answer(ByVal value As String)
        ' The dialog is modal, so the call that opens it blocks until it closes. The answer
        ' therefore comes from this timer, which ticks inside the dialog's own message loop. It
        ' must be started before the click that opens the dialog.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    Dim pw = TryCast(f, FormPW)
                    If pw IsNot Nothing Then
                        ' Stopping first keeps a later tick from answering this dialog again or
                        ' answering the next one.
                        t.Stop()
                        pw.TextBoxXPW.Text = value
                        Click(pw.ButtonXOK)
                        Exit Sub
                    ElseIf f.GetType.Name = "DialogForm" Then
                        t.Stop()
                        ' The dialog window's private owner field leads back to the FileDialog.
                        ' Its private file-name box is filled and its open/save button pressed, as
                        ' a user would.
                        Dim dlg = f.GetType.GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                        Dim fld = Function(n As String) GetType(FileDialog).GetField(n, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dlg)
                        CType(fld("fileNameComboBox"), ComboBox).Text = value
                        CType(fld("openSaveButton"), Button).PerformClick()
                        Exit Sub
                    End If
                Next
            End Sub
        t.Start()
    End Sub

    ''' <summary>Makes the keystore of user Anna (IK 123456789) with the trust centre's answer and data office 987654321.</summary>
    Private Function MakeKeystore() As Form1
        Directory.CreateDirectory(d)
        ' The user table lives in ALGE.db in the test folder. It holds one row, Anna with IK
        ' 123456789, and every other column stays empty.
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & d & "ALGE.db")
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = "CREATE TABLE Benutzer (IDX, BenTyp, BenName1, BenName2, BerIK, Vorname, Geboren, Strasse, PLZ, Ort, Telefon, Schluessel, Bemerkung, Passwort, Anzeige, Berechtigungen, Zusatzoption, BenStatus, Aktiv, Pause, Firmenname1, Firmenname2, skonto, Befreiung, Servicedate, PWMD5);" &
                                  "INSERT INTO Benutzer (IDX, BenName1, BenName2, BerIK, Vorname) VALUES (1, 'Praxis Anna', 'Anna Muster', '123456789', 'Anna')"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The database folder is set before SQL.Init runs.
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", d)
        sql.SQL.Init("Provider=SQLNCLI11;Data Source=localhost;Initial Catalog=ALGE;User ID=sa;Password=x")

        Dim f As New Form1
        ' Key files land under d & IK, which is where the .sha256 check below reads them.
        f.setKeystorePath(d)
        f.Show()
        ' Index 0 is the only user inserted.
        f.ComboBoxUser.SelectedIndex = 0
        f.TextBoxXPw1.Text = "geheim"
        f.TextBoxXPw2.Text = "geheim"
        ' Both password boxes hold "geheim". This is the password the private key gets, and the
        ' one Answer gives signFile later.
        Click(f.ButtonX7)
        Assert.Equal(File.ReadAllText(d & "123456789/123456789.sha256").Trim, f.TextBoxXHash.Text)

        ' A self-signed CA plays the trust centre. It signs the user's .p10 request as serial 2,
        ' and user and CA certificates are packed without a CRL into a DER PKCS#7 file, the answer
        ' ButtonX4 reads.
        Ssl("req -x509 -newkey rsa:2048 -nodes -keyout " & d & "ca.key -out " & d & "ca.pem -subj /CN=TC -days 30")
        Ssl("x509 -req -in " & d & "123456789/123456789.p10 -CA " & d & "ca.pem -CAkey " & d & "ca.key -set_serial 2 -out " & d & "user.pem -days 30")
        Ssl("crl2pkcs7 -nocrl -certfile " & d & "user.pem -certfile " & d & "ca.pem -outform DER -out " & d & "answer.p7b")
        Answer(d & "answer.p7b")
        Click(f.ButtonX4)

        ' The data office certificate carries OU=IK987654321, the IK that envelopeFile is given
        ' below.
        Ssl("req -new -newkey rsa:2048 -nodes -keyout " & d & "office.key -out " & d & "office.csr -subj /C=DE/OU=Annahme/OU=IK987654321/CN=DAV")
        Ssl("x509 -req -in " & d & "office.csr -CA " & d & "ca.pem -CAkey " & d & "ca.key -set_serial 3 -out " & d & "office.pem -days 30")
        ' Drops the PEM BEGIN/END lines, leaving the base64 body joined with LF.
        Dim b64 = Function(pem As String) String.Join(vbLf, File.ReadAllLines(d & pem).Where(Function(l) Not l.StartsWith("-----")))
        ' Office certificate first, then CA certificate, each followed by a blank line.
        File.WriteAllText(d & "annahme-sha256.key", b64("office.pem") & vbLf & vbLf & b64("ca.pem") & vbLf & vbLf)
        Answer(d & "annahme-sha256.key")
        Click(f.ButtonX5)
        Return f
    End Function

    <Fact>
    Public Sub SignedAndEnvelopedFileOpensAgain()
        Dim f = MakeKeystore()
        File.WriteAllText(d & "dta", "UNA:+.? 'UNB+UNOC:3'")
        ' signFile asks for the key password through FormPW. The timer must be running before the
        ' call, because the call blocks while the prompt is open.
        Answer("geheim")
        Assert.True(f.signFile(d & "dta", d & "dta.p7s", "123456789"))
        Assert.True(f.envelopeFile(d & "dta.p7s", d & "dta.p7m", "987654321"))

        ' Only the office key can decrypt the envelope. Verify runs with -noverify, which skips
        ' the chain check and extracts the signed content, so a full round trip must give back the
        ' original text.
        Ssl("cms -decrypt -inform DER -in " & d & "dta.p7m -recip " & d & "office.pem -inkey " & d & "office.key -out " & d & "back.p7s")
        Ssl("cms -verify -inform DER -in " & d & "back.p7s -noverify -out " & d & "back")
        Assert.Equal("UNA:+.? 'UNB+UNOC:3'", File.ReadAllText(d & "back"))
    End Sub

    <Fact>
    Public Sub WrongPasswordSignsNothing()
        Dim f = MakeKeystore()
        File.WriteAllText(d & "dta", "x")
        ' With a wrong password, signFile returns False and leaves no .p7s behind.
        Answer("falsch")
        Assert.False(f.signFile(d & "dta", d & "dta.p7s", "123456789"))
        Assert.False(File.Exists(d & "dta.p7s"))
    End Sub
End Class
