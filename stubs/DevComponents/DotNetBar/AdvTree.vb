' Stand-in for the DevComponents DotNetBar control suite: AdvTree (nodes with cells), shown by a WinForms TreeView.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevComponents.DotNetBar

Namespace DevComponents.AdvTree

    ''' <summary>One cell of a node; cell 0 is the node's text.</summary>
    Public Class Cell
        Private _text As String = ""
        Friend Owner As Node
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Images As Object
        Public Property StyleNormal As ElementStyle
        Public Property Editable As Boolean
        Public Property EditorType As eCellEditorType
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            _text = text
        End Sub
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Owner?.Changed()
            End Set
        End Property
    End Class

    Public Enum eCellEditorType : [Default] : Custom : NumericInteger : NumericDouble : NumericDecimal : [Date] : DateTime : Time : End Enum

    Public Class CellCollection
        Inherits Collection(Of Cell)
        Private ReadOnly _owner As Node
        Friend Sub New(owner As Node)
            _owner = owner
        End Sub
        Public Sub AddRange(cells As Cell())
            For Each c In cells
                Add(c)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Cell)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
            _owner.Changed()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            _owner.Changed()
        End Sub
    End Class

    ''' <summary>The nodes of a tree or of a parent node.</summary>
    Public Class NodeCollection
        Inherits Collection(Of Node)
        Private ReadOnly _parent As Node
        Private ReadOnly _tree As AdvTree
        Friend Sub New(parent As Node, tree As AdvTree)
            _parent = parent
            _tree = tree
        End Sub
        Public Sub AddRange(nodes As Node())
            For Each n In nodes
                Add(n)
            Next
        End Sub
        Private Function Tree() As AdvTree
            Return If(_tree, _parent?.TreeControl)
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As Node)
            item.Parent = _parent
            item.OwnerTree = _tree
            MyBase.InsertItem(index, item)
            Tree()?.Rebuild()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            Me(index).OwnerTree = Nothing
            MyBase.RemoveItem(index)
            Tree()?.Rebuild()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Tree()?.Rebuild()
        End Sub
    End Class

    ''' <summary>A tree node: cells (cell 0 is its text), child nodes, expanded state.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class Node
        Inherits Component
        Private _expanded As Boolean
        Public ReadOnly Property Cells As CellCollection
        Public ReadOnly Property Nodes As NodeCollection
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property DataKey As Object
        ''' <summary>
        ''' Image is never passed to the TreeView, so nodes show no picture here, unlike the real
        ''' AdvTree, which draws the node image.
        ''' </summary>
        Public Property Image As Image
        Public Property FullRowBackground As Boolean
        Public Property Style As ElementStyle
        Public Property Parent As Node
        Friend Property OwnerTree As AdvTree

        Public Sub New()
            Cells = New CellCollection(Me)
            Nodes = New NodeCollection(Me, Nothing)
            Cells.Add(New Cell())
        End Sub

        Public Sub New(text As String)
            Me.New()
            Me.Text = text
        End Sub

        Public Property Text As String
            Get
                Return Cells(0).Text
            End Get
            Set(value As String)
                Cells(0).Text = value
            End Set
        End Property

        Public ReadOnly Property TreeControl As AdvTree
            Get
                Return If(OwnerTree, Parent?.TreeControl)
            End Get
        End Property

        Friend WriteOnly Property Expanded_ As Boolean
            Set(value As Boolean)
                _expanded = value
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Changed()
            End Set
        End Property

        Public Sub Expand()
            Expanded = True
        End Sub

        Public Sub Collapse()
            Expanded = False
        End Sub

        Public Sub Remove()
            If Parent IsNot Nothing Then
                Parent.Nodes.Remove(Me)
            Else
                TreeControl?.Nodes.Remove(Me)
            End If
        End Sub

        Friend Sub Changed()
            TreeControl?.Rebuild()
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>A column of the tree; Width holds the size settings.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class ColumnHeader
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property StretchToFill As Boolean
        Public Property Editable As Boolean = True
        Public Property Visible As Boolean = True
        Public Property EditorType As eCellEditorType
        Public ReadOnly Property Width As New ColumnWidth
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ColumnWidth
        Public Property Absolute As Integer
        Public Property AutoSize As Boolean
    End Class

    Public Class ColumnHeaderCollection
        Inherits Collection(Of ColumnHeader)
        Public Sub AddRange(cols As ColumnHeader())
            For Each c In cols
                Add(c)
            Next
        End Sub
    End Class

    ''' <summary>The line between nodes (style only).</summary>
    <ToolboxItem(False)>
    Public Class NodeConnector
        Inherits Component
        Public Property LineColor As Color
        Public Property DashStyle As Drawing.Drawing2D.DashStyle
    End Class

    Public Class ElementStyleCollection
        Inherits Collection(Of ElementStyle)
        Default Public Overloads ReadOnly Property Item(name As String) As ElementStyle
            Get
                Return Me.FirstOrDefault(Function(s) s.Name = name)
            End Get
        End Property
        Public Sub AddRange(styles As ElementStyle())
            For Each s In styles
                Add(s)
            Next
        End Sub
    End Class

    Public Class TreeNodeMouseEventArgs
        Inherits EventArgs
        Public ReadOnly Node As Node
        Public ReadOnly Button As MouseButtons
        Public ReadOnly Clicks As Integer
        Public ReadOnly X As Integer
        Public ReadOnly Y As Integer
        Public Sub New(node As Node, button As MouseButtons, clicks As Integer, x As Integer, y As Integer)
            Me.Node = node
            Me.Button = button
            Me.Clicks = clicks
            Me.X = x
            Me.Y = y
        End Sub
    End Class

    Public Class AdvTreeNodeEventArgs
        Inherits EventArgs
        Public ReadOnly Action As eTreeAction
        Public ReadOnly Node As Node
        Public Sub New(action As eTreeAction, node As Node)
            Me.Action = action
            Me.Node = node
        End Sub
    End Class

    Public Enum eTreeAction : Code : Mouse : Keyboard : Expand : Collapse : End Enum

    ''' <summary>A tree of nodes with cells, shown through a TreeView (cells joined by " | ").</summary>
    Public Class AdvTree
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly _view As New TreeView With {.Dock = DockStyle.Fill, .HideSelection = False, .FullRowSelect = True}
        Private _updating As Integer
        Private _building As Boolean
        Private _dataSource As Object
        Public ReadOnly Property Nodes As NodeCollection
        ''' <summary>
        ''' Columns are only stored and no header row is shown; the real AdvTree lays each cell out
        ''' under its own column header.
        ''' </summary>
        Public ReadOnly Property Columns As New ColumnHeaderCollection
        Public ReadOnly Property Styles As New ElementStyleCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property NodesConnector As NodeConnector
        Public Property NodeStyle As ElementStyle
        Public Property NodeStyleExpanded As ElementStyle
        Public Property NodeStyleSelected As ElementStyle
        Public Property CellStyleDefault As ElementStyle
        Public Property CellStyleSelected As ElementStyle
        Public Property ColumnStyleNormal As ElementStyle
        Public Property NodesColumnsBackgroundStyle As ElementStyle
        ''' <summary>
        ''' The selection-box, grid-line, hot-tracking, external-drop and column-visibility settings
        ''' are only stored and Rebuild reads none of them, whereas the real AdvTree draws and
        ''' applies them.
        ''' </summary>
        Public Property SelectionBoxStyle As eSelectionStyle
        Public Property SelectionBox As Boolean = True
        Public Property PathSeparator As String = ";"
        Public Property LicenseKey As String = ""
        Public Property ColumnsVisible As Boolean = True
        Public Property GridColumnLines As Boolean
        Public Property GridRowLines As Boolean
        Public Property GridLinesColor As Color
        Public Property HotTracking As Boolean
        Public Property AllowExternalDrop As Boolean
        Public Property ExpandBackColor As Color
        Public Property FullRowSelect As Boolean = True
        Public Property DisplayMembers As String = ""
        Public Property ValueMember As String = ""
        Public Property MultiSelect As Boolean
        Public Event NodeClick As EventHandler(Of TreeNodeMouseEventArgs)
        Public Event NodeDoubleClick As EventHandler(Of TreeNodeMouseEventArgs)
        Public Event AfterNodeSelect As EventHandler(Of AdvTreeNodeEventArgs)

        Public Sub New()
            Nodes = New NodeCollection(Nothing, Me)
            Controls.Add(_view)
            AddHandler _view.NodeMouseClick, Sub(s, e) RaiseEvent NodeClick(Me, New TreeNodeMouseEventArgs(TryCast(e.Node.Tag, Node), e.Button, e.Clicks, e.X, e.Y))
            AddHandler _view.NodeMouseDoubleClick, Sub(s, e) RaiseEvent NodeDoubleClick(Me, New TreeNodeMouseEventArgs(TryCast(e.Node.Tag, Node), e.Button, e.Clicks, e.X, e.Y))
            ' Action is always Mouse here, even when the keyboard or code changed the selection;
            ' the real AdvTree reports which of these caused it.
            AddHandler _view.AfterSelect, Sub(s, e) If Not _building Then RaiseEvent AfterNodeSelect(Me, New AdvTreeNodeEventArgs(eTreeAction.Mouse, TryCast(e.Node?.Tag, Node)))
            AddHandler _view.AfterExpand, Sub(s, e) If Not _building Then SetExpanded(e.Node, True)
            AddHandler _view.AfterCollapse, Sub(s, e) If Not _building Then SetExpanded(e.Node, False)
        End Sub

        Private Shared Sub SetExpanded(t As TreeNode, value As Boolean)
            Dim n = TryCast(t.Tag, Node)
            If n IsNot Nothing Then n.Expanded_ = value
        End Sub

        Public Property SelectedNode As Node
            Get
                Return TryCast(_view.SelectedNode?.Tag, Node)
            End Get
            Set(value As Node)
                _view.SelectedNode = Find(_view.Nodes, Function(t) t.Tag Is value)
            End Set
        End Property

        ''' <summary>
        ''' Holds at most the one selected node even when MultiSelect is set, because the TreeView
        ''' behind it selects a single node; the real AdvTree can return several.
        ''' </summary>
        Public ReadOnly Property SelectedNodes As List(Of Node)
            Get
                Dim l As New List(Of Node)
                If SelectedNode IsNot Nothing Then l.Add(SelectedNode)
                Return l
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                BindData()
            End Set
        End Property

        Private Sub BindData()
            BeginUpdate()
            Nodes.Clear()
            Dim list = TryCast(If(TypeOf _dataSource Is IListSource, DirectCast(_dataSource, IListSource).GetList(), _dataSource), IList)
            If list IsNot Nothing Then
                Dim members = If(DisplayMembers, "").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
                Dim props = ListBindingHelper.GetListItemProperties(list)
                For Each item In list
                    Dim n As New Node
                    For i = 0 To members.Length - 1
                        Dim p = props.Find(members(i).Trim(), True)
                        Dim v = If(p Is Nothing, "", Convert.ToString(p.GetValue(item)))
                        If i = 0 Then n.Text = v Else n.Cells.Add(New Cell(v))
                    Next
                    Dim vp = props.Find(If(ValueMember, ""), True)
                    If vp IsNot Nothing Then n.DataKey = vp.GetValue(item)
                    n.Tag = item
                    Nodes.Add(n)
                Next
            End If
            EndUpdate()
        End Sub

        Public Sub BeginUpdate()
            _updating += 1
        End Sub

        Public Sub EndUpdate()
            _updating = Math.Max(0, _updating - 1)
            Rebuild()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            EndUpdate()
        End Sub

        Friend Sub Rebuild()
            If _updating > 0 Then Return
            Dim sel = SelectedNode
            _building = True
            _view.BeginUpdate()
            _view.Nodes.Clear()
            AddNodes(_view.Nodes, Nodes)
            If sel IsNot Nothing Then SelectedNode = sel
            _view.EndUpdate()
            _building = False
        End Sub

        Private Sub AddNodes(target As TreeNodeCollection, source As NodeCollection)
            For Each n In source
                Dim t As New TreeNode(String.Join(" | ", n.Cells.Select(Function(c) c.Text))) With {.Tag = n, .Name = n.Name}
                ' Of all the styles, only the text colour of cell 0's StyleNormal reaches the
                ' view; the real AdvTree applies node, cell, expanded and selected styles in full.
                Dim st = n.Cells(0).StyleNormal
                If st IsNot Nothing AndAlso Not st.TextColor.IsEmpty Then t.ForeColor = st.TextColor
                AddNodes(t.Nodes, n.Nodes)
                target.Add(t)
                If n.Expanded Then t.Expand()
            Next
        End Sub

        Private Shared Function Find(nodes As TreeNodeCollection, match As Func(Of TreeNode, Boolean)) As TreeNode
            For Each t As TreeNode In nodes
                If match(t) Then Return t
                Dim r = Find(t.Nodes, match)
                If r IsNot Nothing Then Return r
            Next
            Return Nothing
        End Function

        Private Shared Iterator Function AllNodes(nodes As NodeCollection) As IEnumerable(Of Node)
            For Each n In nodes
                Yield n
                For Each c In AllNodes(n.Nodes)
                    Yield c
                Next
            Next
        End Function

        Public ReadOnly Property SelectedValue As Object
            Get
                Return SelectedNode?.DataKey
            End Get
        End Property

        Public Sub ClearAndDisposeAllNodes()
            Dim all = AllNodes(Nodes).ToList()
            Nodes.Clear()
            For Each n In all
                n.Dispose()
            Next
        End Sub

        Public Function FindNodeByName(name As String) As Node
            Return AllNodes(Nodes).FirstOrDefault(Function(n) n.Name = name)
        End Function

        Public Sub ExpandAll()
            SetAll(True)
        End Sub

        Public Sub CollapseAll()
            SetAll(False)
        End Sub

        Private Sub SetAll(value As Boolean)
            BeginUpdate()
            For Each n In AllNodes(Nodes)
                n.Expanded = value
            Next
            EndUpdate()
        End Sub
    End Class
End Namespace
