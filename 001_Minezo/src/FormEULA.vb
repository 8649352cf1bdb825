''' <summary>
''' Shows eula.rtf from the program folder and stores the user's choice in the LizenzAkzeptiert
''' setting; accepting closes the dialog, declining ends the application.
''' </summary>
Public Class FormEULA
    Private Sub ButtonXAccept_Click(sender As Object, e As EventArgs) Handles ButtonXAccept.Click
        My.Settings.LizenzAkzeptiert = True
        Me.Close()


    End Sub

    Private Sub ButtonXAblehnen_Click(sender As Object, e As EventArgs) Handles ButtonXAblehnen.Click
        My.Settings.LizenzAkzeptiert = False
        Application.Exit()
    End Sub

    Private Sub FormLizenz_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RichTextBoxEx1.LoadFile(Jalnevan.EXEC_PATH & "\eula.rtf")
    End Sub
End Class
