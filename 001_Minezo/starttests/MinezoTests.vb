Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>The start: the database named by the connection string, then the login.</summary>
Public Class MinezoTests

    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>An empty database folder, or one holding the database dbCreate makes from its template.</summary>
    Private Shared Function DatabaseDir(create As Boolean) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "minezo_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", dir)
        If create Then
            Dim script As String = Path.Combine(dir, "createalge.sql")
            File.WriteAllLines(script, File.ReadAllLines(Path.Combine(Bin, "alge.sql")).Select(
                Function(l) If(l = "###NAME###", "CREATE DATABASE [ALGE]", If(l.StartsWith("###"), "( NAME = N'ALGE', FILENAME = N'ALGE.mdf' )", l))))
            Using p As Process = Process.Start(New ProcessStartInfo(Path.Combine(Bin, "sqlcmd.exe"), "-S localhost -U sa -P x -i """ & script & """") With {.UseShellExecute = False})
                p.WaitForExit()
            End Using
        End If
        Return dir
    End Function

    Private Shared Function CheckDBConnection(ByRef version As String) As SplashScreen.eStatusDBConnection
        Dim args As Object() = {""}
        Using s As New SplashScreen
            Dim result = CType(GetType(SplashScreen).GetMethod("CheckDBConnection", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(s, args), SplashScreen.eStatusDBConnection)
            version = CStr(args(0))
            Return result
        End Using
    End Function

    ''' <summary>Logs in as Admin. The right password opens the main window, whose start asks for the login again: that
    ''' dialog is closed as it appears.</summary>
    Private Shared Sub LogIn(password As String)
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick, Sub()
                               If Global.Minezo.My.MyProject.Forms.FormLogin.Visible Then Global.Minezo.My.MyProject.Forms.FormLogin.Close()
                           End Sub
        t.Start()
        Dim login As FormLogin = Global.Minezo.My.MyProject.Forms.FormLogin
        login.ComboBox1.Text = "Admin"
        login.PasswordTextBox.Text = password
        GetType(FormLogin).GetMethod("CheckPW", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, Nothing)
        t.Dispose()
    End Sub

    <Fact>
    Public Sub StartConnectsOnlyToAnExistingDatabaseAndTheLoginChecksThePassword()
        Dim version As String = ""
        DatabaseDir(False)
        Assert.Equal(SplashScreen.eStatusDBConnection.noConnection, CheckDBConnection(version))
        DatabaseDir(True)
        Assert.Equal(SplashScreen.eStatusDBConnection.connected, CheckDBConnection(version))
        Assert.StartsWith("6.", version.Trim())

        ' Then the login, on that database.
        LogIn("falsch")
        Assert.Null(Jalnevan.currentUser.UserName)
        ' The right one ("minezo", as dbCreate's template stores it).
        LogIn("minezo")
        Assert.Equal("Admin", Jalnevan.currentUser.UserName)
        Assert.Equal("11111111", Jalnevan.currentUser.Rights)
    End Sub

    ''' <summary>
    ''' Scanner mode in the started main window, which gets no keyboard hook under Mono: F2 turns it on (the status bar turns
    ''' gold), and a saved prescription's number with Enter, each key handed to the scanner's focus box as the message loop
    ''' hands it to the focused control, opens the prescription in its window (the target set as default).
    ''' </summary>
    <Fact>
    Public Sub ScannerModeOpensTheScannedPrescription()
        DatabaseDir(True)
        ' The connection as the splash's start sets it up.
        CheckDBConnection("")
        Dim idx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = 1, .Rezept_Datum = #12/10/2026#, .Behandlungsbegin = #12/14/2026#, .HMVTyp = 18})
        LogIn("minezo")
        Dim settings = Global.Minezo.My.MySettings.Default
        settings.ScannShowPatient = False : settings.ScannShowVerordnung = True
        Dim main As mainForm = Global.Minezo.My.MyProject.Forms.mainForm
        Dim f As FormHMV18 = Global.Minezo.My.MyProject.Forms.FormHMV18
        Try
            For Each key As Keys In {Keys.F2}.Concat(idx.ToString.Select(Function(c) CType(AscW(c), Keys))).Concat({Keys.Enter})
                main.TextBoxDummy.PreProcessMessage(Message.Create(main.TextBoxDummy.Handle, mainForm.WM_KEYDOWN, New IntPtr(key), IntPtr.Zero))
            Next
            Assert.Equal(Color.Gold, main.StatusStrip1.BackColor)
            Dim shown As Object = Nothing
            Assert.True(f.Visible AndAlso f.MdiParent Is main AndAlso tools.SuperGrid.getActiveRowCellContent(f.SuperGridControl1, 0, shown))
            Assert.Equal(idx.ToString, CStr(shown))
        Finally
            ' The main window stores its open windows (a start reopens them) and the default target in the user settings.
            f.Close()
            settings.ScannShowPatient = True : settings.ScannShowVerordnung = False
            settings.Save()
        End Try
    End Sub

End Class
