Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style

''' <summary>
''' Helpers over the SuperGrid control. Rows are counted in PrimaryGrid.Rows (0 = first row);
''' a column is given by its index or by its Name.
''' </summary>
Public Module SuperGrid
    Private Function Cell(grid As SuperGridControl, row As Integer, column As Object) As GridCell
        Dim r = grid.PrimaryGrid.GetRowFromIndex(row)
        If r Is Nothing Then Return Nothing
        If TypeOf column Is String Then Return r.Cells(CStr(column))
        Return r.GetCell(CInt(column))
    End Function

    Public Function getRow(grid As SuperGridControl, row As Integer) As GridRow
        Return grid.PrimaryGrid.GetRowFromIndex(row)
    End Function

    ''' <summary>The cell's value; Nothing where row or column does not exist.</summary>
    Public Function getCellContent(grid As SuperGridControl, row As Integer, column As Object) As Object
        Return Cell(grid, row, column)?.Value
    End Function

    Public Sub setCellContent(grid As SuperGridControl, row As Integer, column As Object, value As Object)
        Dim c = Cell(grid, row, column)
        If c IsNot Nothing Then c.Value = value
    End Sub

    Public Function getCellTag(grid As SuperGridControl, row As Integer, column As Object) As Object
        Return Cell(grid, row, column)?.Tag
    End Function

    Public Sub setCellTag(grid As SuperGridControl, row As Integer, column As Object, value As Object)
        Dim c = Cell(grid, row, column)
        If c IsNot Nothing Then c.Tag = value
    End Sub

    Public Sub setCellColor(grid As SuperGridControl, row As Integer, column As Object, color As Color)
        Dim c = Cell(grid, row, column)
        If c Is Nothing Then Return
        c.CellStyles.Default.Background = New Background(color)
        c.InvalidateRender()
    End Sub

    Public Sub setCellForeColor(grid As SuperGridControl, row As Integer, column As Object, color As Color)
        Dim c = Cell(grid, row, column)
        If c Is Nothing Then Return
        c.CellStyles.Default.TextColor = color
        c.InvalidateRender()
    End Sub

    Public Sub setRowColor(grid As SuperGridControl, row As Integer, color As Color)
        Dim r = getRow(grid, row)
        If r Is Nothing Then Return
        r.CellStyles.Default.Background = New Background(color)
        r.InvalidateRender()
    End Sub

    ''' <summary>Index of the active row; -1 where no row is active.</summary>
    Public Function getActiveRowIdx(grid As SuperGridControl) As Integer
        Dim r = grid.PrimaryGrid.ActiveRow
        Return If(r Is Nothing, -1, r.Index)
    End Function

    ''' <summary>Reads a cell of the active row into content; False (content untouched) where no row is active.</summary>
    Public Function getActiveRowCellContent(grid As SuperGridControl, column As Object, ByRef content As Object) As Boolean
        Dim idx = getActiveRowIdx(grid)
        If idx < 0 Then Return False
        content = getCellContent(grid, idx, column)
        Return True
    End Function

    ''' <summary>Appends a row with the given cell values and returns its index.</summary>
    Public Function addNewRow(grid As SuperGridControl, ParamArray values As Object()) As Integer
        grid.PrimaryGrid.Rows.Add(New GridRow(values))
        Return grid.PrimaryGrid.Rows.Count - 1
    End Function

    Public Sub deleteAllRows(grid As SuperGridControl)
        grid.PrimaryGrid.Rows.Clear()
    End Sub

    ''' <summary>Removes the visible rows and leaves the hidden ones.</summary>
    Public Sub deleteAllVisibleRows(grid As SuperGridControl)
        Dim panel = grid.PrimaryGrid
        For Each r In panel.Rows.OfType(Of GridRow).Where(Function(x) x.Visible).ToList()
            panel.Rows.Remove(r)
        Next
    End Sub

    ''' <summary>Removes the selected rows; bound rows are deleted from their data too.</summary>
    Public Sub deleteSelectedRows(grid As SuperGridControl)
        For Each r In grid.PrimaryGrid.GetSelectedRows().OfType(Of GridRow).ToList()
            r.IsDeleted = True
        Next
        grid.PrimaryGrid.PurgeDeletedRows()
    End Sub

    Public Sub setRowDirty(grid As SuperGridControl, row As Integer)
        Dim r = getRow(grid, row)
        If r IsNot Nothing Then r.RowDirty = True
    End Sub

    Public Sub setRowCrean(grid As SuperGridControl, row As Integer)
        Dim r = getRow(grid, row)
        If r IsNot Nothing Then r.RowDirty = False
    End Sub

    Public Sub setRowsClean(grid As SuperGridControl)
        For Each r In grid.PrimaryGrid.Rows.OfType(Of GridRow)
            r.RowDirty = False
        Next
    End Sub

    ''' <summary>Limits what the user can type into the column's cells.</summary>
    Public Sub setCollumnTextLength(grid As SuperGridControl, column As String, length As Integer)
        Dim c = grid.PrimaryGrid.Columns(column)
        If c IsNot Nothing Then c.MaxInputLength = length
        grid.PrimaryGrid.InvalidateLayout()
    End Sub

    ''' <summary>Row numbers (from 1) in the row headers.</summary>
    Public Sub enableRowCount(grid As SuperGridControl)
        grid.PrimaryGrid.ShowRowGridIndex = True
        grid.PrimaryGrid.RowHeaderIndexOffset = 1
        grid.PrimaryGrid.InvalidateLayout()
    End Sub

    Public Sub enableAlternate(grid As SuperGridControl, alternate As Boolean, color As Color)
        grid.PrimaryGrid.UseAlternateRowStyle = alternate
        grid.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background = New Background(color)
        grid.PrimaryGrid.InvalidateLayout()
    End Sub

    Public Sub enableFiltering(grid As SuperGridControl)
        With grid.PrimaryGrid
            .EnableFiltering = True
            .EnableColumnFiltering = True
            .Filter.Visible = True
        End With
    End Sub

    Public Sub enableSorting(grid As SuperGridControl)
        grid.PrimaryGrid.SortCycle = SortCycle.AscDesc
    End Sub

    ''' <summary>Wraps long cell texts over several lines.</summary>
    Public Sub enableMultiline(grid As SuperGridControl)
        For Each c As GridColumn In grid.PrimaryGrid.Columns
            c.CellStyles.Default.AllowWrap = Tbool.True
        Next
        grid.PrimaryGrid.InvalidateLayout()
    End Sub

    ''' <summary>The usual set-up: row numbers, alternate row colour, filtering and sorting.</summary>
    Public Sub defaultInit(grid As SuperGridControl, alternate As Boolean, color As Color)
        enableRowCount(grid)
        enableAlternate(grid, alternate, color)
        enableFiltering(grid)
        enableSorting(grid)
    End Sub

    ''' <summary>Writes the names of the grouping columns, separated by ";", into setting.</summary>
    Public Sub SaveTableGrouping(grid As SuperGridControl, ByRef setting As String)
        setting = String.Join(";", grid.PrimaryGrid.GroupColumns.Select(Function(c) c.Name))
    End Sub

    ''' <summary>Groups the rows by the columns named in setting (as SaveTableGrouping wrote it).</summary>
    Public Sub LoadTableGrouping(grid As SuperGridControl, setting As String)
        grid.PrimaryGrid.ClearGroup()
        For Each name In If(setting, "").Split(";"c).Where(Function(n) n.Trim <> "")
            Dim c = grid.PrimaryGrid.Columns(name.Trim)
            If c IsNot Nothing Then grid.PrimaryGrid.SetGroup(c)
        Next
    End Sub
End Module
