' Lets the user pick one row from the Aerzteverzeichnis table, shown in a filterable SuperGrid,
' and hands an integer from that row back to the caller. Double-clicking a row stores the value
' and sets resultValid before closing. Any other close leaves resultValid False, so callers should
' check it before calling GetResult.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar
Imports tools

Public Class FormArtztSelectOnly

    ''' <summary>
    ''' Keeps 0 unless a row was double-clicked.
    ''' </summary>
    Private result As Integer = 0
    Public resultValid = False

    Public Function GetResult() As Integer

        Return result

    End Function

    Private Sub FormArtztSelectOnly_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.AerzteverzeichnisTableAdapter.Fill(Me.ERGO32_2014DataSet.Aerzteverzeichnis)

        ' Filtermöglichkeit aktivieren
        tools.SuperGrid.enableFiltering(SuperGridControl1)

        ' Datensatzanzahl aktivieren
        tools.SuperGrid.enableRowCount(SuperGridControl1)

        ' Tabelle alternierend?
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        resultValid = False

    End Sub

    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        help.setHelpScreen(200)
    End Sub

    Private Sub SuperGridControl1_RowDoubleClick(sender As Object, e As GridRowDoubleClickEventArgs) Handles SuperGridControl1.RowDoubleClick
        ' Reads cell 11 by position, so reordering the grid's columns changes which value is
        ' returned.
        Dim tmp As String = CStr(CType(CType(sender, SuperGridControl).ActiveRow, GridRow).Cells(11).Value)
        result = tools.tools.saveCastToInteger(tmp)
        resultValid = True
        Me.Close()
    End Sub

End Class
