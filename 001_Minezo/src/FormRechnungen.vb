' Loads the invoice table into a grid and lets the user open each row's file from a button column.
' Load styles the grid, fills it, and attaches a click handler to the FilePath column's shared
' edit control. Closing the form detaches that handler.
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Primitives

Public Class FormRechnungen

    Private Sub FormRechnungen_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The grid is styled and made sortable before Fill, so the loaded rows take on these
        ' settings.
        tools.SuperGrid.defaultInit(Me.SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableSorting(Me.SuperGridControl1)

        Me.RechnungenTableAdapter.Fill(Me.DataSetRechnung.Rechnungen)

        'Das EditControl fuer den Button holen 
        Dim EditControlButton = CType(Me.SuperGridControl1.PrimaryGrid.Columns("FilePath").EditControl, GridButtonXEditControl)

        'Ein Eventhandler anmelden
        AddHandler EditControlButton.MouseClick, AddressOf editorFilePathgClick_Handler
    End Sub

    ''' <summary>
    ''' Walks from the clicked edit control to its EditorPanel to find the row being edited.
    ''' </summary>
    Private Sub editorFilePathgClick_Handler(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim ess As GridButtonXEditControl = DirectCast(sender, GridButtonXEditControl)
        Dim ep As EditorPanel = DirectCast(ess.Parent, EditorPanel)
        Dim row As GridRow = ep.GridCell.GridRow
        Dim cells As CustomCollection(Of GridCell) = row.Cells

        Try
            ' Starts the fifth cell's value (index 4) with its associated program. A missing value
            ' throws here and lands in the Catch.
            System.Diagnostics.Process.Start(cells.Item(4).Value.ToString())
        Catch ex As Exception
            ' A failure is shown as a warning captioned with the form title rather than rethrown.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub FormRechnungen_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Looks up the same edit control as Load, so RemoveHandler undoes the earlier AddHandler.
        Dim EditControlButton = CType(Me.SuperGridControl1.PrimaryGrid.Columns("FilePath").EditControl, GridButtonXEditControl)
        'eventhandler wieder entfernen
        RemoveHandler EditControlButton.MouseClick, AddressOf editorFilePathgClick_Handler
    End Sub
End Class
