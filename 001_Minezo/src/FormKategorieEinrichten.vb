''' <summary>
''' Fills DataSetKategorie's Verguetungssaetze_Kategorie table on load and saves edits from the
''' navigator's save button. Saving commits the pending edit before UpdateAll so it is written, and
''' marks grid rows clean only after the update succeeds; errors appear in a message box.
''' </summary>
Public Class FormKategorieEinrichten

    Private Sub Verguetungssaetze_KategorieBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles Verguetungssaetze_KategorieBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.Verguetungssaetze_KategorieBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataSetKategorie)
            tools.SuperGrid.setRowsClean(Me.SuperGridControl1)

        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FormKategorieEinrichten_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Verguetungssaetze_KategorieTableAdapter.Fill(Me.DataSetKategorie.Verguetungssaetze_Kategorie)

    End Sub
End Class
