''' <summary>
''' Hooks TextBoxFrVon2's TextChanged event through a Handles clause, which requires TextBoxFrVon2
''' to be a WithEvents member of this class.
''' </summary>
Public Class FormPraxisdaten

    Private Sub TextBoxX34_TextChanged(sender As Object, e As EventArgs) Handles TextBoxFrVon2.TextChanged

    End Sub
End Class
