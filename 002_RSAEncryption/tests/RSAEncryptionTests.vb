Imports System.IO
Imports System.Reflection
Imports Xunit

' "Zertifikate bearbeiten": the practice's user from the database, then key, request, public key and fingerprint made by
' openssl (My.Settings.OpensslPath). Run with MONO_IOMAP=all.
Public Class RSAEncryptionTests

    <Fact>
    Public Sub KeyRequestAndFingerprintForUser()
        Dim d As String = Path.Combine(Path.GetTempPath(), "rsa_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(d)
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & d & "/ALGE.db")
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = "CREATE TABLE Benutzer (IDX, BenTyp, BenName1, BenName2, BerIK, Vorname, Geboren, Strasse, PLZ, Ort, Telefon, Schluessel, Bemerkung, Passwort, Anzeige, Berechtigungen, Zusatzoption, BenStatus, Aktiv, Pause, Firmenname1, Firmenname2, skonto, Befreiung, Servicedate, PWMD5);" &
                                  "INSERT INTO Benutzer (IDX, BenName1, BenName2, BerIK, Vorname) VALUES (1, 'Praxis Anna', 'Anna Muster', '123456789', 'Anna')"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", d)
        sql.SQL.Init("Provider=SQLNCLI11;Data Source=localhost;Initial Catalog=ALGE;User ID=sa;Password=x")

        Dim f As New FormMain
        f.Show()
        f.ComboBoxUser.SelectedIndex = 0
        Assert.Equal("IK123456789", f.TextBoxXIKNummer.Text)
        f.TextBoxXPw1.Text = "geheim"
        f.TextBoxXPw2.Text = "geheim"
        ' The folder button sets both the box and the field from a FolderBrowserDialog.
        f.TextBoxXPath.Text = d
        GetType(FormMain).GetField("ablageordner", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, d)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ButtonX1, {EventArgs.Empty})

        Using sha As New Security.Cryptography.SHA256Managed
            Assert.Equal(BitConverter.ToString(sha.ComputeHash(File.ReadAllBytes(d & "/123456789.pkey"))).Replace("-", "").ToLower, f.TextBoxXHash.Text)
        End Using
        Dim p = Process.Start(New ProcessStartInfo("openssl", "req -inform DER -in " & d & "/123456789.p10 -noout -subject") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.Contains("OU = IK123456789, CN = Anna Muster", p.StandardOutput.ReadToEnd)
    End Sub

    <Fact>
    Public Sub PrivateKeyIsStoredEncryptedWithTheFormPassword()
        Dim d As String = Path.Combine(Path.GetTempPath(), "rsa_" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(d)
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & d & "/ALGE.db")
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = "CREATE TABLE Benutzer (IDX, BenTyp, BenName1, BenName2, BerIK, Vorname, Geboren, Strasse, PLZ, Ort, Telefon, Schluessel, Bemerkung, Passwort, Anzeige, Berechtigungen, Zusatzoption, BenStatus, Aktiv, Pause, Firmenname1, Firmenname2, skonto, Befreiung, Servicedate, PWMD5);" &
                                  "INSERT INTO Benutzer (IDX, BenName1, BenName2, BerIK, Vorname) VALUES (1, 'Praxis Anna', 'Anna Muster', '123456789', 'Anna')"
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", d)
        sql.SQL.Init("Provider=SQLNCLI11;Data Source=localhost;Initial Catalog=ALGE;User ID=sa;Password=x")

        Dim f As New FormMain
        f.Show()
        f.ComboBoxUser.SelectedIndex = 0
        f.TextBoxXPw1.Text = "geheim"
        f.TextBoxXPw2.Text = "geheim"
        f.TextBoxXPath.Text = d
        GetType(FormMain).GetField("ablageordner", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, d)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.ButtonX1, {EventArgs.Empty})

        ' The key file opens only with the password given in the form.
        Assert.StartsWith("-----BEGIN ENCRYPTED PRIVATE KEY-----", File.ReadAllText(d & "/123456789.key"))
        For Each pw In {"geheim", "falsch"}
            Dim p = Process.Start(New ProcessStartInfo("openssl", "pkey -noout -in " & d & "/123456789.key -passin pass:" & pw) With {.UseShellExecute = False, .RedirectStandardError = True})
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(pw = "geheim", p.ExitCode = 0)
        Next
    End Sub
End Class
