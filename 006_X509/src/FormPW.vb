''' <summary>
''' Dialog that collects a password; the caller reads pw and OKpressed after it closes.
''' </summary>
Public Class FormPW
    Public pw As String
    Public OKpressed As Boolean

    Private Sub FormPW_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBoxXPW.Text = Nothing
        ' Resetting on each load stops a reused form from reporting an earlier entry, so Cancel or
        ' closing leaves pw Nothing and OKpressed False.
        pw = Nothing
        OKpressed = False
    End Sub

    Private Sub ButtonXCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXCancel.Click
        Me.Close()
    End Sub

    Private Sub ButtonXOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXOK.Click
        pw = TextBoxXPW.Text
        OKpressed = True
        Me.Close()
    End Sub

    Private Sub TextBoxXPW_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles TextBoxXPW.PreviewKeyDown
        ' Enter acts like OK: it stores the typed text and sets the flag before closing.
        If e.KeyCode = Keys.Enter Then
            pw = TextBoxXPW.Text
            OKpressed = True
            Me.Close()
        End If
    End Sub

End Class
