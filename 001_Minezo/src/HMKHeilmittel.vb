''' <summary>
''' Fills the Heilmittel table when the form loads, and on save writes pending edits back to the
''' database before marking grid rows clean.
''' </summary>
Public Class HMKHeilmittel

    Private Sub HeilmittelBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles HeilmittelBindingNavigatorSaveItem.Click
        ' Validate and EndEdit must run before UpdateAll, so edits still open in controls reach
        ' the dataset and are saved.
        Me.Validate()
        Me.HeilmittelBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.HmkDataSet)
        tools.SuperGrid.setRowsClean(Me.SuperGridControl1)


    End Sub

    Private Sub HMKHeilmittel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.HeilmittelTableAdapter.Fill(Me.HmkDataSet.Heilmittel)

    End Sub
End Class
