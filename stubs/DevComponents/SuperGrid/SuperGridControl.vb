' Stand-in for the DevComponents SuperGrid control (SuperGridControl). It keeps its PrimaryGrid
' model (GridPanel: columns, rows, cells, binding, active and selected rows) and shows it in a
' DataGridView inside; user edits, clicks and row changes in that view go back into the model
' and raise the grid's events.
Imports System.ComponentModel
Imports DevComponents.DotNetBar.SuperGrid.Style

Namespace DevComponents.DotNetBar.SuperGrid

    ''' <summary>
    ''' Mirrors a GridPanel model into a DataGridView docked inside the control, with a label above
    ''' it for the caption or header text. UpdateView rebuilds every view column and row from the
    ''' model: columns come in DisplayIndex order, rows come from DisplayRows, and a bold read-only
    ''' row goes before each new group. Each view row and column keeps its model row or column in
    ''' Tag, which is how view events find the GridRow, GridColumn and GridCell they raise grid
    ''' events for. The active and selected rows live in _activeRow and _selected, and ShowSelection
    ''' pushes them to the view. The _syncing flag is set while the view is changed from code, so
    ''' the view's handlers skip those changes and don't write them back. ViewChanged defers a
    ''' rebuild through BeginInvoke once the handle exists, and OnHandleCreated does the first
    ''' rebuild.
    ''' </summary>
    Public Class FilterExprColors
        Public Property SysFunction As Color
        Public Property [Operator] As Color
        Public Property Keyword As Color
        Public Property Constant As Color
    End Class

    Public Class SuperGridControl
        Inherits Control

        Private ReadOnly _panel As GridPanel
        Private WithEvents _view As New DataGridView
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .AutoSize = False, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft, .Visible = False}
        Private _activeRow As GridContainer
        Private _activeCell As GridCell
        Private ReadOnly _selected As New List(Of GridContainer)
        Private _syncing As Boolean
        Private _viewPending As Boolean
        Private _checkClick As GridCellClickEventArgs
        Private _typed As GridCell

        Public Sub New()
            _panel = New GridPanel With {._superGrid = Me}
            _view.Dock = DockStyle.Fill
            _view.AllowUserToAddRows = False
            _view.AllowUserToDeleteRows = False
            _view.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            _view.EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2
            ' Mono's combo cell reads the view's binding context as its edit starts; made then, the first time, it rebinds
            ' the view and so ends that edit. The view gets its own at once.
            _view.BindingContext = New BindingContext
            Controls.Add(_view)
            Controls.Add(_caption)
            Size = New Size(200, 150)
        End Sub

        Public ReadOnly Property PrimaryGrid As GridPanel
            Get
                Return _panel
            End Get
        End Property

        Public Property LicenseKey As String
        Public Property FilterUseExtendedCustomDialog As Boolean
        Public Property ExpandButtonType As ExpandButtonType
        Public ReadOnly Property FilterExprColors As New FilterExprColors()
        Public Property DefaultVisualStyles As New DefaultVisualStyles()

        Public ReadOnly Property ActiveRow As GridContainer
            Get
                Return _activeRow
            End Get
        End Property

        Public ReadOnly Property ActiveCell As GridCell
            Get
                Return _activeCell
            End Get
        End Property

        ''' <summary>True while the user edits a cell.</summary>
        Public ReadOnly Property EditorActive As Boolean
            Get
                Return _view.IsCurrentCellInEditMode
            End Get
        End Property

        Public Function GetSelectedRows() As SelectedElementCollection
            Return _panel.GetSelectedRows()
        End Function

        Public Function GetCell(rowIndex As Integer, columnIndex As Integer) As GridCell
            Return _panel.GetCell(rowIndex, columnIndex)
        End Function

        ''' <summary>The cell (or, on a header, the column) at a point of the grid; Nothing elsewhere.</summary>
        Public Function GetElementAt(x As Integer, y As Integer) As GridElement
            Dim p = _view.PointToClient(PointToScreen(New Point(x, y)))
            Dim hit = _view.HitTest(p.X, p.Y)
            If hit.ColumnIndex < 0 Then Return Nothing
            If hit.RowIndex < 0 Then Return TryCast(_view.Columns(hit.ColumnIndex).Tag, GridColumn)
            Return ModelCell(hit.ColumnIndex, hit.RowIndex)
        End Function

#Region "Events"
        Public Event CellValueChanged As EventHandler(Of GridCellValueChangedEventArgs)
        Public Event CellClick As EventHandler(Of GridCellClickEventArgs)
        Public Event CellDoubleClick As EventHandler(Of GridCellDoubleClickEventArgs)
        Public Event RowClick As EventHandler(Of GridRowClickEventArgs)
        Public Event RowDoubleClick As EventHandler(Of GridRowDoubleClickEventArgs)
        Public Event RowHeaderDoubleClick As EventHandler(Of GridRowHeaderDoubleClickEventArgs)
        Public Event RowActivated As EventHandler(Of GridRowActivatedEventArgs)
        Public Event RowAdded As EventHandler(Of GridRowAddedEventArgs)
        Public Event DataBindingComplete As EventHandler(Of GridDataBindingCompleteEventArgs)
        Public Event BeginEdit As EventHandler(Of GridEditEventArgs)
        Public Event EndEdit As EventHandler(Of GridEditEventArgs)
        Public Event PostRenderRow As EventHandler(Of GridPostRenderRowEventArgs)
        Public Event GetDetailRowHeight As EventHandler(Of GridGetDetailRowHeightEventArgs)

        Friend Sub OnCellValueChanged(e As GridCellValueChangedEventArgs)
            RaiseEvent CellValueChanged(Me, e)
        End Sub

        Friend Sub OnRowAdded(e As GridRowAddedEventArgs)
            RaiseEvent RowAdded(Me, e)
        End Sub

        Friend Sub OnDataBindingComplete(e As GridDataBindingCompleteEventArgs)
            RaiseEvent DataBindingComplete(Me, e)
        End Sub
#End Region

#Region "Active and selected rows"
        Friend ReadOnly Property SelectedRows As List(Of GridContainer)
            Get
                Return _selected
            End Get
        End Property

        Friend Function IsRowSelected(row As GridContainer) As Boolean
            Return _selected.Contains(row)
        End Function

        Friend Sub SelectRow(row As GridContainer, selected As Boolean)
            If TypeOf row Is GridPanel Then
                If Not selected Then _selected.Clear()
            ElseIf selected AndAlso Not _selected.Contains(row) Then
                If Not _panel.MultiSelect Then _selected.Clear()
                _selected.Add(row)
            ElseIf Not selected Then
                _selected.Remove(row)
            End If
            ShowSelection()
        End Sub

        ''' <summary>Makes row (and cell) active and selected, follows with a bound position, raises RowActivated.</summary>
        Friend Sub SetActive(row As GridContainer, cell As GridCell, Optional follow As Boolean = True)
            _activeCell = cell
            If row Is _activeRow Then Return
            Dim old = _activeRow
            _activeRow = row
            _selected.Clear()
            If row IsNot Nothing Then _selected.Add(row)
            If follow AndAlso row IsNot Nothing Then row.GridPanel?.FollowActiveRow(row)
            ShowSelection()
            RaiseEvent RowActivated(Me, New GridRowActivatedEventArgs(If(row?.GridPanel, _panel), old, row))
        End Sub

        ''' <summary>Drops a row leaving the grid from the active and selected rows.</summary>
        Friend Sub Forget(item As GridElement)
            _selected.Remove(TryCast(item, GridContainer))
            If _activeRow Is item Then
                _activeRow = Nothing
                _activeCell = Nothing
            End If
        End Sub
#End Region

#Region "View"
        Friend Sub ViewChanged()
            If _viewPending OrElse Not IsHandleCreated Then Return
            _viewPending = True
            BeginInvoke(New MethodInvoker(AddressOf UpdateView))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _panel.DataSource IsNot Nothing AndAlso _panel.Rows.Count = 0 Then _panel.Rebind()
            UpdateView()
        End Sub

        Private Shared Function ViewAlignment(a As Alignment) As DataGridViewContentAlignment
            Select Case a
                Case Alignment.TopLeft : Return DataGridViewContentAlignment.TopLeft
                Case Alignment.TopCenter : Return DataGridViewContentAlignment.TopCenter
                Case Alignment.TopRight : Return DataGridViewContentAlignment.TopRight
                Case Alignment.MiddleCenter, Alignment.Center : Return DataGridViewContentAlignment.MiddleCenter
                Case Alignment.MiddleRight, Alignment.Far : Return DataGridViewContentAlignment.MiddleRight
                Case Alignment.BottomLeft : Return DataGridViewContentAlignment.BottomLeft
                Case Alignment.BottomCenter : Return DataGridViewContentAlignment.BottomCenter
                Case Alignment.BottomRight : Return DataGridViewContentAlignment.BottomRight
                Case Else : Return DataGridViewContentAlignment.MiddleLeft
            End Select
        End Function

        ''' <summary>
        ''' Only alignment, wrap, background colour, text colour and font reach the view here; a
        ''' gradient's second colour, the fill type, borders, padding, margins, text and image
        ''' alignment and images have no effect in this stub, unlike the SuperGrid control, which
        ''' draws them.
        ''' </summary>
        Private Shared Sub ApplyStyle(target As DataGridViewCellStyle, s As CellVisualStyle)
            If s Is Nothing Then Return
            If s.Alignment <> Alignment.NotSet Then target.Alignment = ViewAlignment(s.Alignment)
            If s.AllowWrap = Tbool.True Then target.WrapMode = DataGridViewTriState.True
            If s.Background IsNot Nothing AndAlso Not s.Background.Color.IsEmpty Then target.BackColor = s.Background.Color
            If Not s.TextColor.IsEmpty Then target.ForeColor = s.TextColor
            If s.Font IsNot Nothing Then target.Font = s.Font
        End Sub

        Private Function ViewColumn(c As GridColumn) As DataGridViewColumn
            Dim col As DataGridViewColumn
            ' Every editor type becomes a check box, combo box, button or text box column of the
            ' view, so other edit controls, such as progress bars, show only their value or text
            ' in this stub, unlike the SuperGrid control, which draws the edit control itself in
            ' each cell.
            If GetType(CheckBox).IsAssignableFrom(c.EditorType) Then
                col = New DataGridViewCheckBoxColumn
            ElseIf GetType(ComboBox).IsAssignableFrom(c.EditorType) AndAlso c.EditorType IsNot GetType(GridComboTreeEditControl) AndAlso Not c.EditorType.IsSubclassOf(GetType(GridComboTreeEditControl)) Then
                ' The choices are the edit control's items plus any value a cell already holds.
                Dim combo As New DataGridViewComboBoxColumn With {.DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing}
                Dim values = DirectCast(c.EditControl, ComboBox).Items.Cast(Of Object).Select(Function(x) Convert.ToString(x)).ToList()
                values.AddRange(_panel.Rows.OfType(Of GridRow).Where(Function(r) c.ColumnIndex < r.Cells.Count).Select(Function(r) Convert.ToString(r.Cells(c.ColumnIndex).Value)))
                combo.Items.AddRange(values.Distinct().Cast(Of Object).ToArray())
                col = combo
            ElseIf GetType(Button).IsAssignableFrom(c.EditorType) Then
                col = New DataGridViewButtonColumn With {.UseColumnTextForButtonValue = False}
            Else
                col = New DataGridViewTextBoxColumn
            End If
            col.Name = c.Name
            col.HeaderText = c.PlainHeaderText
            col.Tag = c
            col.ReadOnly = c.ReadOnly OrElse Not c.AllowEdit OrElse Not _panel.AllowEdit
            col.SortMode = DataGridViewColumnSortMode.Programmatic
            If c.Width > 0 Then col.Width = c.Width
            If c.MaxInputLength > 0 AndAlso TypeOf col Is DataGridViewTextBoxColumn Then DirectCast(col, DataGridViewTextBoxColumn).MaxInputLength = c.MaxInputLength
            Select Case c.AutoSizeMode
                Case ColumnAutoSizeMode.Fill
                    col.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                    col.FillWeight = Math.Max(1, c.FillWeight)
                Case ColumnAutoSizeMode.AllCells : col.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
                Case ColumnAutoSizeMode.ColumnHeader : col.AutoSizeMode = DataGridViewAutoSizeColumnMode.ColumnHeader
            End Select
            ApplyStyle(col.DefaultCellStyle, c.CellStyles.Default)
            ApplyStyle(col.HeaderCell.Style, c.HeaderStyles.Default)
            If c.SortDirection = SortDirection.Ascending Then col.HeaderCell.SortGlyphDirection = SortOrder.Ascending
            If c.SortDirection = SortDirection.Descending Then col.HeaderCell.SortGlyphDirection = SortOrder.Descending
            Return col
        End Function

        ''' <summary>What the view shows for a cell; check box and progress columns first set their editor up for it.</summary>
        Private Shared Function ViewValue(c As GridColumn, cell As GridCell) As Object
            If cell Is Nothing Then Return Nothing
            Dim v = cell.Value
            Dim check = TryCast(c.EditControl, GridCheckBoxXEditControl)
            If check IsNot Nothing Then check.InitializeContext(cell, cell.CellStyles.Default)
            Dim progress = TryCast(c.EditControl, GridProgressBarXEditControl)
            If progress IsNot Nothing Then
                progress.InitializeContext(cell, cell.CellStyles.Default)
                If progress.TextVisible Then Return progress.Text
            End If
            If TypeOf c.EditControl Is GridComboBoxExEditControl Then Return Convert.ToString(v)
            If GetType(CheckBox).IsAssignableFrom(c.EditorType) Then
                Try
                    Return CBool(v)
                Catch ex As Exception
                    Return False
                End Try
            End If
            Return v
        End Function

        ''' <summary>Rebuilds the view from the model.</summary>
        Friend Sub UpdateView()
            _viewPending = False
            _syncing = True
            Try
                Dim text = If(_panel.Caption.Visible AndAlso Not String.IsNullOrEmpty(_panel.Caption.Text), _panel.Caption.Text, _panel.Header.Text)
                _caption.Text = text
                _caption.Visible = Not String.IsNullOrEmpty(text)
                _view.Rows.Clear()
                _view.Columns.Clear()
                _view.RowHeadersVisible = _panel.ShowRowHeaders
                _view.MultiSelect = _panel.MultiSelect
                _view.AlternatingRowsDefaultCellStyle = New DataGridViewCellStyle
                If _panel.UseAlternateRowStyle Then ApplyStyle(_view.AlternatingRowsDefaultCellStyle, _panel.DefaultVisualStyles.AlternateRowCellStyles.Default)
                Dim cols = _panel.Columns.Where(Function(c) c.Visible).Select(Function(c, i) New With {c, i}).
                    OrderBy(Function(x) If(x.c.DisplayIndex < 0, x.i, x.c.DisplayIndex)).ThenBy(Function(x) x.i).Select(Function(x) x.c).ToList()
                For Each c In cols
                    _view.Columns.Add(ViewColumn(c))
                Next
                _view.AutoSizeRowsMode = If(cols.Any(Function(c) c.CellStyles.Default.AllowWrap = Tbool.True), DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
                If cols.Count = 0 Then Return
                Dim lastGroup As String = Nothing
                For Each r In _panel.DisplayRows()
                    If _panel.GroupColumns.Count > 0 Then
                        Dim g = String.Join(" / ", _panel.GroupColumns.Select(Function(gc) gc.PlainHeaderText & ": " & Convert.ToString(If(gc.ColumnIndex < r.Cells.Count, r.Cells(gc.ColumnIndex).Value, Nothing))))
                        If g <> lastGroup Then
                            lastGroup = g
                            Dim gi = _view.Rows.Add()
                            Dim gr = _view.Rows(gi)
                            gr.ReadOnly = True
                            gr.Cells(0).Value = g
                            gr.DefaultCellStyle.Font = New Font(_view.Font, FontStyle.Bold)
                        End If
                    End If
                    Dim vi = _view.Rows.Add(cols.Select(Function(c) ViewValue(c, If(c.ColumnIndex < r.Cells.Count, r.Cells(c.ColumnIndex), Nothing))).ToArray())
                    Dim vr = _view.Rows(vi)
                    vr.Tag = r
                    If _panel.ShowRowGridIndex Then vr.HeaderCell.Value = (r.Index + _panel.RowHeaderIndexOffset).ToString
                    Dim e As New GridGetDetailRowHeightEventArgs(_panel, r, New Size(_view.Width, vr.Height))
                    RaiseEvent GetDetailRowHeight(Me, e)
                    r.EffectivePreDetailRowHeight = e.PreDetailHeight
                    r.EffectivePostDetailRowHeight = e.PostDetailHeight
                    If _view.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None Then
                        If e.PreDetailHeight + e.PostDetailHeight > 0 Then vr.Height += e.PreDetailHeight + e.PostDetailHeight
                        If r.RowHeight > 0 Then vr.Height = r.RowHeight
                    End If
                Next
            Finally
                _syncing = False
            End Try
            ShowSelection()
        End Sub

        Private Function ViewRowOf(row As GridContainer) As DataGridViewRow
            If row Is Nothing Then Return Nothing
            For Each vr As DataGridViewRow In _view.Rows
                If vr.Tag Is row Then Return vr
            Next
            Return Nothing
        End Function

        Private Sub ShowSelection()
            If _viewPending OrElse _syncing OrElse _view.Columns.Count = 0 Then Return
            _syncing = True
            Try
                _view.ClearSelection()
                For Each r In _selected
                    Dim vr = ViewRowOf(r)
                    If vr IsNot Nothing Then vr.Selected = True
                Next
                Dim ar = ViewRowOf(_activeRow)
                If ar IsNot Nothing Then
                    ' The active cell is the current one (a rebuilt view keeps the cell the user went to); without one, a current
                    ' cell in the row stays (a check box clicked in another row is committed there), else the row's first is.
                    Dim vc = If(_activeCell?.GridRow IsNot _activeRow, Nothing, _view.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is _activeCell.GridColumn))
                    Dim target = If(vc IsNot Nothing, ar.Cells(vc.Index), If(_view.CurrentCell?.OwningRow Is ar, _view.CurrentCell, ar.Cells.Cast(Of DataGridViewCell).FirstOrDefault(Function(c) c.Visible)))
                    If target IsNot Nothing AndAlso _view.CurrentCell IsNot target Then _view.CurrentCell = target
                    ar.Selected = True
                End If
            Catch ex As InvalidOperationException
            Catch ex As ArgumentOutOfRangeException When _view.DisplayedRowCount(False) = 0
                ' In a view that shows no whole row Mono's DataGridView makes the cell current, then fails to scroll to it (from row -1).
            Finally
                _syncing = False
            End Try
        End Sub

        Friend Sub ScrollToLast()
            If _view.Rows.Count > 0 Then _view.FirstDisplayedScrollingRowIndex = _view.Rows.Count - 1
        End Sub

        Friend Function ColumnBounds(c As GridColumn) As Rectangle
            Dim vc = _view.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is c)
            Return If(vc Is Nothing, Rectangle.Empty, _view.GetColumnDisplayRectangle(vc.Index, False))
        End Function

        Friend Function CellBounds(cell As GridCell) As Rectangle
            Dim vr = ViewRowOf(cell.GridRow)
            Dim vc = _view.Columns.Cast(Of DataGridViewColumn).FirstOrDefault(Function(x) x.Tag Is cell.GridColumn)
            Return If(vr Is Nothing OrElse vc Is Nothing, Rectangle.Empty, _view.GetCellDisplayRectangle(vc.Index, vr.Index, False))
        End Function

        Private Function ModelCell(columnIndex As Integer, rowIndex As Integer) As GridCell
            If rowIndex < 0 OrElse columnIndex < 0 Then Return Nothing
            Dim r = TryCast(_view.Rows(rowIndex).Tag, GridRow)
            Dim c = TryCast(_view.Columns(columnIndex).Tag, GridColumn)
            If r Is Nothing OrElse c Is Nothing OrElse c.ColumnIndex >= r.Cells.Count Then Return Nothing
            Return r.Cells(c.ColumnIndex)
        End Function
#End Region

#Region "View events"
        Private Sub View_CurrentCellChanged(sender As Object, e As EventArgs) Handles _view.CurrentCellChanged
            If _syncing OrElse _view.CurrentCell Is Nothing Then Return
            Dim r = TryCast(_view.Rows(_view.CurrentCell.RowIndex).Tag, GridRow)
            If r IsNot Nothing Then SetActive(r, ModelCell(_view.CurrentCell.ColumnIndex, _view.CurrentCell.RowIndex))
        End Sub

        Private Sub View_SelectionChanged(sender As Object, e As EventArgs) Handles _view.SelectionChanged
            If _syncing Then Return
            _selected.Clear()
            For Each vr As DataGridViewRow In _view.SelectedRows
                If TypeOf vr.Tag Is GridRow Then _selected.Insert(0, DirectCast(vr.Tag, GridRow))
            Next
        End Sub

        Private Sub View_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles _view.CellBeginEdit
            Dim cell = ModelCell(e.ColumnIndex, e.RowIndex)
            If cell Is Nothing OrElse cell.ReadOnly OrElse Not cell.AllowEdit Then
                e.Cancel = True
                Return
            End If
            Dim args As New GridEditEventArgs(_panel, cell, cell.EditControl)
            RaiseEvent BeginEdit(Me, args)
            e.Cancel = args.Cancel
        End Sub

        Private Sub View_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles _view.CellValueChanged
            If _syncing Then Return
            Dim cell = ModelCell(e.ColumnIndex, e.RowIndex)
            If cell Is Nothing Then Return
            TakeValue(cell, _view.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            RaiseEvent EndEdit(Me, New GridEditEventArgs(_panel, cell, cell.EditControl))
            Dim check = TryCast(cell.EditControl, GridCheckBoxXEditControl)
            If check IsNot Nothing Then check.RaiseCheckedChanged(cell)
            Dim combo = TryCast(cell.EditControl, GridComboBoxExEditControl)
            If combo IsNot Nothing Then combo.RaiseSelected(cell)
        End Sub

        ''' <summary>A value of the view goes into the model cell, parsed for its column; a change marks the row.</summary>
        Private Shared Sub TakeValue(cell As GridCell, value As Object)
            Dim v = cell.GridColumn.ParseValue(value, cell.Value)
            If Not Object.Equals(v, cell.Value) Then cell.GridRow.RowDirty = True
            cell.Value = v
        End Sub

        Private Sub View_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles _view.CurrentCellDirtyStateChanged
            If (TypeOf _view.CurrentCell Is DataGridViewCheckBoxCell OrElse TypeOf _view.CurrentCell Is DataGridViewComboBoxCell) AndAlso _view.IsCurrentCellDirty Then _view.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        ' The suite's combo edit control takes typed text unless it is a drop-down list: the view's combo gets its style.
        Private Sub View_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles _view.EditingControlShowing
            Dim edit = TryCast(TryCast(_view.CurrentCell.OwningColumn.Tag, GridColumn)?.EditControl, GridComboBoxExEditControl)
            If edit IsNot Nothing Then DirectCast(e.Control, ComboBox).DropDownStyle = edit.DropDownStyle
            If TypeOf e.Control Is TextBox Then AddHandler e.Control.TextChanged, AddressOf View_EditorTextChanged
        End Sub

        ' The suite's text editor hands its value to the cell and its bound row as it is typed (Mono's view hands it on only
        ' as the edit ends, and Mono's Validate, with which a save commits the focused editor, does nothing); the view shows
        ' it already and is not rebuilt under the editor.
        Private Sub View_EditorTextChanged(sender As Object, e As EventArgs)
            Dim cell = ModelCell(_view.CurrentCell.ColumnIndex, _view.CurrentCell.RowIndex)
            If cell Is Nothing Then Return
            _typed = cell
            Dim pending = _viewPending
            _viewPending = True
            TakeValue(cell, DirectCast(sender, Control).Text)
            _viewPending = pending
        End Sub

        ' As the editor closes, the cell typed into takes the value the view keeps: the one committed, or after Escape the one before.
        Private Sub View_ControlRemoved(sender As Object, e As ControlEventArgs) Handles _view.ControlRemoved
            Dim current = If(_view.CurrentCell Is Nothing, Nothing, ModelCell(_view.CurrentCell.ColumnIndex, _view.CurrentCell.RowIndex))
            If Not _syncing AndAlso current IsNot Nothing AndAlso current Is _typed Then TakeValue(current, _view.CurrentCell.Value)
            _typed = Nothing
        End Sub

        ' Mono's check box cell toggles only its edited value on a content click and reports no dirty state: commit it at once.
        Private Sub View_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles _view.CellContentClick
            If TypeOf _view.CurrentCell Is DataGridViewCheckBoxCell AndAlso _view.IsCurrentCellInEditMode Then _view.EndEdit()
            Dim click = _checkClick
            _checkClick = Nothing
            If click IsNot Nothing Then RaiseEvent CellClick(Me, click)
        End Sub

        ' Row and cell styles are read when a cell is drawn, so style changes show on the next paint.
        Private Sub View_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles _view.CellFormatting
            If e.RowIndex < 0 Then Return
            Dim r = TryCast(_view.Rows(e.RowIndex).Tag, GridRow)
            If r Is Nothing Then Return
            ApplyStyle(e.CellStyle, r.CellStyles.Default)
            ApplyStyle(e.CellStyle, r.RowStyles.Default)
            Dim cell = ModelCell(e.ColumnIndex, e.RowIndex)
            If cell IsNot Nothing Then ApplyStyle(e.CellStyle, cell.CellStyles.Default)
        End Sub

        Private Sub View_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles _view.DataError
            e.Cancel = True
        End Sub

        Private Sub View_MouseClick(sender As Object, e As MouseEventArgs) Handles _view.MouseClick
            Dim hit = _view.HitTest(e.X, e.Y)
            Dim r = If(hit.Type = DataGridViewHitTestType.RowHeader AndAlso hit.RowIndex >= 0, TryCast(_view.Rows(hit.RowIndex).Tag, GridRow), Nothing)
            If r IsNot Nothing Then RaiseEvent RowClick(Me, New GridRowClickEventArgs(_panel, r, e))
        End Sub

        Private Sub View_CellMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles _view.CellMouseClick
            Dim me2 As New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, 0)
            If e.RowIndex < 0 Then
                Dim c = If(e.ColumnIndex >= 0, TryCast(_view.Columns(e.ColumnIndex).Tag, GridColumn), Nothing)
                If c IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso _panel.GroupColumns.Count = 0 Then
                    _panel.SetSort(c, If(c.SortDirection = SortDirection.Ascending, SortDirection.Descending, SortDirection.Ascending))
                End If
                Return
            End If
            Dim r = TryCast(_view.Rows(e.RowIndex).Tag, GridRow)
            If r Is Nothing Then Return
            ' A click on the row header is a row click (View_MouseClick; Mono raises no cell click there).
            If e.ColumnIndex < 0 Then Return
            Dim cell = ModelCell(e.ColumnIndex, e.RowIndex)
            If cell Is Nothing Then Return
            ' Mono toggles a check box after this (View_CellContentClick); its click is raised there, with the new value.
            Dim vc = _view.Rows(e.RowIndex).Cells(e.ColumnIndex)
            If TypeOf vc Is DataGridViewCheckBoxCell AndAlso vc.GetContentBounds(e.RowIndex).Contains(e.Location) Then
                _checkClick = New GridCellClickEventArgs(_panel, cell, me2)
                Return
            End If
            RaiseEvent CellClick(Me, New GridCellClickEventArgs(_panel, cell, me2))
            Dim button = TryCast(cell.EditControl, GridButtonXEditControl)
            If button IsNot Nothing AndAlso e.Button = MouseButtons.Left Then button.RaiseCellClick(cell, me2)
        End Sub

        Private Sub View_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles _view.CellMouseDoubleClick
            If e.RowIndex < 0 Then Return
            Dim r = TryCast(_view.Rows(e.RowIndex).Tag, GridRow)
            If r Is Nothing Then Return
            Dim me2 As New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, 0)
            Dim cell = ModelCell(e.ColumnIndex, e.RowIndex)
            If cell IsNot Nothing Then RaiseEvent CellDoubleClick(Me, New GridCellDoubleClickEventArgs(_panel, cell, me2))
            RaiseEvent RowDoubleClick(Me, New GridRowDoubleClickEventArgs(_panel, r, me2))
        End Sub

        Private Sub View_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles _view.RowHeaderMouseDoubleClick
            Dim r = TryCast(_view.Rows(e.RowIndex).Tag, GridRow)
            If r IsNot Nothing Then RaiseEvent RowHeaderDoubleClick(Me, New GridRowHeaderDoubleClickEventArgs(_panel, r, New MouseEventArgs(e.Button, e.Clicks, e.X, e.Y, 0)))
        End Sub

        Private Sub View_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles _view.RowPostPaint
            Dim r = TryCast(_view.Rows(e.RowIndex).Tag, GridRow)
            If r IsNot Nothing Then RaiseEvent PostRenderRow(Me, New GridPostRenderRowEventArgs(e.Graphics, _panel, r, e.RowBounds))
        End Sub

        ' The grid's own mouse, key and drag events come from the view inside.
        Private Function ToGrid(e As MouseEventArgs) As MouseEventArgs
            Dim p = PointToClient(_view.PointToScreen(e.Location))
            Return New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta)
        End Function

        Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles _view.MouseDown
            OnMouseDown(ToGrid(e))
        End Sub

        Private Sub View_MouseUp(sender As Object, e As MouseEventArgs) Handles _view.MouseUp
            OnMouseUp(ToGrid(e))
        End Sub

        Private Sub View_MouseMove(sender As Object, e As MouseEventArgs) Handles _view.MouseMove
            OnMouseMove(ToGrid(e))
        End Sub

        Private Sub View_Click(sender As Object, e As EventArgs) Handles _view.Click
            OnClick(e)
        End Sub

        Private Sub View_DoubleClick(sender As Object, e As EventArgs) Handles _view.DoubleClick
            OnDoubleClick(e)
        End Sub

        Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles _view.KeyDown
            OnKeyDown(e)
        End Sub

        ''' <summary>A drag without data throws, as .NET's does (Mono started its X11 drag with no data, which failed
        ''' in its drag code); one asked for with no mouse button down ends at once, as .NET's does (Mono's took the next
        ''' click).</summary>
        Public Shadows Function DoDragDrop(data As Object, allowedEffects As DragDropEffects) As DragDropEffects
            If data Is Nothing Then Throw New ArgumentNullException(NameOf(data))
            If MouseButtons = MouseButtons.None Then Return DragDropEffects.None
            Return MyBase.DoDragDrop(data, allowedEffects)
        End Function

        Private Sub View_DragEnter(sender As Object, e As DragEventArgs) Handles _view.DragEnter
            OnDragEnter(e)
        End Sub

        Private Sub View_DragOver(sender As Object, e As DragEventArgs) Handles _view.DragOver
            OnDragOver(e)
        End Sub

        Private Sub View_DragDrop(sender As Object, e As DragEventArgs) Handles _view.DragDrop
            OnDragDrop(e)
        End Sub

        Protected Overrides Sub OnEnabledChanged(e As EventArgs)
            MyBase.OnEnabledChanged(e)
            _view.Enabled = Enabled
        End Sub

        Public Overrides Property AllowDrop As Boolean
            Get
                Return MyBase.AllowDrop
            End Get
            Set(value As Boolean)
                MyBase.AllowDrop = value
                _view.AllowDrop = value
            End Set
        End Property

        Protected Overrides Sub OnContextMenuStripChanged(e As EventArgs)
            MyBase.OnContextMenuStripChanged(e)
            _view.ContextMenuStrip = ContextMenuStrip
        End Sub

        Protected Overrides Sub OnBackColorChanged(e As EventArgs)
            MyBase.OnBackColorChanged(e)
            _view.BackgroundColor = BackColor
        End Sub
#End Region
    End Class
End Namespace
