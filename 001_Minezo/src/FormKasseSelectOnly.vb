' Lets the user pick a row from a filterable grid filled from the Krankenkassen table. A
' double-click copies that row's two IK values into the private result, sets resultValid and
' closes the form, so callers should check resultValid before reading GetResult.
Imports DevComponents.DotNetBar.SuperGrid
Public Class FormKasseSelectOnly

    Public Structure sResult
        Public kasseIK As String
        Public kotraegerIK As String
    End Structure

    ''' <summary>
    ''' Only Boolean values are ever assigned here, and it stays False when the form is closed any
    ''' other way.
    ''' </summary>
    Public resultValid As Object = False

    Private result As sResult

    Public Function GetResult() As sResult
        Return result
    End Function


    Private Sub FormArtztSelectOnly_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' If the fill fails, the user gets a message and grid setup still runs, possibly over
            ' an empty table.
            Me.KrankenkassenTableAdapter.Fill(Me.ERGO32_2014DataSet.Krankenkassen)
        Catch exception As Exception
            Jalnevan.UserMessageDBNoConnection()
        Finally

        End Try

        tools.SuperGrid.enableFiltering(Me.SuperGridControl1)
        tools.SuperGrid.enableRowCount(Me.SuperGridControl1)
        tools.SuperGrid.enableAlternate(Me.SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        ' Reset on each load so a reused form instance never reports an earlier pick.
        resultValid = False

    End Sub


    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButton3.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        help.setHelpScreen(200)
    End Sub

    Private Sub SuperGridControl1_RowDoubleClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridRowDoubleClickEventArgs) Handles SuperGridControl1.RowDoubleClick
        Dim kasseIK As String
        Dim kotraegerIK As String
        ' Cells are read by position (2 and 3), so reordering the grid columns changes which
        ' values are returned.
        kasseIK = CType(CType(sender, SuperGridControl).ActiveRow, GridRow).Cells.Item(2).Value
        kotraegerIK = CType(CType(sender, SuperGridControl).ActiveRow, GridRow).Cells.Item(3).Value
        result.kasseIK = kasseIK
        result.kotraegerIK = kotraegerIK
        resultValid = True
        Me.Close()
    End Sub

    Private Sub ToolStripButtonSearchKodat_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSearchKodat.Click
        starter.startKoDat()
        Try
            ' Refilled after starter.startKoDat so the grid shows the table's current rows.
            Me.KrankenkassenTableAdapter.Fill(Me.ERGO32_2014DataSet.Krankenkassen)
        Catch exception As Exception
            Jalnevan.UserMessageDBNoConnection()
        Finally

        End Try
    End Sub
End Class
