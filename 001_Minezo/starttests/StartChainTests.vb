Imports System.Reflection
Imports Xunit

' Part of MinezoTests: the start chain opens the same default forms as its tests and must not run beside them.
Partial Public Class MinezoTests

    ''' <summary>
    ''' Minezo as Minezo.exe starts it (MyApplication: the splash, its start chain, the login, the main window). The
    ''' calendar, shown from its button and closed by the user, only hides itself; closing the main window then ends the
    ''' program's message loop, so Run returns without being made to.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgramAfterTheCalendarWasClosed()
        DatabaseDir(True)
        ' The start reads the ICD-10 codes from the hmk database.
        AppDomain.CurrentDomain.ExecuteAssembly(IO.Path.Combine(Bin, "sqlcmd.exe"), {"-S", "localhost", "-i", IO.Path.Combine(Bin, "hmk.sql")})
        ' A main window that an earlier test opened on this thread is not the one the start shows.
        Global.Minezo.My.MyProject.Forms.mainForm = Nothing
        ' The licence not yet accepted, as on a first start: the start shows the EULA every run.
        Dim settings = Global.Minezo.My.MySettings.Default, accepted As Boolean = settings.LizenzAkzeptiert
        settings.LizenzAkzeptiert = False
        ' The start takes the program's folder (EXEC_PATH, where the EULA's text lies) from the process, here the test host's:
        ' it becomes Minezo.exe's folder after the splash's Load has set it.
        AddHandler Global.Minezo.My.MyProject.Forms.SplashScreen.Load, Sub() Jalnevan.EXEC_PATH = Bin
        Dim shown, calendarHidden, closed, forced, answered As Boolean, deadline As Date = Date.Now.AddMinutes(3)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                Dim eula As FormEULA = Application.OpenForms.OfType(Of FormEULA).FirstOrDefault(Function(f) f.Visible)
                If eula IsNot Nothing AndAlso Not answered Then
                    ' Accepted once the dialog waits for the user: Mono's ShowDialog shows it and runs the timers before
                    ' its modal loop begins, and only a loop waiting for input raises Idle.
                    answered = True
                    Dim accept As EventHandler = Nothing
                    accept = Sub()
                                 RemoveHandler Application.Idle, accept
                                 eula.ButtonXAccept.PerformClick()
                             End Sub
                    AddHandler Application.Idle, accept
                End If
                Dim login As FormLogin = Application.OpenForms.OfType(Of FormLogin).FirstOrDefault(Function(f) f.Visible)
                If login IsNot Nothing Then
                    ' The login of mainForm_Load.
                    AddHandler Global.Minezo.My.MyProject.Forms.mainForm.Shown, Sub() shown = True
                    login.ComboBox1.Text = "Admin"
                    login.PasswordTextBox.Text = "minezo"
                    GetType(FormLogin).GetMethod("CheckPW", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, Nothing)
                ElseIf shown AndAlso Not closed Then
                    Dim main As mainForm = Global.Minezo.My.MyProject.Forms.mainForm
                    main.ButtonItemKalender.RaiseClick()
                    Dim kalender As FormKalender = Global.Minezo.My.MyProject.Forms.FormKalender
                    Dim wasShown As Boolean = kalender.Visible
                    kalender.Close()
                    calendarHidden = wasShown AndAlso Not kalender.Visible AndAlso Not kalender.IsDisposed
                    main.Close()
                    closed = True
                    deadline = Date.Now.AddSeconds(15)
                ElseIf Date.Now > deadline Then
                    forced = True
                    Application.ExitThread()
                    Return
                End If
                t.Start()
            End Sub
        t.Start()
        Try
            Dim app As New Global.Minezo.My.MyApplication()
            app.Run(New String() {})
        Finally
            t.Dispose()
            settings.LizenzAkzeptiert = accepted
            settings.Save()
        End Try
        Assert.True(closed)
        Assert.True(calendarHidden)
        Assert.False(forced, "the message loop went on after the main window had closed")
    End Sub

End Class
