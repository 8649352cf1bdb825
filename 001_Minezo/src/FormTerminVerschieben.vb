''' <summary>
''' Dialog for choosing a new date: loading resets the OK flag and preselects today, OK stores the
''' picked date in _datumNeu and sets the flag, and Cancel clears it before closing; both fields are
''' public.
''' </summary>
Public Class FormTerminVerschieben
    Public _datumNeu As DateTime
    Public _button_ok_pressed As Boolean = False
    Private Sub FormTerminVerschieben_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _button_ok_pressed = False

        DateTimeInput1.Value = Today
    End Sub


    Private Sub ButtonXOK_Click(sender As Object, e As EventArgs) Handles ButtonXOK.Click
        _button_ok_pressed = True
        _datumNeu = DateTimeInput1.Value
        Close()
    End Sub

    Private Sub ButtonXAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonXAbbrechen.Click
        _button_ok_pressed = False
        Close()
    End Sub
End Class
