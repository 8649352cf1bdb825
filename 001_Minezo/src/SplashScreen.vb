' This form drives program start. Load hooks assembly loading and runs main.Main, Shown writes the
' first log line and starts Timer1, and the first tick stops the timer and runs Startup while the
' splash is already on screen. Startup checks the database through CheckDBConnection and calls
' Jalnevan.KillMe on each failure state, then loads settings and start values, requires the
' licence, fills the ICD-10 table and shows mainForm. The log in RichTextBox2 is copied to
' StartProtokoll on assembly loads and at the end of Startup, after which the hook is removed.
Imports sql.SQL
Imports System.Drawing.Drawing2D

Public Class SplashScreen
    ''' <summary>
    ''' Copies the log text on every assembly load made on the form's thread during startup, so
    ''' StartProtokoll holds the log up to the latest such load.
    ''' </summary>
    Private Sub MyAssemblyLoadEventHandler(ByVal sender As Object, ByVal args As System.AssemblyLoadEventArgs)
        ' Loads raised on other threads are skipped, because the text box may only be read on its
        ' own thread; loads after disposal are skipped too.
        If IsDisposed OrElse RichTextBox2.InvokeRequired Then Return
        StartProtokoll = RichTextBox2.Text.ToString
    End Sub
    ''' <summary>
    ''' was is late-bound, so any object with a region property can be rounded. Each arc's bounding
    ''' box is radius wide, so the corner curve has radius/2. Example: radius 20 gives 10-pixel
    ''' corners, and the path joins each arc to the inset lines with short straight segments.
    ''' </summary>
    Public Sub abrunden(was As Object, x As Integer, y As Integer, width As Integer, height As Integer, radius As Integer)

        Dim pth As New GraphicsPath

        pth.AddLine(x + radius, y, x + width - radius, y)
        pth.AddArc(x + width - radius, y, radius, radius, 270, 90)
        pth.AddLine(x + width, y + radius, x + width, y + height - radius)
        pth.AddArc(x + width - radius, y + height - radius, radius, radius, 0, 90)
        pth.AddLine(x + width - radius, y + height, x + radius, y + height)
        pth.AddArc(x, y + height - radius, radius, radius, 90, 90)
        pth.AddLine(x, y + height - radius, x, y + radius)
        pth.AddArc(x, y, radius, radius, 180, 90)
        pth.CloseFigure()

        was.region = New Region(pth)

        ' The Region holds its own outline, so the path can be freed here.
        pth.Dispose()
    End Sub
    Enum eStatusDBConnection
        connected = 0
        invalidConnectionString
        noConnectionString
        noConnection
    End Enum
    ''' <summary>
    ''' Returns the first failing state in order: missing string, split error, blank version.
    ''' sqlVersion is set only once the database has been queried, and the log and error handlers
    ''' are attached only in the connected case.
    ''' </summary>
    Private Function CheckDBConnection(ByRef sqlVersion As String) As eStatusDBConnection

        Dim backConnectionString As String = My.Settings.MinezoConnectionString
        If backConnectionString Is Nothing Then
            Return eStatusDBConnection.noConnectionString
        End If
        sql.SQL.Init(backConnectionString, My.Settings.ZuzahlTermingenau)

        Try
            Jalnevan.DatabaseInfo = backConnectionString.Split(CChar(";"))
        Catch ex As Exception
            Return eStatusDBConnection.invalidConnectionString
        End Try
        sqlVersion = sql.SQL.sqlReadBDVersion
        If sqlVersion.Trim(CChar(" ")) = "" Then
            Return eStatusDBConnection.noConnection
        Else
            AddHandler sql.SQL.logEvent, AddressOf main.logMain
            AddHandler sql.SQL.DBError, AddressOf main.DBErrorHandler
            Return eStatusDBConnection.connected
        End If
    End Function

    Private Sub SplashScreen_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        LabelTarget.Text = "32 Bit"

        ' Hooked before main.Main, so loads during that initialisation already refresh
        ' StartProtokoll.
        AddHandler AppDomain.CurrentDomain.AssemblyLoad, AddressOf MyAssemblyLoadEventHandler
        main.Main()
        mainForm.ButtonItemAnsichtMeldungen.Visible = True
        mainForm.ButtonItemDebug.Visible = False
        mainForm.ButtonItemEGK.Visible = False

    End Sub
    Private Sub SplashScreen_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        RichTextBox2.AppendText("Initialisiere ALGE..." + vbCrLf)
        ' Startup runs from the timer, not from Shown, so the splash and its first line are drawn
        ' before the long work and the dialogs start.
        Timer1.Start()
    End Sub
    Private Sub Startup()

        ' The settings' "Verbindungsassistent beim nächsten Start ausführen": the wizard runs once, at this start.
        If My.Settings.DBConnectorStart Then
            ' Cleared and saved before the wizard opens, so the flag is off even if this start
            ' ends inside the wizard.
            My.Settings.DBConnectorStart = False
            My.Settings.Save()
            Dim f2 As New DBConnector.Form2()
            f2.ShowDialog()
        End If
        RichTextBox2.AppendText("Suche Datenbank..." + vbCrLf)
        Dim sqlVersion As String = ""
        ' Only the connected case writes the version; the other cases call KillMe before the
        ' compatibility check below.
        Select Case CheckDBConnection(sqlVersion)

            Case eStatusDBConnection.noConnectionString
                Jalnevan.KillMe()
            Case eStatusDBConnection.invalidConnectionString
                UserMessageFatal("Die Datenbank Verbindungsparameter sind ungültig!", "Datenbankfehler", 5)
                Jalnevan.KillMe()
            Case eStatusDBConnection.noConnection
                UserMessageDBConnectStart("Es konnte keine Verbindung mit der ALGE Datenbank aufgebaut werden. Möglicherweise ist die Datenbank offline!" + vbCrLf +
                                     "Verwenden Sie ggf. den Datenbank-Verbindungssistenten von ALGE um eine neue Datenbankverbindung herzustellen.", "Datenbankfehler")
                If (UserMessageYesNo("Wollen Sie den Datenbank-Verbindungsasistenten starten ?", "Verbindungsasistent")) Then
                    Dim f2 As New DBConnector.Form2()
                    f2.ShowDialog()
                End If
                Jalnevan.KillMe()
            Case eStatusDBConnection.connected
                RichTextBox2.AppendText("Datenbank gefunden!" + vbCrLf)
                RichTextBox2.AppendText("Datenbank Version = " + sqlVersion + vbCrLf)
        End Select
        dbcheck.checkCompatibility(sqlVersion)

        RichTextBox2.AppendText("Überprüfe Datenbankversion..." + vbCrLf)
        mainForm.mainProperties = New JalnevanProperties
        RichTextBox2.AppendText("Lade Programmeinstellungen..." + vbCrLf)
        RichTextBox2.AppendText("")

        ini.LoadStartValues()
        RichTextBox2.AppendText("Lade Startwerte..." + vbCrLf)


        '--- Startwerte setzen
        ini.SetStartValues()


        '-- Überprüfe Lizenz
        RichTextBox2.AppendText("Setze Startwerte..." + vbCrLf)
        If Not My.Settings.LizenzAkzeptiert Then
            FormEULA.ShowDialog()
            ' Declined (or closed) leaves it unaccepted, and the start ends here: under Mono the Application.Exit of
            ' "Ablehnen" ends only the dialog's loop, this one ends the start's.
            If Not My.Settings.LizenzAkzeptiert Then Application.Exit() : Return
        End If

        lizenzmanager.CheckInitial()

        RichTextBox2.AppendText("Überprüfe installierte Lizenz..." + vbCrLf)
        RichTextBox2.AppendText("Lade ICD-10 Datenbank..." + vbCrLf)
        FormICD10Codes.ICD10NTableAdapter.Fill(FormICD10Codes.HmkDataSet.ICD10N)

        FormKalender.init()

        StartProtokoll = RichTextBox2.Text.ToString
        ' Removed after the final copy, so later loads no longer overwrite StartProtokoll.
        RemoveHandler AppDomain.CurrentDomain.AssemblyLoad, AddressOf MyAssemblyLoadEventHandler

        mainForm.Show()

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Stopped before Startup, because its modal dialogs keep the message loop running and a
        ' live timer would start Startup again.
        Timer1.Stop()
        Startup()
    End Sub


End Class
