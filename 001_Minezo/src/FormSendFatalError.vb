''' <summary>
''' Builds a fatal-error report in a rich text box and lets the user mail it or dismiss it. Loading
''' appends system details, the current database, fixed version numbers and the log file's last
''' line. Callers add their own text and an error ID through setProtokoll. Sending passes the whole
''' box text to debugMail at FATAL level, and either button closes the form whether sending
''' succeeded or not.
''' </summary>
Public Class FormSendFatalError

    Private Sub FormSendFatalError_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim OSVer_Text As String
        Dim MacName As String
        Dim is64bit As String

        OSVer_Text = Environment.OSVersion.ToString
        MacName = Environment.MachineName
        is64bit = Environment.Is64BitOperatingSystem.ToString
        Dim log As String = logfile.ReadLogFileLastLine()
        RichTextBoxProtokoll.AppendText(OSVer_Text + Chr(13) + Chr(10))
        RichTextBoxProtokoll.AppendText("64Bit = " + is64bit + Chr(13) + Chr(10))
        RichTextBoxProtokoll.AppendText("MachineName = " + MacName + Chr(13) + Chr(10))
        RichTextBoxProtokoll.AppendText("Aktuelle Datenbank: " + Jalnevan.akuelle_Database + Chr(13) + Chr(10))
        ' The version values are fixed literals turned into text, not read from the assembly.
        RichTextBoxProtokoll.AppendText("Major Version: " + (0).ToString + Chr(13) + Chr(10))
        RichTextBoxProtokoll.AppendText("Local Buildset: " + (753).ToString + Chr(13) + Chr(10))
        RichTextBoxProtokoll.AppendText("Log: " + log + Chr(13) + Chr(10))

    End Sub

    Public Sub setProtokoll(ByVal protokoll As String, ByVal errorID As Integer)
        ' The text is appended as given, so the error ID starts on a new line only if protokoll
        ' ends with a line break.
        RichTextBoxProtokoll.AppendText(protokoll)
        RichTextBoxProtokoll.AppendText("Error ID = " + errorID.ToString + vbCrLf)

    End Sub

    Private Sub ButtonXSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXSend.Click
        If debugMail.send(debugMail.level.FATAL, Me.RichTextBoxProtokoll.Text, "", "") = True Then
            MsgBox("E-Mail gesendet.", MsgBoxStyle.Information, "Information")
        Else
            MsgBox("Fehler beim Senden der E-Mail.", MsgBoxStyle.Information, "Information")
        End If

        Me.Close()
    End Sub

    Private Sub ButtonXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXCancel.Click
        Me.Close()

    End Sub
End Class
