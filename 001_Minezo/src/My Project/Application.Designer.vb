Option Strict On
Option Explicit On

Namespace My

    ''' <summary>
    ''' The application framework: SplashScreen is the startup form (its Load and Shown run the start chain and end
    ''' with mainForm.Show; mainForm_Load closes the splash). As the splash closes, mainForm becomes the main form, so
    ''' the program ends when the main window closes (hidden forms such as FormKalender do not keep it running).
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Minezo.SplashScreen
            ' Closed by Application.Exit (the EULA declined), no form takes over: the quit that the start chain then posts
            ' ends this loop (under Mono a quit for a main form without a window is lost).
            AddHandler Global.Minezo.SplashScreen.FormClosing,
                Sub(sender, e) If e.CloseReason = Global.System.Windows.Forms.CloseReason.ApplicationExitCall Then Me.ApplicationContext.MainForm = Nothing Else Me.MainForm = Global.Minezo.mainForm
        End Sub
    End Class
End Namespace
