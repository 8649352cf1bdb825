Imports sql
Public Class FormFormularAuswahl

    Private Sub FormFormularAuswahl_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim users As String() = sql.user.LoadAllUsers()
        ' LoadAllUsers must not return Nothing, or AddRange throws.
        Me.ComboBoxEx1.Items.AddRange(users)

    End Sub
End Class
