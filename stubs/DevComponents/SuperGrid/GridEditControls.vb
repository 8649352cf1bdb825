' Stand-in for the DevComponents SuperGrid control: the cell edit controls a column names in
' EditorType. Each is the nearest WinForms control; the grid hands it the cell it works on
' (EditorCell, and as Parent an EditorPanel that knows the cell) and raises its MouseClick when
' the user clicks a button cell.
Namespace DevComponents.DotNetBar.SuperGrid
    Public Interface IGridCellEditControl
        Property EditorCell As GridCell
    End Interface

    ''' <summary>The panel an edit control sits in while it works on a cell.</summary>
    Public Class EditorPanel
        Inherits Panel
        Public Property GridCell As GridCell

        ''' <summary>Puts an edit control on a cell: in an EditorPanel inside the grid, with EditorCell set.</summary>
        Friend Shared Sub Host(control As Control, cell As GridCell)
            DirectCast(control, IGridCellEditControl).EditorCell = cell
            Dim panel = TryCast(control.Parent, EditorPanel)
            If panel Is Nothing Then
                panel = New EditorPanel With {.Visible = False}
                panel.Controls.Add(control)
            End If
            panel.GridCell = cell
            Dim grid = cell.SuperGrid
            If grid IsNot Nothing AndAlso panel.Parent IsNot grid Then grid.Controls.Add(panel)
        End Sub
    End Class

    Public Class GridButtonXEditControl
        Inherits Button
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
        Public Property Style As Object

        ''' <summary>Called by the grid when the user clicks a cell of this column.</summary>
        Friend Sub RaiseCellClick(cell As GridCell, e As MouseEventArgs)
            EditorPanel.Host(Me, cell)
            Text = Convert.ToString(cell.Value)
            OnMouseClick(e)
            OnClick(e)
        End Sub
    End Class

    Public Class GridCheckBoxXEditControl
        Inherits DevComponents.DotNetBar.Controls.CheckBoxX
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
        Public Property TextVisible As Boolean

        ''' <summary>Sets the control up for a cell; the grid calls it for every cell of the column it shows.</summary>
        Public Overridable Sub InitializeContext(cell As GridCell, style As Style.CellVisualStyle)
            EditorCell = cell
            Try
                Checked = CBool(cell.Value)
            Catch ex As InvalidCastException
                Checked = False
            End Try
        End Sub

        ''' <summary>Called by the grid when the user has toggled a cell of this column.</summary>
        Friend Sub RaiseCheckedChanged(cell As GridCell)
            EditorPanel.Host(Me, cell)
            Dim wanted As CheckState = If(CBool(cell.Value), CheckState.Checked, CheckState.Unchecked)
            CheckState = If(wanted = CheckState.Checked, CheckState.Unchecked, CheckState.Checked)
            ' The user's toggle is replayed inside a mouse-up, so CheckedChangedEx reports the mouse.
            Dim toggle As MouseEventHandler = Sub(s, e) CheckState = wanted
            AddHandler MouseUp, toggle
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            RemoveHandler MouseUp, toggle
        End Sub
    End Class

    Public Class GridComboBoxExEditControl
        Inherits ComboBox
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell

        ''' <summary>Called by the grid when the user has picked a value for a cell of this column.</summary>
        Friend Sub RaiseSelected(cell As GridCell)
            EditorPanel.Host(Me, cell)
            Dim i = Items.IndexOf(cell.Value)
            If i <> SelectedIndex Then
                SelectedIndex = i
            Else
                OnSelectedIndexChanged(EventArgs.Empty)
                OnSelectedValueChanged(EventArgs.Empty)
            End If
        End Sub
    End Class

    Public Class GridComboTreeEditControl
        Inherits DevComponents.DotNetBar.Controls.ComboTree
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell

        ''' <summary>The text the cell takes from the chosen item.</summary>
        Public Overridable ReadOnly Property EditorFormattedValue As String
            Get
                Return Text
            End Get
        End Property
    End Class

    Public Class GridDateTimeInputEditControl
        Inherits DateTimePicker
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridDateTimePickerEditControl
        Inherits DateTimePicker
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridDoubleInputEditControl
        Inherits DevComponents.Editors.DoubleInput
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridDoubleIntInputEditControl
        Inherits NumericUpDown
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridIntegerInputEditControl
        Inherits DevComponents.Editors.IntegerInput
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridTextBoxXEditControl
        Inherits TextBox
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridLabelXEditControl
        Inherits Label
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class

    Public Class GridProgressBarXEditControl
        Inherits DevComponents.DotNetBar.Controls.ProgressBarX
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell

        ''' <summary>Sets the control up for a cell; the grid calls it for every cell of the column it shows.</summary>
        Public Overridable Sub InitializeContext(cell As GridCell, style As Style.CellVisualStyle)
            EditorCell = cell
            Try
                Value = Math.Max(Minimum, Math.Min(Maximum, CInt(cell.Value)))
            Catch ex As InvalidCastException
                Value = Minimum
            End Try
            Text = Value.ToString
        End Sub
    End Class

    Public Class GridImageEditControl
        Inherits PictureBox
        Implements IGridCellEditControl
        Public Property EditorCell As GridCell Implements IGridCellEditControl.EditorCell
    End Class
End Namespace
