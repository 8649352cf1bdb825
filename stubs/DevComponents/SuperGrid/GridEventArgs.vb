' Stand-in for the DevComponents SuperGrid control: the event data of the grid's events.
Namespace DevComponents.DotNetBar.SuperGrid
    Public Class GridEventArgs
        Inherits EventArgs
        Public Sub New(gridPanel As GridPanel)
            Me.GridPanel = gridPanel
        End Sub
        Public ReadOnly Property GridPanel As GridPanel
    End Class

    Public Class GridCancelEventArgs
        Inherits GridEventArgs
        Public Sub New(gridPanel As GridPanel)
            MyBase.New(gridPanel)
        End Sub
        Public Property Cancel As Boolean
    End Class

    Public Class GridCellEventArgs
        Inherits GridCancelEventArgs
        Public Sub New(gridPanel As GridPanel, gridCell As GridCell)
            MyBase.New(gridPanel)
            Me.GridCell = gridCell
        End Sub
        Public ReadOnly Property GridCell As GridCell
    End Class

    Public Class GridCellValueChangedEventArgs
        Inherits GridCellEventArgs
        Public Sub New(gridPanel As GridPanel, gridCell As GridCell, oldValue As Object, newValue As Object)
            MyBase.New(gridPanel, gridCell)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public ReadOnly Property NewValue As Object
    End Class

    Public Class GridCellClickEventArgs
        Inherits GridCellEventArgs
        Public Sub New(gridPanel As GridPanel, gridCell As GridCell, e As MouseEventArgs)
            MyBase.New(gridPanel, gridCell)
            MouseEventArgs = e
        End Sub
        Public ReadOnly Property MouseEventArgs As MouseEventArgs
    End Class

    Public Class GridCellDoubleClickEventArgs
        Inherits GridCellClickEventArgs
        Public Sub New(gridPanel As GridPanel, gridCell As GridCell, e As MouseEventArgs)
            MyBase.New(gridPanel, gridCell, e)
        End Sub
    End Class

    Public Class GridEditEventArgs
        Inherits GridCellEventArgs
        Public Sub New(gridPanel As GridPanel, gridCell As GridCell, editControl As IGridCellEditControl)
            MyBase.New(gridPanel, gridCell)
            Me.EditControl = editControl
        End Sub
        Public ReadOnly Property EditControl As IGridCellEditControl
    End Class

    Public Class GridRowEventArgs
        Inherits GridCancelEventArgs
        Public Sub New(gridPanel As GridPanel, gridRow As GridContainer)
            MyBase.New(gridPanel)
            Me.GridRow = gridRow
        End Sub
        Public ReadOnly Property GridRow As GridContainer
    End Class

    Public Class GridRowClickEventArgs
        Inherits GridRowEventArgs
        Public Sub New(gridPanel As GridPanel, gridRow As GridContainer, e As MouseEventArgs)
            MyBase.New(gridPanel, gridRow)
            MouseEventArgs = e
        End Sub
        Public ReadOnly Property MouseEventArgs As MouseEventArgs
    End Class

    Public Class GridRowDoubleClickEventArgs
        Inherits GridRowClickEventArgs
        Public Sub New(gridPanel As GridPanel, gridRow As GridContainer, e As MouseEventArgs)
            MyBase.New(gridPanel, gridRow, e)
        End Sub
    End Class

    Public Class GridRowHeaderDoubleClickEventArgs
        Inherits GridRowClickEventArgs
        Public Sub New(gridPanel As GridPanel, gridRow As GridContainer, e As MouseEventArgs)
            MyBase.New(gridPanel, gridRow, e)
        End Sub
    End Class

    Public Class GridRowActivatedEventArgs
        Inherits GridEventArgs
        Public Sub New(gridPanel As GridPanel, oldRow As GridContainer, newRow As GridContainer)
            MyBase.New(gridPanel)
            OldActiveRow = oldRow
            NewActiveRow = newRow
        End Sub
        Public ReadOnly Property OldActiveRow As GridContainer
        Public ReadOnly Property NewActiveRow As GridContainer
    End Class

    Public Class GridRowAddedEventArgs
        Inherits GridEventArgs
        Public Sub New(gridPanel As GridPanel, index As Integer)
            MyBase.New(gridPanel)
            Me.Index = index
        End Sub
        Public ReadOnly Property Index As Integer
    End Class

    Public Class GridDataBindingCompleteEventArgs
        Inherits GridEventArgs
        Public Sub New(gridPanel As GridPanel)
            MyBase.New(gridPanel)
        End Sub
    End Class

    Public Class GridPostRenderRowEventArgs
        Inherits GridRowEventArgs
        Public Sub New(g As Graphics, gridPanel As GridPanel, gridRow As GridContainer, bounds As Rectangle)
            MyBase.New(gridPanel, gridRow)
            Graphics = g
            Me.Bounds = bounds
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Bounds As Rectangle
    End Class

    Public Class GridGetDetailRowHeightEventArgs
        Inherits GridRowEventArgs
        Public Sub New(gridPanel As GridPanel, gridRow As GridContainer, sizeNeeded As Size)
            MyBase.New(gridPanel, gridRow)
            Me.SizeNeeded = sizeNeeded
        End Sub
        Public ReadOnly Property SizeNeeded As Size
        Public Property PreDetailHeight As Integer
        Public Property PostDetailHeight As Integer
    End Class
End Namespace
