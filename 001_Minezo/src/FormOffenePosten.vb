''' <summary>
''' Loads the open cash items into the dataset when the form opens, and saves edits back through the
''' table adapters when the navigator's save button is clicked.
''' </summary>
Public Class FormOffenePosten
    Private Sub FormOffenePosten_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KasseOffenePostenTableAdapter.Fill(Me.DataSetKasseOffenePosten.KasseOffenePosten)
        Me.KasseOffenePostenTableAdapter.Fill(Me.DataSetKasseOffenePosten.KasseOffenePosten)

    End Sub

    Private Sub KasseOffenePostenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles KasseOffenePostenBindingNavigatorSaveItem.Click
        Me.Validate()
        ' EndEdit commits the row still being edited, so UpdateAll sends that row too.
        Me.KasseOffenePostenBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSetKasseOffenePosten)

    End Sub
End Class
