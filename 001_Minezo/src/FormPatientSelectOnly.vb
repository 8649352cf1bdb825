''' <summary>
''' Shows the patient table in a filterable grid and returns the patient picked by double-clicking a
''' row, taking the first cell of that row as an integer. Callers must set multiselect before the
''' form loads, because Load uses it to turn multi-row selection and the multiple-selection button
''' on or off. resultValid is true only after a double-click, so closing with the close button
''' leaves it false and GetResult returns the last stored value.
''' </summary>
Public Class FormPatientSelectOnly
    Private result As Integer = 0
    Private multi_results As Integer() = Nothing
    Public multiselect As Boolean = False
    Public resultValid = False

    Function GetResult() As Integer
        Return result
    End Function

    Private Sub FormPatientSelectOnly_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)

        tools.SuperGrid.enableFiltering(SuperGridControl1)
        tools.SuperGrid.enableRowCount(SuperGridControl1)
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        ' Reset on each load, so a reopened form does not report an earlier pick as valid.
        resultValid = False

        If multiselect Then
            ToolStripButtonMehrfach.Visible = True
            SuperGridControl1.PrimaryGrid.MultiSelect = True
        Else
            ToolStripButtonMehrfach.Visible = False
            SuperGridControl1.PrimaryGrid.MultiSelect = False
        End If

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Me.Close()

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        help.setHelpScreen(100)
    End Sub

    Private Sub SuperGridControl1_RowDoubleClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridRowDoubleClickEventArgs) Handles SuperGridControl1.RowDoubleClick
        Dim Txt As String
        ' The row's first cell holds the value that becomes the result.
        Txt = CType(CType(sender, DevComponents.DotNetBar.SuperGrid.SuperGridControl).ActiveRow, DevComponents.DotNetBar.SuperGrid.GridRow).Cells(0).Value
        result = tools.tools.saveCastToInteger(Txt)
        resultValid = True
        Me.Close()

    End Sub

    Private Sub ToolStripButtonMehrfach_Click(sender As Object, e As EventArgs) Handles ToolStripButtonMehrfach.Click

        Dim ItemCol As DevComponents.DotNetBar.SuperGrid.SelectedElementCollection
        ItemCol = SuperGridControl1.PrimaryGrid.GetSelectedRows

        Dim i As Integer = 0
        Dim Txt As String

        For i = 0 To ItemCol.Count - 1

            Txt = CType(ItemCol(i), DevComponents.DotNetBar.SuperGrid.GridRow).Cells(0).Value
            ' The array grows by one slot per selected row, keeping earlier entries; with no rows
            ' selected the loop does not run and multi_results stays as it was.
            ReDim Preserve multi_results(i)
            multi_results(i) = tools.tools.saveCastToInteger(Txt)
        Next

    End Sub

End Class
