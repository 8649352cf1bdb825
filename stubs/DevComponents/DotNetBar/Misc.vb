' Stand-in for the DevComponents DotNetBar control suite: RichTextBoxEx, ListViewEx, ComboTree, the layout control and
' the older DevComponents.Tree names.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports DevComponents.AdvTree

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A RichTextBox with an element style.</summary>
    Public Class RichTextBoxEx
        Inherits RichTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A ListView with a border style.</summary>
    Public Class ListViewEx
        Inherits ListView
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    ''' <summary>A combo box whose drop-down is an AdvTree; the text shows the selected node's cells.</summary>
    Public Class ComboTree
        Inherits Control
        Private ReadOnly _text As New TextBox With {.Dock = DockStyle.Fill, .ReadOnly = True, .BorderStyle = BorderStyle.None}
        Private ReadOnly _button As New Button With {.Dock = DockStyle.Right, .Width = 18, .Text = "▼", .TabStop = False}
        Private ReadOnly _host As ToolStripControlHost
        Private ReadOnly _drop As New ToolStripDropDown With {.AutoSize = False}
        Private _selected As Node
        Public ReadOnly Property AdvTree As New DevComponents.AdvTree.AdvTree With {.Dock = DockStyle.Fill}
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public Property DropDownWidth As Integer
        Public Property DropDownHeight As Integer = 200
        Public Property GridLinesColor As Color
        Public Property LicenseKey As String = ""
        Public Property Style As eDotNetBarStyle
        ''' <summary>
        ''' WatermarkText is only stored and never drawn here; DotNetBar's ComboTree shows it as
        ''' hint text while nothing is selected.
        ''' </summary>
        Public Property WatermarkText As String = ""
        Public Event SelectionChanged As EventHandler(Of AdvTreeNodeEventArgs)
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Controls.Add(_text)
            Controls.Add(_button)
            Height = 20
            _host = New ToolStripControlHost(AdvTree) With {.AutoSize = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
            _drop.Items.Add(_host)
            AddHandler _button.Click, Sub(s, e) ShowDropDown()
            AddHandler AdvTree.NodeClick, Sub(s, e)
                                              SelectedNode = e.Node
                                              _drop.Close()
                                          End Sub
        End Sub

        Private Sub ShowDropDown()
            _host.Size = New Size(Math.Max(Width, DropDownWidth), DropDownHeight)
            _drop.Size = _host.Size
            _drop.Show(Me, New Point(0, Height))
        End Sub

        Public ReadOnly Property Nodes As NodeCollection
            Get
                Return AdvTree.Nodes
            End Get
        End Property

        Public ReadOnly Property Columns As ColumnHeaderCollection
            Get
                Return AdvTree.Columns
            End Get
        End Property

        ''' <summary>The nodes listed in the drop-down (the tree's nodes).</summary>
        Public ReadOnly Property DropDownItems As NodeCollection
            Get
                Return AdvTree.Nodes
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return AdvTree.DataSource
            End Get
            Set(value As Object)
                If TypeOf value Is IEnumerable AndAlso Not TypeOf value Is IListSource AndAlso AdvTree.DisplayMembers = "" Then
                    Nodes.Clear()
                    For Each v In DirectCast(value, IEnumerable)
                        Nodes.Add(New Node(Convert.ToString(v)) With {.DataKey = v})
                    Next
                Else
                    AdvTree.DataSource = value
                End If
            End Set
        End Property

        Public Property DisplayMembers As String
            Get
                Return AdvTree.DisplayMembers
            End Get
            Set(value As String)
                AdvTree.DisplayMembers = value
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return AdvTree.ValueMember
            End Get
            Set(value As String)
                AdvTree.ValueMember = value
            End Set
        End Property

        Public Property SelectedNode As Node
            Get
                Return _selected
            End Get
            Set(value As Node)
                If _selected Is value Then Return
                _selected = value
                _text.Text = If(value Is Nothing, "", String.Join(", ", value.Cells.Select(Function(c) c.Text)))
                RaiseEvent SelectionChanged(Me, New AdvTreeNodeEventArgs(eTreeAction.Code, value))
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, Nodes.IndexOf(_selected))
            End Get
            Set(value As Integer)
                SelectedNode = If(value >= 0 AndAlso value < Nodes.Count, Nodes(value), Nothing)
            End Set
        End Property

        Public ReadOnly Property SelectedValue As Object
            Get
                Return _selected?.DataKey
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                Return _text.Text
            End Get
            Set(value As String)
                Dim n = Nodes.FirstOrDefault(Function(x) x.Text = value OrElse String.Join(", ", x.Cells.Select(Function(c) c.Text)) = value)
                If n IsNot Nothing Then
                    SelectedNode = n
                Else
                    _selected = Nothing
                    _text.Text = value
                End If
            End Set
        End Property
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Layout

    ''' <summary>Base of the entries of a layout group.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class LayoutItemBase
        Inherits Component
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property TextVisible As Boolean = True
        Public Property Width As Integer = 100
        Public Property MinSize As Size
        Public Property Visible As Boolean = True
        Public Overridable Property Height As Integer
    End Class

    Public Enum eLayoutSizeType : Absolute : Percent : End Enum

    ''' <summary>One control in a LayoutControl.</summary>
    Public Class LayoutControlItem
        Inherits LayoutItemBase
        Private _control As Control
        Private _height As Integer
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                If value IsNot Nothing AndAlso _height > 0 Then value.Height = _height
            End Set
        End Property
        Public Overrides Property Height As Integer
            Get
                Return If(_control IsNot Nothing, _control.Height, _height)
            End Get
            Set(value As Integer)
                _height = value
                If _control IsNot Nothing Then _control.Height = value
            End Set
        End Property
    End Class

    Public Class LayoutItemCollection
        Inherits Collection(Of LayoutItemBase)
        Friend Event Changed As EventHandler
        Public Sub AddRange(items As LayoutItemBase())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As LayoutItemBase)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class LayoutGroup
        Inherits LayoutItemBase
        Public ReadOnly Property Items As New LayoutItemCollection
    End Class

    ''' <summary>Lays the controls of its root group's items out left to right at the items' widths, starting a new line
    ''' below where the next one does not fit; scrolls what lies outside.</summary>
    Public Class LayoutControl
        Inherits Panel
        Public ReadOnly Property RootGroup As New LayoutGroup
        Public Sub New()
            AutoScroll = True
            AddHandler RootGroup.Items.Changed, Sub(s, e) PerformLayout()
        End Sub
        ' The items' widths scale with the form's font, as their controls do (their heights are the controls').
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            For Each it In RootGroup.Items
                it.Width = CInt(it.Width * factor.Width)
            Next
            MyBase.ScaleControl(factor, specified)
        End Sub
        ''' <summary>
        ''' Only the LayoutControlItems placed directly in the root group are laid out, each at its
        ''' absolute Width in pixels. Nested LayoutGroups and eLayoutSizeType.Percent are not
        ''' handled, while DotNetBar's LayoutControl lays out nested groups and percentage widths.
        ''' </summary>
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim x = 0, y = 0, lineHeight = 0
            For Each it In RootGroup.Items.OfType(Of LayoutControlItem)()
                Dim c = it.Control
                If c Is Nothing OrElse Not it.Visible Then Continue For
                If x > 0 AndAlso x + it.Width > ClientSize.Width Then y += lineHeight : x = 0 : lineHeight = 0
                c.SetBounds(AutoScrollPosition.X + x, AutoScrollPosition.Y + y, it.Width, c.Height)
                x += it.Width
                lineHeight = Math.Max(lineHeight, c.Height)
            Next
        End Sub
    End Class
End Namespace

Namespace DevComponents.Tree
    ''' <summary>Node of the older tree control (same as an AdvTree node).</summary>
    Public Class Node
        Inherits DevComponents.AdvTree.Node
    End Class

    ''' <summary>Column of the older tree control.</summary>
    Public Class ColumnHeader
        Inherits DevComponents.AdvTree.ColumnHeader
    End Class
End Namespace

Namespace DevComponents.DotNetBar

    Public Enum eToastPosition
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    Public Enum eToastGlowColor
        None
        Red
        Blue
        Green
        Orange
    End Enum

    Public Enum eImageContentAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    ''' <summary>A short message shown over a control: it closes after DefaultTimeoutInterval milliseconds, or on Close.</summary>
    Public NotInheritable Class ToastNotification
        Public Shared Property DefaultToastPosition As eToastPosition = eToastPosition.BottomCenter
        Public Shared Property DefaultTimeoutInterval As Integer = 2000
        Public Shared Property DefaultToastGlowColor As eToastGlowColor
        Public Shared Property ToastForeColor As Color = Color.White
        Private Shared ReadOnly _shown As New Dictionary(Of Control, Label)

        ''' <summary>
        ''' This stub shows a plain dark label at once and never reads DefaultToastGlowColor,
        ''' whereas DotNetBar's toast draws a glow in that colour.
        ''' </summary>
        Public Shared Sub Show(parent As Control, text As String)
            Close(parent)
            Dim toast As New Label With {.Text = text, .AutoSize = True, .Padding = New Padding(12), .ForeColor = ToastForeColor,
                                         .BackColor = Color.FromArgb(64, 64, 64)}
            parent.Controls.Add(toast)
            Dim col As Integer = CInt(DefaultToastPosition) Mod 3, row As Integer = CInt(DefaultToastPosition) \ 3
            toast.Location = New Point(Math.Max(0, col * (parent.ClientSize.Width - toast.Width) \ 2),
                                       Math.Max(0, row * (parent.ClientSize.Height - toast.Height) \ 2))
            toast.BringToFront()
            _shown(parent) = toast
            Dim timer As New Timer With {.Interval = Math.Max(1, DefaultTimeoutInterval)}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       If _shown.ContainsKey(parent) AndAlso _shown(parent) Is toast Then Close(parent)
                                   End Sub
            timer.Start()
        End Sub

        Public Shared Sub Close(parent As Control)
            Dim toast As Label = Nothing
            If _shown.TryGetValue(parent, toast) Then
                _shown.Remove(parent)
                parent.Controls.Remove(toast)
                toast.Dispose()
            End If
        End Sub
    End Class

End Namespace
