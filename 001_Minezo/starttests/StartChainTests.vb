Imports System.Reflection
Imports Xunit

' Part of MinezoTests: the start chain opens the same default forms as its tests and must not run beside them.
Partial Public Class MinezoTests

    ''' <summary>
    ''' Minezo as Minezo.exe starts it (MyApplication: the splash, its start chain, the login, the main window), on a new
    ''' database and with the licence not yet accepted, as on a first start: answer presses a button of each EULA shown once
    ''' its dialog waits for the user, the login of mainForm_Load logs in as Admin, and whenShown gets the main window once it
    ''' has shown, whenEnded runs once Run has returned. Gives False where the message loop had to be ended (15 s after
    ''' whenShown, or after 3 minutes).
    ''' </summary>
    Private Shared Function RunMinezo(answer As Action(Of FormEULA), whenShown As Action(Of mainForm), Optional whenEnded As Action = Nothing) As Boolean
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
        Dim shown, done, forced As Boolean, answered As FormEULA = Nothing, deadline As Date = Date.Now.AddMinutes(3)
        Dim app As New Global.Minezo.My.MyApplication()
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                Dim eula As FormEULA = Application.OpenForms.OfType(Of FormEULA).FirstOrDefault(Function(f) f.Visible)
                If eula IsNot Nothing AndAlso eula IsNot answered Then
                    ' Answered once the dialog waits for the user: Mono's ShowDialog shows it and runs the timers before
                    ' its modal loop begins, and only a loop waiting for input raises Idle.
                    answered = eula
                    Dim press As EventHandler = Nothing
                    press = Sub()
                                RemoveHandler Application.Idle, press
                                answer(eula)
                            End Sub
                    AddHandler Application.Idle, press
                End If
                Dim login As FormLogin = Application.OpenForms.OfType(Of FormLogin).FirstOrDefault(Function(f) f.Visible)
                If login IsNot Nothing Then
                    ' The login of mainForm_Load.
                    AddHandler Global.Minezo.My.MyProject.Forms.mainForm.Shown, Sub() shown = True
                    login.ComboBox1.Text = "Admin"
                    login.PasswordTextBox.Text = "minezo"
                    GetType(FormLogin).GetMethod("CheckPW", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, Nothing)
                ElseIf shown AndAlso Not done Then
                    whenShown(Global.Minezo.My.MyProject.Forms.mainForm)
                    done = True
                    deadline = Date.Now.AddSeconds(15)
                ElseIf Date.Now > deadline Then
                    forced = True
                    ' A main form without a window would lose the quit.
                    app.ApplicationContext.MainForm = Nothing
                    Application.ExitThread()
                    Return
                End If
                t.Start()
            End Sub
        t.Start()
        Try
            app.Run(New String() {})
            whenEnded?.Invoke()
        Finally
            t.Dispose()
            settings.LizenzAkzeptiert = accepted
            settings.Save()
        End Try
        Return Not forced
    End Function

    ''' <summary>
    ''' The EULA accepted. The calendar, shown from its button and closed by the user, only hides itself; closing the main
    ''' window then ends the program's message loop, so Run returns without being made to.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgramAfterTheCalendarWasClosed()
        Dim calendarHidden, closed As Boolean
        Dim ended As Boolean = RunMinezo(Sub(eula) eula.ButtonXAccept.PerformClick(),
            Sub(main)
                main.ButtonItemKalender.RaiseClick()
                Dim kalender As FormKalender = Global.Minezo.My.MyProject.Forms.FormKalender
                Dim wasShown As Boolean = kalender.Visible
                kalender.Close()
                calendarHidden = wasShown AndAlso Not kalender.Visible AndAlso Not kalender.IsDisposed
                main.Close()
                closed = True
            End Sub)
        Assert.True(closed)
        Assert.True(calendarHidden)
        Assert.True(ended, "the message loop went on after the main window had closed")
    End Sub

    ''' <summary>
    ''' The EULA declined ("Ablehnen"): the start ends there, Run returns without the main window having shown, and the
    ''' licence check has not stored the trial's start date (a key an earlier start wrote stays as it was).
    ''' </summary>
    <Fact>
    Public Sub DecliningTheEulaEndsTheStart()
        Dim trialDate As Object = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\JALNEVAN", "IDATE", Nothing)
        Dim shown As Boolean
        Dim ended As Boolean = RunMinezo(Sub(eula) eula.ButtonXAblehnen.PerformClick(),
            Sub(main)
                shown = True
                main.Close()
            End Sub)
        Assert.True(ended, "the message loop went on after the EULA was declined")
        Assert.False(shown, "the main window showed after the EULA was declined")
        Assert.Equal(trialDate, Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\JALNEVAN", "IDATE", Nothing))
    End Sub

    ''' <summary>
    ''' The EULA accepted, then shown from the start page ("Lizenzvereinbahrungen anzeigen") and declined there: Run
    ''' returns by itself, and the settings saved at the exit hold the licence as not accepted.
    ''' </summary>
    <Fact>
    Public Sub DecliningTheEulaFromTheStartPageEndsTheProgram()
        Dim saved As Boolean = True
        ' Accepted at the start, declined from the start page.
        Dim ended As Boolean = RunMinezo(
            Sub(eula) If Global.Minezo.My.MySettings.Default.LizenzAkzeptiert Then eula.ButtonXAblehnen.PerformClick() Else eula.ButtonXAccept.PerformClick(),
            Sub(main)
                ' The acceptance stored, as a start before this one stored it.
                Global.Minezo.My.MySettings.Default.Save()
                ' Clicked once this tick has ended, so that the start's timer answers the dialog.
                Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                main.BeginInvoke(Sub() onClick.Invoke(Global.Minezo.My.MyProject.Forms.FormExplorer.LabelEULA, {EventArgs.Empty}))
            End Sub,
            Sub()
                Global.Minezo.My.MySettings.Default.Reload()
                saved = Global.Minezo.My.MySettings.Default.LizenzAkzeptiert
            End Sub)
        Assert.True(ended, "the message loop went on after the EULA was declined")
        Assert.False(saved, "the refusal was not saved")
    End Sub

    ''' <summary>
    ''' With the start page, the fee schedule and the insurers open, the tab menu's "Dieses Formular schließen" closes the
    ''' selected tab (the insurers) only; the tab active after it and the start page stay open.
    ''' </summary>
    <Fact>
    Public Sub ClosingTheSelectedTabLeavesTheOtherTabsOpen()
        Dim open As New List(Of Boolean)
        RunMinezo(Sub(eula) eula.ButtonXAccept.PerformClick(),
            Sub(main)
                main.ButtonItemVergSaetze.RaiseClick()
                main.ButtonItemKK.RaiseClick()
                main.DiesesFormularSchließenToolStripMenuItem.PerformClick()
                Dim forms = Global.Minezo.My.MyProject.Forms
                open.AddRange({forms.FormExplorer.Visible, forms.FormVerguetungssaetze.Visible, forms.FormKrankenkassen.Visible})
                main.Close()
            End Sub)
        Assert.Equal({True, True, False}, open)
    End Sub

End Class
