''' <summary>
''' A feedback dialog that shows a fixed version on load, appends it to the user's text, sends the
''' result through debugMail at INFO level and closes only when the send succeeds.
''' </summary>
Public Class FormFeedback
    Private Sub ButtonXCancel_Click(sender As Object, e As EventArgs) Handles ButtonXCancel.Click
        Me.Close()
    End Sub

    Private Sub FormFeedback_Load(sender As Object, e As EventArgs) Handles Me.Load
        TextBoxXVersion.Text = "753"
    End Sub

    Private Sub ButtonXSend_Click(sender As Object, e As EventArgs) Handles ButtonXSend.Click
        Dim msg As String = RichTextBox1.Text
        ' The version is added to the body on its own line, e.g. "Version:753" after the user's
        ' text.
        msg &= vbCrLf & "Version:" & TextBoxXVersion.Text
        If debugMail.send(debugMail.level.INFO, msg, TextBoxXVersion.Text, "") Then
            MsgBox("Ihr Feedback wurde erfolgreich versendet!" & vbCrLf & "Vielen Dank für Ihre Unterstützung!", MsgBoxStyle.Information, "Information")
        Else
            MsgBox("Fehler beim Senden der E-Mail.", MsgBoxStyle.Information, "Information")
            Return
        End If
    ' Runs only after a successful send, so text from a failed send is kept.
    Me.Close()
    End Sub
End Class
