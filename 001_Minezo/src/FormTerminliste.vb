' Shows Termin rows in a bound form, filled on load and on a toolbar click; saving writes dataset
' changes back.
Imports Minezo.DataSetTermineDebugTableAdapters
Imports KoDat
Imports sql

Public Class FormTerminliste

    Private Sub FormTerminliste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TerminTableAdapter.Fill(Me.DataSetTermineDebug.Termin)

    End Sub

    Private Sub TerminBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TerminBindingNavigatorSaveItem.Click
        ' Validate and EndEdit first commit the row still being edited, so UpdateAll saves it.
        Me.Validate()
        Me.TerminBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSetTermineDebug)

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click

        ' Refills the Termin table on demand.
        Me.TerminTableAdapter.Fill(Me.DataSetTermineDebug.Termin)
        Me.TerminTableAdapter.Fill(Me.DataSetTermineDebug.Termin)


    End Sub
End Class
