''' <summary>
''' Edits an appointment's title and description: the caller sets both fields before showing the
''' dialog and reads them back after it closes.
''' </summary>
Public Class FormKalenderChangeAppointment
    Public titel As String = ""
    Public description As String = ""
    Private Sub FormKalenderChangeAppointment_Load(sender As Object, e As EventArgs) Handles Me.Load
        TextBoxBeschreibung.Text = description
        TextBoxTitel.Text = titel
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        description = TextBoxBeschreibung.Text
        titel = TextBoxTitel.Text
        Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves both fields as the caller passed them in.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Close()
    End Sub

End Class
