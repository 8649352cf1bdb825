' Stand-in for the DevComponents SuperGrid control: the grid's model (panel, columns, rows, cells).
' The model is the truth; SuperGridControl shows it in a DataGridView and reports changes back.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.DotNetBar.SuperGrid.Primitives

Namespace DevComponents.DotNetBar.SuperGrid.Primitives

    Public Class CustomCollection(Of T)
        Inherits Collection(Of T)
    End Class

End Namespace

Namespace DevComponents.DotNetBar.SuperGrid

    Public Class SelectedElementCollection
        Inherits CustomCollection(Of GridElement)
    End Class

    Public MustInherit Class GridElement
        Friend _parent As GridElement
        Private _visible As Boolean = True

        Public ReadOnly Property Parent As GridElement
            Get
                Return _parent
            End Get
        End Property

        Public Property Tag As Object

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property GridPanel As GridPanel
            Get
                Dim e As GridElement = _parent
                If TypeOf Me Is GridPanel AndAlso e Is Nothing Then Return DirectCast(Me, GridPanel)
                While e IsNot Nothing AndAlso Not TypeOf e Is GridPanel
                    e = e._parent
                End While
                Return DirectCast(e, GridPanel)
            End Get
        End Property

        Public ReadOnly Property SuperGrid As SuperGridControl
            Get
                Dim p As GridElement = If(TypeOf Me Is GridPanel, Me, GridPanel)
                While p IsNot Nothing
                    If TypeOf p Is GridPanel AndAlso DirectCast(p, GridPanel)._superGrid IsNot Nothing Then Return DirectCast(p, GridPanel)._superGrid
                    p = p._parent
                End While
                Return Nothing
            End Get
        End Property

        Friend Sub Invalidate()
            SuperGrid?.ViewChanged()
        End Sub

        ''' <summary>Shows changed rows, columns or panel settings.</summary>
        Public Sub InvalidateLayout()
            Invalidate()
        End Sub

        ''' <summary>Repaints the grid (after a style change).</summary>
        Public Sub InvalidateRender()
            SuperGrid?.Invalidate(True)
        End Sub
    End Class

    Public Class GridItemsCollection
        Inherits CustomCollection(Of GridElement)
        Private ReadOnly _owner As GridContainer
        Friend Quiet As Boolean

        Friend Sub New(owner As GridContainer)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridElement)
            MyBase.InsertItem(index, item)
            item._parent = _owner
            If TypeOf item Is GridRow Then DirectCast(item, GridRow).EnsureCells()
            If Not Quiet Then
                _owner.Invalidate()
                Dim sg = _owner.SuperGrid
                If sg IsNot Nothing Then sg.OnRowAdded(New GridRowAddedEventArgs(_owner.GridPanel, index))
            End If
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As GridElement)
            Items(index)._parent = Nothing
            MyBase.SetItem(index, item)
            item._parent = _owner
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item = Items(index)
            _owner.SuperGrid?.Forget(item)
            item._parent = Nothing
            MyBase.RemoveItem(index)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            Dim sg = _owner.SuperGrid
            For Each element In Items
                sg?.Forget(element)
                element._parent = Nothing
            Next
            MyBase.ClearItems()
            _owner.Invalidate()
        End Sub
    End Class

    ''' <summary>An element that holds rows: the panel itself and each row.</summary>
    Public Class GridContainer
        Inherits GridElement
        Private _rows As GridItemsCollection
        Private _deleted As Boolean

        Public ReadOnly Property Rows As GridItemsCollection
            Get
                If _rows Is Nothing Then _rows = New GridItemsCollection(Me)
                Return _rows
            End Get
        End Property

        ''' <summary>Position in the parent's row collection, -1 while not in a grid.</summary>
        Public ReadOnly Property Index As Integer
            Get
                Dim p = TryCast(_parent, GridContainer)
                Return If(p Is Nothing, -1, p.Rows.IndexOf(Me))
            End Get
        End Property

        Public ReadOnly Property RowIndex As Integer
            Get
                Return Index
            End Get
        End Property

        ''' <summary>
        ''' Returns the same position as Index and RowIndex, which is the place in the parent's
        ''' Rows. In SuperGrid, GridIndex numbers rows through the whole grid, nested rows included,
        ''' so the two differ once rows hold child rows.
        ''' </summary>
        Public ReadOnly Property GridIndex As Integer
            Get
                Return Index
            End Get
        End Property

        Public Property Expanded As Boolean = True
        Public Property RowHeight As Integer
        Public Property RowDirty As Boolean
        Public Property Checked As Boolean

        Public Property IsDeleted As Boolean
            Get
                Return _deleted
            End Get
            Set(value As Boolean)
                _deleted = value
                If value Then SuperGrid?.Forget(Me)
                Invalidate()
            End Set
        End Property

        Public Property IsSelected As Boolean
            Get
                Dim sg = SuperGrid
                Return sg IsNot Nothing AndAlso sg.IsRowSelected(Me)
            End Get
            Set(value As Boolean)
                SuperGrid?.SelectRow(Me, value)
            End Set
        End Property

        Public ReadOnly Property IsActive As Boolean
            Get
                Dim sg = SuperGrid
                Return sg IsNot Nothing AndAlso sg.ActiveRow Is Me
            End Get
        End Property

        ''' <summary>Takes the child rows marked deleted out of Rows (and out of a bound list).</summary>
        Public Sub PurgeDeletedRows()
            For i = Rows.Count - 1 To 0 Step -1
                Dim r = TryCast(Rows(i), GridRow)
                If r IsNot Nothing AndAlso r.IsDeleted Then
                    Rows.RemoveAt(i)
                    RemoveDataItem(r)
                End If
            Next
        End Sub

        Friend Overridable Sub RemoveDataItem(r As GridRow)
        End Sub

        Public Function GetCell(rowIndex As Integer, columnIndex As Integer) As GridCell
            If rowIndex < 0 OrElse rowIndex >= Rows.Count Then Return Nothing
            Dim r = TryCast(Rows(rowIndex), GridRow)
            If r Is Nothing OrElse columnIndex < 0 OrElse columnIndex >= r.Cells.Count Then Return Nothing
            Return r.Cells(columnIndex)
        End Function

        ''' <summary>Makes this row the grid's active (and selected) row.</summary>
        Public Function SetActive() As Boolean
            Dim sg = SuperGrid
            If sg Is Nothing Then Return False
            sg.SetActive(Me, Nothing)
            Return True
        End Function

        ''' <summary>Makes this row the grid's active row, selected or not.</summary>
        Public Function SetActive(selected As Boolean) As Boolean
            If Not SetActive() Then Return False
            IsSelected = selected
            Return True
        End Function
    End Class

    Public Class GridCaption
        Public Property Text As String = ""
        Public Property Visible As Boolean = True
        Public Property RowHeight As Integer
        Public Property BackgroundImage As Image
        Public Property BackgroundImageLayout As GridBackgroundImageLayout
    End Class

    Public Class GridFilter
        Public Property Visible As Boolean
        Public Property ShowPanelFilterExpr As Boolean
    End Class

    Public Class GridGroupByRow
        Public Property Visible As Boolean
        Public Property Text As String
        Public Property WatermarkText As String
        Public Property Tag As Object
        Public Property GroupBoxEffects As GroupBoxEffects
    End Class

    Public Class ColumnGroupHeader
        Public Property Name As String
        Public Property HeaderText As String
        Public Property StartDisplayIndex As Integer
        Public Property EndDisplayIndex As Integer
        Public Property HeaderStyles As New CellVisualStyles()
    End Class

    Public Class GridColumnHeader
        Public Property Visible As Boolean = True
        Public ReadOnly Property GroupHeaders As New List(Of ColumnGroupHeader)
    End Class

    ''' <summary>A grid of rows and columns, optionally bound to a data source.</summary>
    Public Class GridPanel
        Inherits GridContainer
        Friend _superGrid As SuperGridControl
        Private ReadOnly _columns As GridColumnCollection
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _filterExpr As String = ""
        Private _list As IList
        Private _bindingList As IBindingList
        Private _cm As CurrencyManager
        Private _writing As Boolean

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        ''' <summary>The same panel (the designer writes PrimaryGrid.GridPanel.Columns).</summary>
        Public Shadows ReadOnly Property GridPanel As GridPanel
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Caption As New GridCaption()
        ''' <summary>
        ''' Header, Title and Footer are all plain GridCaption objects in this stub. SuperGrid gives
        ''' them their own types (GridHeader, GridTitle and GridFooter), with members this class
        ''' lacks.
        ''' </summary>
        Public ReadOnly Property Header As New GridCaption()
        Public ReadOnly Property Title As New GridCaption()
        Public ReadOnly Property Footer As New GridCaption()
        Public ReadOnly Property Filter As New GridFilter()
        Public ReadOnly Property GroupByRow As New GridGroupByRow()
        Public ReadOnly Property ColumnHeader As New GridColumnHeader()
        Public Property DefaultVisualStyles As New DefaultVisualStyles()

        Public Property AllowEdit As Boolean = True
        Public Property AllowSelection As Boolean = True
        Public Property AllowRowDelete As Boolean = True
        Public Property AllowRowInsert As Boolean
        Public Property AutoGenerateColumns As Boolean = True
        Public Property MultiSelect As Boolean = True
        Public Property SelectionGranularity As SelectionGranularity
        Public Property ActiveRowIndicatorStyle As ActiveRowIndicatorStyle
        Public Property ShowRowDirtyMarker As Boolean = True
        Public Property ShowRowHeaders As Boolean = True
        Public Property ShowRowGridIndex As Boolean
        Public Property RowHeaderIndexOffset As Integer
        Public Property ShowTreeButtons As Boolean
        Public Property ShowTreeLines As Boolean
        Public Property UseAlternateRowStyle As Boolean
        Public Property UseAlternateColumnStyle As Boolean
        Public Property GridLines As GridLines
        Public Property EnableFiltering As Boolean
        Public Property EnableColumnFiltering As Boolean
        Public Property EnableRowFiltering As Boolean
        Public Property FilterMatchType As FilterMatchType
        Public Property FrozenColumnCount As Integer
        Public Property NoRowsText As String
        Public Property SortCycle As SortCycle
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode

        ''' <summary>The columns the rows are grouped by, outermost first.</summary>
        Public ReadOnly Property GroupColumns As New List(Of GridColumn)

        ''' <summary>
        ''' In this stub, grouping only reorders the displayed rows by GroupColumns (see
        ''' DisplayRows), while SuperGrid builds collapsible group rows with headers. A column
        ''' already in the list is not added twice, so the grouping order stays that of the first
        ''' SetGroup call for each column.
        ''' </summary>
        Public Sub SetGroup(column As GridColumn)
            If column IsNot Nothing AndAlso Not GroupColumns.Contains(column) Then GroupColumns.Add(column)
            Invalidate()
        End Sub

        Public Sub ClearGroup()
            GroupColumns.Clear()
            Invalidate()
        End Sub

        ''' <summary>Sorts the rows by one column, stable; None keeps the order.</summary>
        Public Sub SetSort(column As GridColumn, direction As SortDirection)
            For Each c In Columns
                c.SortDirection = SortDirection.None
            Next
            column.SortDirection = direction
            If direction = SortDirection.None Then Return
            Dim sorted = Rows.Select(Function(r, i) New With {r, i}).OrderBy(Function(x) x, Comparer(Of Object).Create(
                Function(a, b)
                    Dim c = CompareValues(CellValue(a.r, column), CellValue(b.r, column))
                    If direction = SortDirection.Descending Then c = -c
                    Return If(c <> 0, c, a.i.CompareTo(b.i))
                End Function)).Select(Function(x) x.r).ToList()
            Rows.Quiet = True
            Try
                For i = 0 To sorted.Count - 1
                    Rows.Item(i) = sorted(i)
                Next
            Finally
                Rows.Quiet = False
            End Try
            Invalidate()
        End Sub

        Private Shared Function CellValue(r As GridElement, column As GridColumn) As Object
            Dim row = TryCast(r, GridRow)
            If row Is Nothing OrElse column.ColumnIndex >= row.Cells.Count Then Return Nothing
            Return row.Cells(column.ColumnIndex).Value
        End Function

        Friend Shared Function CompareValues(a As Object, b As Object) As Integer
            If a Is Nothing OrElse TypeOf a Is DBNull Then Return If(b Is Nothing OrElse TypeOf b Is DBNull, 0, -1)
            If b Is Nothing OrElse TypeOf b Is DBNull Then Return 1
            If a.GetType Is b.GetType AndAlso TypeOf a Is IComparable Then Return DirectCast(a, IComparable).CompareTo(b)
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return CDbl(a).CompareTo(CDbl(b))
            Return String.Compare(a.ToString, b.ToString, StringComparison.CurrentCultureIgnoreCase)
        End Function

        ''' <summary>"Column = value" (the column by name or header, brackets and quotes allowed); empty shows all rows.</summary>
        Public Property FilterExpr As String
            Get
                Return _filterExpr
            End Get
            Set(value As String)
                _filterExpr = If(value, "")
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Understands a single "name = value" equality, compared as text ignoring case;
        ''' SuperGrid's FilterExpr takes full expressions with other comparisons and And/Or. Text
        ''' without "=", or naming no column, keeps every row. For example, "[City] = 'Oslo'" keeps
        ''' the rows whose City cell reads oslo in any case.
        ''' </summary>
        Friend Function PassesFilter(row As GridRow) As Boolean
            Dim expr = _filterExpr.Trim
            If expr = "" Then Return True
            Dim eq = expr.IndexOf("="c)
            If eq < 0 Then Return True
            Dim name = expr.Substring(0, eq).Trim.Trim("["c, "]"c)
            Dim wanted = expr.Substring(eq + 1).Trim.Trim("'"c, """"c)
            Dim col = Columns.Cast(Of GridColumn).FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(c.HeaderText, name, StringComparison.OrdinalIgnoreCase))
            If col Is Nothing Then Return True
            Return String.Equals(Convert.ToString(CellValue(row, col)), wanted, StringComparison.CurrentCultureIgnoreCase)
        End Function

        ''' <summary>The rows shown: visible, not deleted, passing the filter, ordered by the group columns.</summary>
        Friend Function DisplayRows() As List(Of GridRow)
            Dim shown = Rows.OfType(Of GridRow).Where(Function(r) r.Visible AndAlso Not r.IsDeleted AndAlso PassesFilter(r)).ToList()
            If GroupColumns.Count = 0 Then Return shown
            Return shown.Select(Function(r, i) New With {r, i}).OrderBy(Function(x) x, Comparer(Of Object).Create(
                Function(a, b)
                    For Each g In GroupColumns
                        Dim c = CompareValues(CellValue(a.r, g), CellValue(b.r, g))
                        If c <> 0 Then Return c
                    Next
                    Return a.i.CompareTo(b.i)
                End Function)).Select(Function(x) x.r).ToList()
        End Function

        Public ReadOnly Property VisibleRowCount As Integer
            Get
                Return DisplayRows().Count
            End Get
        End Property

        Public ReadOnly Property ActiveRow As GridContainer
            Get
                Return SuperGrid?.ActiveRow
            End Get
        End Property

        Public ReadOnly Property ActiveCell As GridCell
            Get
                Return SuperGrid?.ActiveCell
            End Get
        End Property

        Public Function GetRowFromIndex(index As Integer) As GridRow
            If index < 0 OrElse index >= Rows.Count Then Return Nothing
            Return TryCast(Rows(index), GridRow)
        End Function

        Public Function GetSelectedRows() As SelectedElementCollection
            Dim result As New SelectedElementCollection
            Dim sg = SuperGrid
            If sg IsNot Nothing Then
                For Each r In sg.SelectedRows.Where(Function(x) x.GridPanel Is Me)
                    result.Add(r)
                Next
            End If
            Return result
        End Function

        Public Function SetActiveRow(row As GridContainer) As Boolean
            Dim sg = SuperGrid
            If sg Is Nothing Then Return False
            sg.SetActive(row, Nothing)
            Return True
        End Function

        Public Function SetActiveCell(cell As GridCell) As Boolean
            Dim sg = SuperGrid
            If sg Is Nothing OrElse cell Is Nothing Then Return False
            sg.SetActive(cell.GridRow, cell)
            Return True
        End Function

        Public Sub ScrollToBottom()
            SuperGrid?.ScrollToLast()
        End Sub

#Region "Binding"
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Rebind()
            End Set
        End Property

        ''' <summary>Rebuilds the rows from the bound list; one row per list item, cells matched by DataPropertyName (or Name).</summary>
        Friend Sub Rebind()
            If _bindingList IsNot Nothing Then RemoveHandler _bindingList.ListChanged, AddressOf OnListChanged
            If _cm IsNot Nothing Then RemoveHandler _cm.PositionChanged, AddressOf OnPositionChanged
            _list = Nothing : _bindingList = Nothing : _cm = Nothing
            If _dataSource Is Nothing Then Return
            Try
                _list = ListBindingHelper.GetList(_dataSource, _dataMember)
            Catch ex As ArgumentException
                Return
            End Try
            If _list Is Nothing Then Return
            If Columns.Count = 0 AndAlso AutoGenerateColumns Then
                For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(_dataSource, _dataMember, Nothing)
                    Columns.Add(New GridColumn(pd.Name) With {.DataPropertyName = pd.Name, .HeaderText = pd.Name})
                Next
            End If
            _bindingList = TryCast(_list, IBindingList)
            If _bindingList IsNot Nothing Then AddHandler _bindingList.ListChanged, AddressOf OnListChanged
            Dim provider = TryCast(_dataSource, ICurrencyManagerProvider)
            If provider IsNot Nothing AndAlso _dataMember = "" Then
                _cm = provider.CurrencyManager
            ElseIf SuperGrid IsNot Nothing AndAlso SuperGrid.BindingContext IsNot Nothing Then
                _cm = TryCast(SuperGrid.BindingContext(_dataSource, _dataMember), CurrencyManager)
            End If
            If _cm IsNot Nothing Then AddHandler _cm.PositionChanged, AddressOf OnPositionChanged
            LoadRows()
        End Sub

        Private Sub LoadRows()
            Dim sg = SuperGrid
            Dim activeIdx = If(ActiveRow Is Nothing, -1, ActiveRow.Index)
            Rows.Quiet = True
            Try
                Rows.Clear()
                For Each item In _list
                    Dim r As New GridRow() With {.DataItem = item}
                    Rows.Add(r)
                    ReadItem(r)
                Next
            Finally
                Rows.Quiet = False
            End Try
            Dim sorted = Columns.FirstOrDefault(Function(c) c.SortDirection <> SortDirection.None)
            If sorted IsNot Nothing Then SetSort(sorted, sorted.SortDirection)
            Invalidate()
            If sg IsNot Nothing Then
                sg.OnDataBindingComplete(New GridDataBindingCompleteEventArgs(Me))
                Dim r = If(RowOfPosition(), If(activeIdx >= 0 AndAlso activeIdx < Rows.Count, Rows(activeIdx), Nothing))
                If r IsNot Nothing Then sg.SetActive(r, Nothing, False)
            End If
        End Sub

        Private Shared Function PropertyOf(item As Object, column As GridColumn) As PropertyDescriptor
            Dim name = If(String.IsNullOrEmpty(column.DataPropertyName), column.Name, column.DataPropertyName)
            If String.IsNullOrEmpty(name) Then Return Nothing
            Return TypeDescriptor.GetProperties(item).Find(name, True)
        End Function

        Friend Sub ReadItem(r As GridRow)
            For Each c As GridColumn In Columns
                Dim pd = PropertyOf(r.DataItem, c)
                If pd Is Nothing Then Continue For
                ' A database NULL reads as Nothing, as the callers' String conversions expect.
                Dim v = pd.GetValue(r.DataItem)
                r.Cells(c.ColumnIndex).SetValueQuiet(If(TypeOf v Is DBNull, Nothing, v))
            Next
        End Sub

        ''' <summary>Writes an edited cell back into the bound item.</summary>
        Friend Sub WriteItem(cell As GridCell)
            Dim r = cell.GridRow
            If r Is Nothing OrElse r.DataItem Is Nothing OrElse cell.GridColumn Is Nothing Then Return
            Dim pd = PropertyOf(r.DataItem, cell.GridColumn)
            If pd Is Nothing OrElse pd.IsReadOnly Then Return
            _writing = True
            Try
                Dim drv = TryCast(r.DataItem, DataRowView)
                Dim v = cell.Value
                If drv IsNot Nothing Then
                    drv.Row(pd.Name) = If(v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "" AndAlso drv.Row.Table.Columns(pd.Name).DataType IsNot GetType(String)), DBNull.Value, v)
                Else
                    pd.SetValue(r.DataItem, v)
                End If
            Catch ex As Exception
                ' A value the data column cannot take stays in the grid only.
            Finally
                _writing = False
            End Try
        End Sub

        Friend Overrides Sub RemoveDataItem(r As GridRow)
            If r.DataItem Is Nothing OrElse _list Is Nothing Then Return
            _writing = True
            Try
                Dim drv = TryCast(r.DataItem, DataRowView)
                If drv IsNot Nothing Then
                    drv.Row.Delete()
                ElseIf Not _list.IsReadOnly AndAlso Not _list.IsFixedSize Then
                    _list.Remove(r.DataItem)
                End If
            Finally
                _writing = False
            End Try
        End Sub

        Private Sub OnListChanged(sender As Object, e As ListChangedEventArgs)
            If _writing Then Return
            If e.ListChangedType = ListChangedType.ItemChanged AndAlso e.NewIndex >= 0 AndAlso e.NewIndex < _list.Count Then
                Dim item = _list(e.NewIndex)
                Dim r = Rows.OfType(Of GridRow).FirstOrDefault(Function(x) x.DataItem Is item)
                If r IsNot Nothing Then
                    ReadItem(r)
                    Invalidate()
                    Return
                End If
            End If
            LoadRows()
        End Sub

        Private Sub OnPositionChanged(sender As Object, e As EventArgs)
            Dim r = RowOfPosition()
            If r IsNot Nothing Then SuperGrid?.SetActive(r, Nothing, False)
        End Sub

        ''' <summary>The row showing the bound list's current item.</summary>
        Private Function RowOfPosition() As GridRow
            If _cm Is Nothing OrElse _list Is Nothing OrElse _cm.Position < 0 OrElse _cm.Position >= _list.Count Then Return Nothing
            Dim item = _list(_cm.Position)
            Return Rows.OfType(Of GridRow).FirstOrDefault(Function(x) x.DataItem Is item)
        End Function


        ''' <summary>Moves the bound position along with the active row.</summary>
        Friend Sub FollowActiveRow(row As GridContainer)
            Dim r = TryCast(row, GridRow)
            If _cm Is Nothing OrElse r Is Nothing OrElse r.DataItem Is Nothing OrElse _list Is Nothing Then Return
            Dim i = _list.IndexOf(r.DataItem)
            If i >= 0 AndAlso i < _cm.Count AndAlso _cm.Position <> i Then _cm.Position = i
        End Sub
#End Region
    End Class

    Public Class GridColumnCollection
        Inherits CustomCollection(Of GridColumn)
        Private ReadOnly _owner As GridPanel

        Friend Sub New(owner As GridPanel)
            _owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(name As String) As GridColumn
            Get
                Return Items.FirstOrDefault(Function(c) String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Public Overloads Function IndexOf(name As String) As Integer
            Dim c = Item(name)
            Return If(c Is Nothing, -1, Items.IndexOf(c))
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item._parent = _owner
            For Each r In _owner.Rows.OfType(Of GridRow)
                r.EnsureCells()
                If r.DataItem IsNot Nothing Then _owner.ReadItem(r)
            Next
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Items(index)._parent = Nothing
            MyBase.RemoveItem(index)
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Items
                c._parent = Nothing
            Next
            MyBase.ClearItems()
            _owner.Invalidate()
        End Sub
    End Class

    Public Class GridColumn
        Inherits GridElement
        Private _editControl As IGridCellEditControl
        Private _editorType As Type = GetType(GridTextBoxXEditControl)

        Public Sub New()
        End Sub

        Public Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property Name As String = ""
        Public Property HeaderText As String
        Public Property DataPropertyName As String
        Public Property [ReadOnly] As Boolean
        Public Property AllowEdit As Boolean = True
        Public Property DefaultNewRowCellValue As Object
        Public Property AutoSizeMode As ColumnAutoSizeMode
        Public Property Width As Integer = 100
        Public Property FillWeight As Integer = 100
        Public Property DisplayIndex As Integer = -1
        Public Property EnableFiltering As Boolean = True
        Public Property FilterMatchType As FilterMatchType
        Public Property ToolTip As String
        Public Property InfoImage As Image
        Public Property ResizeMode As ColumnResizeMode
        Public Property SortDirection As SortDirection
        Public Property SortCycle As SortCycle
        Public Property MaxInputLength As Integer
        Public Property CellStyles As New CellVisualStyles()
        Public Property HeaderStyles As New CellVisualStyles()

        Public ReadOnly Property PlainHeaderText As String
            Get
                Return If(HeaderText, Name)
            End Get
        End Property

        Public ReadOnly Property ColumnIndex As Integer
            Get
                Dim p = TryCast(_parent, GridPanel)
                Return If(p Is Nothing, -1, p.Columns.IndexOf(Me))
            End Get
        End Property

        Public Property EditorType As Type
            Get
                Return _editorType
            End Get
            Set(value As Type)
                _editorType = value
                _editControl = Nothing
                Invalidate()
            End Set
        End Property

        ''' <summary>The column's edit control, made from EditorType on first use.</summary>
        Public ReadOnly Property EditControl As IGridCellEditControl
            Get
                If _editControl Is Nothing AndAlso _editorType IsNot Nothing Then _editControl = TryCast(Activator.CreateInstance(_editorType), IGridCellEditControl)
                Return _editControl
            End Get
        End Property

        Public ReadOnly Property Bounds As Rectangle
            Get
                Dim sg = SuperGrid
                Return If(sg Is Nothing, Rectangle.Empty, sg.ColumnBounds(Me))
            End Get
        End Property

        ''' <summary>Turns an edited text into the value kind of the column's editor.</summary>
        Friend Function ParseValue(value As Object, old As Object) As Object
            Dim s = TryCast(value, String)
            If s Is Nothing Then Return value
            Try
                If GetType(CheckBox).IsAssignableFrom(_editorType) Then Return CBool(s)
                If _editorType Is GetType(GridIntegerInputEditControl) Then Return If(s.Trim = "", 0, CInt(s))
                If _editorType Is GetType(GridDoubleInputEditControl) OrElse _editorType Is GetType(GridDoubleIntInputEditControl) Then Return If(s.Trim = "", 0.0, CDbl(s))
                If GetType(DateTimePicker).IsAssignableFrom(_editorType) AndAlso s.Trim <> "" Then Return CDate(s)
            Catch ex As InvalidCastException
                Return old
            End Try
            Return s
        End Function
    End Class

    Public Class GridCellCollection
        Inherits CustomCollection(Of GridCell)
        Private ReadOnly _row As GridRow

        Friend Sub New(row As GridRow)
            _row = row
        End Sub

        ''' <summary>The cell under the column of that name; Nothing where the row is not in a panel or no column has the name.</summary>
        Default Public Overloads ReadOnly Property Item(columnName As String) As GridCell
            Get
                Dim p = _row.GridPanel
                If p Is Nothing Then Return Nothing
                Dim i = p.Columns.IndexOf(columnName)
                Return If(i < 0 OrElse i >= Count, Nothing, Items(i))
            End Get
        End Property

        Protected Overrides Sub InsertItem(index As Integer, item As GridCell)
            MyBase.InsertItem(index, item)
            item._parent = _row
        End Sub
    End Class

    Public Class GridRow
        Inherits GridContainer
        Private ReadOnly _cells As GridCellCollection

        Public Sub New()
            _cells = New GridCellCollection(Me)
        End Sub

        Public Sub New(ParamArray values As Object())
            Me.New()
            If values IsNot Nothing Then
                For Each v In values
                    _cells.Add(New GridCell(v))
                Next
            End If
        End Sub

        Public ReadOnly Property Cells As GridCellCollection
            Get
                Return _cells
            End Get
        End Property

        ''' <summary>The list item the row shows when the panel is bound.</summary>
        Public Property DataItem As Object
        Public Property CellStyles As New CellVisualStyles()
        Public Property RowStyles As New CellVisualStyles()
        Public Property InfoText As String
        Public Property EffectivePreDetailRowHeight As Integer
        Public Property EffectivePostDetailRowHeight As Integer

        ''' <summary>Gives the row one cell per column of its panel.</summary>
        Friend Sub EnsureCells()
            Dim p = GridPanel
            If p Is Nothing Then Return
            While _cells.Count < p.Columns.Count
                _cells.Add(New GridCell(p.Columns(_cells.Count).DefaultNewRowCellValue))
            End While
        End Sub

        Public ReadOnly Property FirstVisibleCell As GridCell
            Get
                Return _cells.FirstOrDefault(Function(c) c.GridColumn IsNot Nothing AndAlso c.GridColumn.Visible)
            End Get
        End Property

        Public Function GetNextVisibleCell(cell As GridCell) As GridCell
            Dim i = _cells.IndexOf(cell)
            Return _cells.Skip(i + 1).FirstOrDefault(Function(c) c.GridColumn IsNot Nothing AndAlso c.GridColumn.Visible)
        End Function

        Public Overloads Function GetCell(columnIndex As Integer) As GridCell
            Return If(columnIndex >= 0 AndAlso columnIndex < _cells.Count, _cells(columnIndex), Nothing)
        End Function

        Default Public ReadOnly Property Item(columnIndex As Integer) As GridCell
            Get
                Return GetCell(columnIndex)
            End Get
        End Property

        Default Public ReadOnly Property Item(columnName As String) As GridCell
            Get
                Return _cells(columnName)
            End Get
        End Property
    End Class

    Public Class GridCell
        Inherits GridElement
        Private _value As Object

        Public Sub New()
        End Sub

        Public Sub New(value As Object)
            _value = value
        End Sub

        Public Property [ReadOnly] As Boolean
        Public Property AllowEdit As Boolean = True
        Public Property InfoText As String
        Public Property CellStyles As New CellVisualStyles()

        Public ReadOnly Property GridRow As GridRow
            Get
                Return TryCast(_parent, GridRow)
            End Get
        End Property

        Public ReadOnly Property ColumnIndex As Integer
            Get
                Dim r = GridRow
                Return If(r Is Nothing, -1, r.Cells.IndexOf(Me))
            End Get
        End Property

        Public ReadOnly Property RowIndex As Integer
            Get
                Dim r = GridRow
                Return If(r Is Nothing, -1, r.Index)
            End Get
        End Property

        Public ReadOnly Property GridColumn As GridColumn
            Get
                Dim p = GridPanel
                Dim i = ColumnIndex
                Return If(p Is Nothing OrElse i < 0 OrElse i >= p.Columns.Count, Nothing, p.Columns(i))
            End Get
        End Property

        Public ReadOnly Property EditControl As IGridCellEditControl
            Get
                Return GridColumn?.EditControl
            End Get
        End Property

        Public ReadOnly Property IsSelected As Boolean
            Get
                Return GridRow IsNot Nothing AndAlso GridRow.IsSelected
            End Get
        End Property

        ''' <summary>Setting a new value writes it through to a bound item and raises CellValueChanged.</summary>
        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If Object.Equals(_value, value) Then Return
                Dim old = _value
                _value = value
                Dim p = GridPanel
                If p Is Nothing Then Return
                p.WriteItem(Me)
                Invalidate()
                SuperGrid?.OnCellValueChanged(New GridCellValueChangedEventArgs(p, Me, old, value))
            End Set
        End Property

        ''' <summary>Makes the cell (and its row) active.</summary>
        Public Function SetActive() As Boolean
            Dim sg = SuperGrid
            If sg Is Nothing OrElse GridRow Is Nothing Then Return False
            sg.SetActive(GridRow, Me)
            Return True
        End Function

        ''' <summary>Marks the cell's row as changed.</summary>
        Public Sub SetEditorDirty(editor As IGridCellEditControl)
            If GridRow IsNot Nothing Then GridRow.RowDirty = True
        End Sub

        Friend Sub SetValueQuiet(value As Object)
            _value = value
        End Sub

        Public ReadOnly Property FormattedValue As String
            Get
                Return Convert.ToString(_value)
            End Get
        End Property

        Public ReadOnly Property Bounds As Rectangle
            Get
                Dim sg = SuperGrid
                Return If(sg Is Nothing, Rectangle.Empty, sg.CellBounds(Me))
            End Get
        End Property

        Public ReadOnly Property ContentBounds As Rectangle
            Get
                Return Bounds
            End Get
        End Property
    End Class
End Namespace
