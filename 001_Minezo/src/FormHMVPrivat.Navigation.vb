' Code-behind for the form's grid toolbar and printing. The first, last, previous and next buttons
' each move the grid's focus by activating column 0 of the target row. Cell and row clicks switch
' the delete button off and on. The print button fills an hmv3Data from the form and hands it to
' hmv3 for output.
Imports System.Data.SqlClient
Imports egkDialog
Imports DevComponents.DotNetBar
Imports System.Drawing.Printing
Imports adat
Imports DevComponents.DotNetBar.SuperGrid
Imports VerordnugVorlagen
Partial Public Class FormHMVPrivat
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' A plain cell click leaves delete disabled, so deletion needs a row click.
    ''' </summary>
    Private Sub SuperGridControl1_CellClick(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridCellClickEventArgs) Handles SuperGridControl1.CellClick
        ToolStripButtonLoeschen1.Enabled = False
    End Sub


    Private Sub SuperGridControl1_RowClick(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridRowClickEventArgs) Handles SuperGridControl1.RowClick

        ToolStripButtonLoeschen1.Enabled = True
    End Sub

    Private Sub ToolStripButtonErster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonErster.Click
        SuperGridControl1.PrimaryGrid.GetCell(0, 0).SetActive()


    End Sub

    Private Sub ToolStripButtonLetzter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLetzter.Click
        ' Rows are zero-based, so the last row index is Count - 1.
        Dim total As Integer = SuperGridControl1.PrimaryGrid.Rows.Count
        SuperGridControl1.PrimaryGrid.GetCell(total - 1, 0).SetActive()


    End Sub

    Private Sub ToolStripButtonVorheriger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonVorheriger.Click
        ' The guard stops at row 0, where there is no previous row.
        Dim akt As Integer = SuperGridControl1.ActiveRow.Index
        If akt > 0 Then
            SuperGridControl1.PrimaryGrid.GetCell(akt - 1, 0).SetActive()
        End If
    End Sub

    Private Sub ToolStripButtonNaechster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNaechster.Click
        ' This is the highest row index; with 5 rows it is 4, so from row 4 the button does
        ' nothing.
        Dim total As Integer = SuperGridControl1.PrimaryGrid.Rows.Count - 1
        Dim akt As Integer = SuperGridControl1.ActiveRow.Index
        If akt < total Then
            SuperGridControl1.PrimaryGrid.GetCell(akt + 1, 0).SetActive()
        End If
    End Sub

    Private Sub ToolStripButtonBedrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBedrucken.Click
        Dim maraDat As hmv3Data
        maraDat.GesamtBrutto = TextBoxXGesBrutto.Text
        ' The current prescription index becomes the Code39 barcode text.
        maraDat.Code39 = __VerordnungIDX.ToString
        Dim obj As hmv3
        obj = New hmv3

        ' The printer offsets are set before print is called, using the configured X/Y pairs for
        ' the tax area and the barcode.
        obj.setMargins(JalnevanProperties.HMVPrinterOffsets.HMVPrTaxX, JalnevanProperties.HMVPrinterOffsets.HMVPrTaxY, JalnevanProperties.HMVPrinterOffsets.HMVPrBarX, JalnevanProperties.HMVPrinterOffsets.HMVPrBarY)

        obj.print(maraDat)

    End Sub


End Class
