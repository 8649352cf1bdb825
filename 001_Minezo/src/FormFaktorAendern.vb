''' <summary>
''' Changes an appointment's factor. The caller sets IDX and appointmentItem before showing the
''' form. OK writes the chosen factor to the database, removes the old calendar item, and reloads
''' the appointment by IDX.
''' </summary>
Public Class FormFaktorAendern
    Public IDX As Integer
    Public appointmentItem As DevComponents.Schedule.Model.Appointment

    Private Sub FormFaktorAendern_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.VFaktorTableAdapter.Fill(Me.DataSetVFaktor.VFaktor)
    End Sub

    Private Sub ButtonXCancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonXOK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXOK.Click
        ' Errors in any step are reported and the dialog stays open.
        Try
            ' The combo's selected value is turned into text, then converted to Double.
            sql.UpdateTerminFaktor(IDX, tools.saveCastToDouble(CStr(Me.ComboBoxEx1.SelectedValue)))
            FormKalender.CalendarView1.CalendarModel.Appointments.Remove(appointmentItem)
            _Kalender.reloadTermin(IDX)
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Only reached when the update, removal and reload all succeeded.
        Me.Close()
    End Sub
End Class
