' Supplies a SuperGrid combo-tree editor for the category column. It lists seven codes, with a
' description in a second column, and its edited value is cut back to the code alone.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.AdvTree

''' <summary>
''' Provides the category combo.
''' </summary>
Class MyComboTreeEditControl
    Inherits DevComponents.DotNetBar.SuperGrid.GridComboTreeEditControl
    ''' <summary>
    ''' These are parallel arrays: entry i of _Items belongs to entry i of _Descr, so both must keep
    ''' the same length and order.
    ''' </summary>
    Private _Items As String() = New String() {"K", "A", "B", "TM", "R", "D", "TZ"}
    Private _Descr As String() = New String() {"ohne Kategorie", "Anamnese", "Befund", "Therapie/Maßnahme", "Reaktion des Patienten", "Diagnose", "Therapieziel"}

    ''' <summary>
    ''' Creates new instance of the MyComboTreeEditControl.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' Binding the codes creates one tree node per code. The loop below then adds each
        ' description as that node's second cell, and this relies on the node order matching
        ' _Descr.
        Me.DataSource = _Items
        ' Add additional columns to the combo tree control
        Me.Columns.Add(New DevComponents.AdvTree.ColumnHeader("Description"))

        For index As Integer = 0 To _Descr.Length - 1
            Me.AdvTree.Nodes(index).Cells.Add(New Cell(_Descr(index)))
        Next

        For Each col As DevComponents.AdvTree.ColumnHeader In Me.AdvTree.Columns
            col.Width.AutoSize = True
        Next

        Me.DropDownWidth = 400

        AddHandler SelectedIndexChanged, AddressOf textChangeEvent
    End Sub


    Private Sub textChangeEvent()

    End Sub

    Public Overrides ReadOnly Property EditorFormattedValue() As String
        Get
            ' Keeps the text before the first comma, so "B, Befund" yields "B". Text without a
            ' comma is returned whole.
            Dim ret As String = MyBase.EditorFormattedValue.Split(New Char() {","c})(0)
            Return ret
        End Get
    End Property

    Public Function GetTreeItemText(ByVal n As Integer) As String
        ' The index wraps around by the number of codes. For example, 9 Mod 7 = 2, which gives "B,
        ' Befund".
        n = n Mod _Items.Length
        Return _Items(n) & ", " & _Descr(n)
    End Function
End Class
