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
            ' The settings designer's auto-save, which this project lacks: the settings are saved as the program ends.
            AddHandler Me.Shutdown, Sub() If Me.SaveMySettingsOnExit Then Global.Minezo.My.MySettings.Default.Save()
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Minezo.SplashScreen
            AddHandler Global.Minezo.SplashScreen.FormClosing, AddressOf MainFormClosing
        End Sub

        ''' <summary>
        ''' The splash, or then mainForm, closed by Application.Exit (the EULA declined in the start chain or from the start
        ''' page) leaves no main form: the quit that the caller then posts ends this loop (under Mono a quit for a main form
        ''' without a window is lost, and an Application.Exit in a modal dialog ends only the dialog's loop).
        ''' The splash closed otherwise hands over to mainForm.
        ''' </summary>
        Private Sub MainFormClosing(sender As Object, e As Global.System.Windows.Forms.FormClosingEventArgs)
            If e.CloseReason = Global.System.Windows.Forms.CloseReason.ApplicationExitCall Then
                Me.ApplicationContext.MainForm = Nothing
            ElseIf TypeOf sender Is Global.Minezo.SplashScreen Then
                Me.MainForm = Global.Minezo.mainForm
                AddHandler Me.MainForm.FormClosing, AddressOf MainFormClosing
            End If
        End Sub
    End Class
End Namespace
