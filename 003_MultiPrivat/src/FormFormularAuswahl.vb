Imports sql
Public Class FormFormularAuswahl

    Private Sub FormFormularAuswahl_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Dim formulare As String() = sql.SQL.runSelectSql("Minezo", "SELECT [Name] FROM [ALGE].[dbo].[Formulare]")
        ' The query must find at least one template, or runSelectSql returns Nothing and AddRange throws.
        Me.ComboBoxEx1.Items.AddRange(formulare)

    End Sub
End Class
