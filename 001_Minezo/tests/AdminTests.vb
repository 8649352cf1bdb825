Imports System.IO
Imports Xunit

''' <summary>Administration jobs of the main window: default templates with the database check, the schema update
''' through sqlcmd, the update check and loading a given build.</summary>
<Collection("database")>
Public Class AdminTests
    Private Shared ReadOnly Settings As Configuration.ApplicationSettingsBase =
        CType(GetType(updateManager).Assembly.GetType("Minezo.My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)

    ''' <summary>FormInstallTemplates copies the four templates from initFiles and enters them in Formulare; the
    ''' consistency check finds a Property row whose template is gone. A folder that does not
    ''' exist stops the install before any row is written.</summary>
    <Fact>
    Public Sub InstallsTheTemplatesAndTheCheckFindsOrphanedProperties()
        Jalnevan.EXEC_PATH = AppDomain.CurrentDomain.BaseDirectory
        Dim target As String = Path.Combine(Path.GetTempPath(), "minezo_tpl_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(target)
        Dim f As New FormInstallTemplates()
        f.Show()
        f.TextBoxX1.Text = Path.Combine(target, "fehlt")
        f.ButtonX1.PerformClick()
        Assert.Contains("abgebrochen", f.RichTextBox2.Text)
        Assert.Equal("0", sql.SQL.runSelectAtomicSql("Minezo", "SELECT COUNT(*) FROM [ALGE].[dbo].[Formulare] WHERE UseFor = 'Begleitschein'"))

        f.TextBoxX1.Text = target
        f.ButtonX1.PerformClick()
        f.Close()
        Assert.True(File.Exists(Path.Combine(target, "Kassenrechnung2.rtf")))
        Assert.Equal("1", sql.SQL.runSelectAtomicSql("Minezo", "SELECT COUNT(*) FROM [ALGE].[dbo].[Formulare] WHERE UseFor = 'Begleitschein'"))

        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [ALGE].[dbo].[Property] (IDX_Formulare, Name, LinkTo) VALUES (?, 'X', 'Y')", 99999)
        Dim check As New FormDBConsistenzCheck()
        check.Show()
        Assert.Equal("Fehler vorhanden", tools.SuperGrid.getCellContent(check.SuperGridControl1, 0, 1))
        check.Close()
        sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [ALGE].[dbo].[Property] WHERE IDX_Formulare = ?", 99999)
    End Sub

    ''' <summary>A database one version below the program's: FormDBUpdate runs the patch through sqlcmd.exe beside
    ''' the program, which raises DB_Version to 6.0 (the patches stop there), and marks the row installed.</summary>
    <Fact>
    Public Sub SchemaUpdateRunsThePatchesThroughSqlcmd()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        sql.SQL.runUpdateAtomicSql("Minezo", "UPDATE [ALGE].[dbo].[DB_Version] SET DB_Version = '5.9'")
        Try
            Jalnevan.akuelle_Database = "5.9"
            Dim f As New FormDBUpdate()
            f.Show()
            Assert.Equal(3, f.SuperGridControl1.PrimaryGrid.Rows.Count)
            f.ButtonXInstall.PerformClick()
            Assert.Equal("installiert", tools.SuperGrid.getCellContent(f.SuperGridControl1, 0, 1))
            f.Close()
            Assert.Equal("6.0", sql.SQL.runSelectAtomicSql("Minezo", "SELECT DB_Version FROM [ALGE].[dbo].[DB_Version]").Trim())
        Finally
            sql.SQL.runUpdateAtomicSql("Minezo", "UPDATE [ALGE].[dbo].[DB_Version] SET DB_Version = '6.2'")
        End Try
    End Sub

    ''' <summary>A database at 6.0: the steps to 6.1 and 6.2 have no patch, so the install stops there, says so
    ''' and marks no row installed.</summary>
    <Fact>
    Public Sub SchemaUpdateMarksNoStepInstalledThatHasNoPatch()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Jalnevan.akuelle_Database = "6.0"
        Dim f As New FormDBUpdate()
        f.Show()
        f.ButtonXInstall.PerformClick()
        Assert.Equal("-", tools.SuperGrid.getCellContent(f.SuperGridControl1, 0, 1))
        Assert.Equal("-", tools.SuperGrid.getCellContent(f.SuperGridControl1, 1, 1))
        Assert.Contains("Kein Patch vorhanden", f.RichTextBoxExProtokoll.Text)
        f.Close()
    End Sub

    ''' <summary>With the GPG path of the settings, the certificate form runs gpgsm.exe from that folder and shows
    ''' what it lists.</summary>
    <Fact>
    Public Sub CertificateFormRunsGpgsmFromTheGpgPath()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "minezo_gpg_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "gpgsm.exe"), "#!/bin/sh" & vbLf & "echo ID: 0x5A3C1F07" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(dir, "gpgsm.exe")).WaitForExit()
        Try
            Global.Minezo.My.MySettings.Default.DTA_GPG_Path = dir
            Dim f As New FormGetCertIDvb()
            f.Show()
            Assert.Contains("ID: 0x5A3C1F07", f.RichTextBox1.Text)
            f.Close()
        Finally
            Global.Minezo.My.MySettings.Default.DTA_GPG_Path = ""
        End Try
    End Sub

    ''' <summary>The settings window: a data folder chosen without a closing separator (as the folder dialog gives it)
    ''' holds the derived folders; "run the connection wizard at the next start" is saved when the window closes and
    ''' read back at the next start.</summary>
    <Fact>
    Public Sub SettingsDeriveTheDataFoldersAndKeepTheWizardOption()
        Dim main As mainForm = Global.Minezo.My.MyProject.Forms.mainForm
        main.mainProperties = New JalnevanProperties
        Dim root As String = Path.Combine(Path.GetTempPath(), "alge")
        main.mainProperties.GlobalDataPath = root
        Assert.Equal(Path.Combine(root, "DTA"), Jalnevan.DTA_Path)
        Assert.Equal(Path.Combine(root, "Privatrechnungen"), Jalnevan.PrivRg_Path)
        ' the folders as the settings hold them again; only the wizard option changes
        main.mainProperties = New JalnevanProperties With {.DBConnectorStart = True}
        Try
            Dim f As New FormMainSettings
            f.Show()
            f.Close()
            Assert.True(New JalnevanProperties().DBConnectorStart)
        Finally
            Global.Minezo.My.MySettings.Default.DBConnectorStart = False
            Global.Minezo.My.MySettings.Default.Save()
        End Try
    End Sub

    ''' <summary>The update server is a folder here (setting UpdateServerPath): a newer build is found and
    ''' downloaded, a given build number is loaded, a text that is no number and a server that is not there give False.</summary>
    <Fact>
    Public Sub FindsAndLoadsUpdatesFromTheUpdateFolder()
        Dim server As String = Path.Combine(Path.GetTempPath(), "minezo_upd_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(server)
        File.WriteAllText(Path.Combine(server, "changeset"), (changeset.changesetID + 1).ToString)
        File.WriteAllText(Path.Combine(server, "setup_" & (changeset.changesetID + 1).ToString & ".exe"), "neu")
        File.WriteAllText(Path.Combine(server, "setup_700.exe"), "alt")
        Try
            Settings("UpdateServerPath") = server
            Dim um As New updateManager()
            Assert.True(um.checkForUpdates())
            Assert.True(um.downloadChangeset())
            Assert.Equal("neu", File.ReadAllText(um.speicherort))
            Assert.True(um.downloadChangeset("700"))
            Assert.Equal("alt", File.ReadAllText(um.speicherort))
            Assert.False(um.downloadChangeset("sieben"))

            Settings("UpdateServerPath") = Path.Combine(server, "fehlt")
            Assert.False(New updateManager().checkForUpdates())
        Finally
            Settings("UpdateServerPath") = ""
        End Try
    End Sub

    ''' <summary>The user screen as it opens: the users in its grid and the fields, the user types in their list; a new
    ''' row (its time and daily-update fields still empty) can be chosen and left again. Without tariff and Zusatzoption the
    ''' save is refused; with name, password, tariff and Zusatzoption from their lists the user is saved, the password as MD5.</summary>
    <Fact>
    Public Sub UserScreenShowsTheUsersAndTakesANewRow()
        Dim f As FormUser = Global.Minezo.My.MyProject.Forms.FormUser
        f.Show()
        Application.DoEvents()
        Dim users As Integer = CInt(sql.SQL.runSelectAtomicSql("Minezo", "SELECT COUNT(*) FROM [ALGE].[dbo].[Benutzer]"))
        Assert.Equal(users, f.SuperGridControl1.PrimaryGrid.Rows.Count)
        Assert.Equal("Admin", f.VornameTextBoxX.Text)
        Assert.Equal("Praxisinhaber", f.ComboBoxBenutzertyp.Text)
        Assert.Equal(3, f.ComboBoxBenutzertyp.Items.Count)
        f.BenutzerBindingSource.AddNew()
        f.BenutzerBindingSource.Position = 0
        f.BenutzerBindingSource.Position = users
        Assert.Equal(users + 1, f.SuperGridControl1.PrimaryGrid.Rows.Count)
        Assert.Equal(0D, f.UpdateUhrzeitNumericUpDown.Value)
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        f.VornameTextBoxX.Text = "Erika"
        f.TextBoxPW1.Text = "Sommer2026!"
        f.TextBoxPW2.Text = "Sommer2026!"
        f.BenutzerBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(CStr(users), sql.SQL.runSelectAtomicSql("Minezo", "SELECT COUNT(*) FROM [ALGE].[dbo].[Benutzer]"))
        f.SchluesselComboBoxEx.SelectedIndex = 0
        f.ZusatzoptionComboBoxEx.SelectedIndex = 1
        f.BenutzerBindingNavigatorSaveItem.PerformClick()
        f.Close()
        Try
            Assert.Equal(Jalnevan.MD5StringHash("Sommer2026!"), sql.SQL.runSelectAtomicSql("Minezo", "SELECT PwdMd5 FROM [ALGE].[dbo].[Benutzer] WHERE Vorname = 'Erika'"))
            Assert.Equal("22", sql.SQL.runSelectAtomicSql("Minezo", "SELECT Zusatzoption FROM [ALGE].[dbo].[Benutzer] WHERE Vorname = 'Erika'"))
        Finally
            sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [ALGE].[dbo].[Benutzer] WHERE Vorname = 'Erika'")
        End Try
    End Sub

    ''' <summary>
    ''' Mail profiles (FormSMTP) with two users: a new profile shows no user until one is chosen, and each save stores
    ''' the user the box shows (it showed the first user, selected by none, and the profile was stored for nobody).
    ''' </summary>
    <Fact>
    Public Sub MailProfileIsStoredForTheUserShown()
        DatabaseFixture.Insert("Benutzer", {"BerTyp", "Vorname", "Zusatzoption"}, {"'Therapeut'", "'Bea'", "22"})
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormSMTP = Global.Minezo.My.MyProject.Forms.FormSMTP
        Dim storedUser = Function() sql.SQL.runSelectAtomicSql("Minezo", "SELECT Vorname FROM [ALGE].[dbo].[Benutzer] WHERE lfdnr = (SELECT User_IDX FROM [ALGE].[dbo].[smtpProfile] WHERE UserName = 'praxis')")
        Try
            f.Show()
            f.BindingNavigatorAddNewItem.PerformClick()
            f.UserNameTextBoxX.Text = "praxis"
            f.UserNameTextBoxX.DataBindings(0).WriteValue()
            f.SmtpProfileBindingNavigatorSaveItem.PerformClick()
            Assert.Equal(f.User_IDXComboBoxEx.Text, storedUser().Trim())

            f.User_IDXComboBoxEx.Text = "Bea"
            f.User_IDXComboBoxEx.DataBindings(0).WriteValue()
            f.SmtpProfileBindingNavigatorSaveItem.PerformClick()
            Assert.Equal("Bea", storedUser())
        Finally
            f.Close()
            sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [ALGE].[dbo].[Benutzer] WHERE Vorname = 'Bea'")
        End Try
    End Sub
End Class
