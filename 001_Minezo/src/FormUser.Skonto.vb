' Keeps SkontoTextBoxX in step with the SuperGridControlSkonto grid. After a cell edit or a
' deletion of selected rows, every row is read back as a days/value pair and turned into one
' string for the text box, and then the form's change status is refreshed.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.DotNetBar.Controls

Partial Public Class FormUser
    Inherits DevComponents.DotNetBar.Office2007Form


#Region "Kontoeinstellung"

    '#########################
    '# neuer Skonto        ###
    '#########################
    Private Sub skontoChanged()
        Dim skonti() As tools.skonto.sSkonto = New tools.skonto.sSkonto() {}

        For i As Integer = 0 To SuperGridControlSkonto.PrimaryGrid.Rows.Count - 1
            Dim tage As String = CStr(tools.SuperGrid.getCellContent(SuperGridControlSkonto, i, 0))
            Dim wert As String = CStr(tools.SuperGrid.getCellContent(SuperGridControlSkonto, i, 1))

            ' The array grows by one element per row, so its order follows the grid; an empty grid
            ' leaves it empty.
            ReDim Preserve skonti(i)

            skonti(i).tage = tools.tools.saveCastToInteger(tage)
            skonti(i).wert = tools.tools.saveCastToDouble(wert)
        Next
        SkontoTextBoxX.Text = tools.skonto.createSkontoString(skonti)
    End Sub

#End Region

    Private Sub ButtonSkontoLoeschen_Click(sender As Object, e As EventArgs) Handles ButtonSkontoLoeschen.Click
        tools.SuperGrid.deleteSelectedRows(SuperGridControlSkonto)
        ' Rebuild after deleting so that the text drops the removed rows.
        skontoChanged()
        showDataChangeStatus()
    End Sub

    Private Sub SuperGridControlSkonto_CellValueChanged(sender As Object, e As GridCellValueChangedEventArgs) Handles SuperGridControlSkonto.CellValueChanged
        skontoChanged()
        showDataChangeStatus()
    End Sub


End Class
