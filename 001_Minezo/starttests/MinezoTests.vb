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

    <Fact>
    Public Sub StartConnectsOnlyToAnExistingDatabaseAndTheLoginChecksThePassword()
        Dim version As String = ""
        DatabaseDir(False)
        Assert.Equal(SplashScreen.eStatusDBConnection.noConnection, CheckDBConnection(version))
        DatabaseDir(True)
        Assert.Equal(SplashScreen.eStatusDBConnection.connected, CheckDBConnection(version))
        Assert.StartsWith("6.", version.Trim())

        ' Then the login, on that database.
        Dim login As FormLogin = Global.Minezo.My.MyProject.Forms.FormLogin
        Dim checkPW As MethodInfo = GetType(FormLogin).GetMethod("CheckPW", BindingFlags.NonPublic Or BindingFlags.Instance)
        login.ComboBox1.Text = "Admin"
        login.PasswordTextBox.Text = "falsch"
        checkPW.Invoke(login, Nothing)
        Assert.Null(Jalnevan.currentUser.UserName)
        ' The right one ("minezo", as dbCreate's template stores it) opens the main window, whose start asks for the
        ' login again: that dialog is closed as it appears.
        Dim t As New Timer With {.Interval = 500}
        AddHandler t.Tick, Sub()
                               If Global.Minezo.My.MyProject.Forms.FormLogin.Visible Then Global.Minezo.My.MyProject.Forms.FormLogin.Close()
                           End Sub
        t.Start()
        login.ComboBox1.Text = "Admin"
        login.PasswordTextBox.Text = "minezo"
        checkPW.Invoke(login, Nothing)
        t.Dispose()
        Assert.Equal("Admin", Jalnevan.currentUser.UserName)
        Assert.Equal("11111111", Jalnevan.currentUser.Rights)
    End Sub

End Class
