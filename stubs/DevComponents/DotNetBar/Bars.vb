' Stand-in for the DevComponents DotNetBar control suite: the item kinds (buttons, labels, check boxes, combo and
' text boxes, containers, commands) and ItemStrip, the ToolStrip that shows a collection of items.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Interface ICommandSource
        Property Command As Command
        Property CommandParameter As Object
    End Interface

    ''' <summary>A command shared by items; executing it raises Executed with the item as sender.</summary>
    Public Class Command
        Inherits Component
        Private _checked As Boolean
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property Enabled As Boolean = True
        Public Event Executed As EventHandler
        Friend Event Changed As EventHandler
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Sub Execute(source As ICommandSource)
            RaiseEvent Executed(If(source, CObj(Me)), EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A button: click raises Click (and executes its Command); sub items open as a menu.</summary>
    Public Class ButtonItem
        Inherits BaseItem
        Implements ICommandSource
        Private _checked As Boolean
        Private _image As Image
        Private _command As Command
        Public Property ImagePosition As eImagePosition
        Public Property ButtonStyle As eButtonStyle
        Public Property SubItemsExpandWidth As Integer
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property ColorTable As eButtonColor
        Public Property RibbonWordWrap As Boolean = True
        Public Property AutoExpandOnClick As Boolean
        Public Property AutoCheckOnClick As Boolean
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property ShowSubItems As Boolean = True
        Public Property CommandParameter As Object Implements ICommandSource.CommandParameter
        ''' <summary>
        ''' Symbol, SymbolColor, Icon, ForeColor and Description are only stored and no view shows
        ''' them, while the real button draws its symbol or icon.
        ''' </summary>
        Public Property Symbol As String = ""
        Public Property SymbolColor As Color
        Public Property Icon As Icon
        Public Property ForeColor As Color
        Public Property Description As String = ""
        Public Event CheckedChanged As EventHandler

        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Sub New(name As String, text As String)
            Me.Name = name
            Me.Text = text
        End Sub

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                OnChanged()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                OnChanged()
            End Set
        End Property

        Public Property Command As Command Implements ICommandSource.Command
            Get
                Return _command
            End Get
            Set(value As Command)
                _command = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If AutoCheckOnClick Then Checked = Not Checked
            MyBase.OnClick(e)
            _command?.Execute(Me)
        End Sub

        ''' <summary>Shows the sub items as a context menu at a screen position.</summary>
        Public Sub Popup(screenPosition As Point)
            ItemStrip.BuildMenu(SubItems).Show(screenPosition)
        End Sub

        Public Sub Popup(x As Integer, y As Integer)
            Popup(New Point(x, y))
        End Sub
    End Class

    ''' <summary>Application menu button of the ribbon: its backstage view (BackstageTab) stays hidden until the button
    ''' is clicked, and then fills the form until it is clicked again.</summary>
    Public Class ApplicationButton
        Inherits ButtonItem
        Private _backstage As Control

        Public Property BackstageTab As Object
            Get
                Return _backstage
            End Get
            Set(value As Object)
                _backstage = TryCast(value, Control)
                If _backstage Is Nothing Then Return
                _backstage.Visible = False
                _backstage.Dock = DockStyle.Fill
                AddHandler Click, Sub(s, e)
                                      _backstage.Visible = Not _backstage.Visible
                                      If _backstage.Visible Then _backstage.BringToFront()
                                  End Sub
            End Set
        End Property
    End Class

    ''' <summary>A text label.</summary>
    Public Class LabelItem
        Inherits BaseItem
        ''' <summary>
        ''' Only Text and Image reach the ToolStripLabel. Borders, padding, alignment, colours,
        ''' size, wrapping and font are only stored here, unlike the real label item, which draws
        ''' with them.
        ''' </summary>
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property PaddingBottom As Integer
        Public Property PaddingTop As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property TextAlignment As StringAlignment
        Public Property TextLineAlignment As StringAlignment
        Public Property Image As Image
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Width As Integer
        Public Property Height As Integer
        Public Property WordWrap As Boolean
        Public Property Font As Font
    End Class

    Public Class CheckBoxChangeEventArgs
        Inherits EventArgs
        Public ReadOnly NewChecked As Boolean
        Public ReadOnly EventSource As eEventSource
        Public Cancel As Boolean
        Public Sub New(newChecked As Boolean, source As eEventSource)
            Me.NewChecked = newChecked
            EventSource = source
        End Sub
    End Class

    ''' <summary>A check box item: click toggles Checked and raises CheckedChanged.</summary>
    Public Class CheckBoxItem
        Inherits BaseItem
        Private _state As CheckState
        Public Property CheckBoxStyle As Integer
        Public Property CheckBoxPosition As Integer
        ''' <summary>
        ''' ThreeState is ignored: a click only swaps Checked and Unchecked and never reaches
        ''' Indeterminate, while the real item cycles through the third state when ThreeState is
        ''' set.
        ''' </summary>
        Public Property ThreeState As Boolean
        Public Property TextColor As Color
        Public Event CheckedChanged As EventHandler(Of CheckBoxChangeEventArgs)

        <Bindable(True)>
        Public Property Checked As Boolean
            Get
                Return _state = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property

        <Bindable(True)>
        Public Property CheckState As CheckState
            Get
                Return _state
            End Get
            Set(value As CheckState)
                SetState(value, eEventSource.Code)
            End Set
        End Property

        Friend Sub SetState(value As CheckState, source As eEventSource)
            If _state = value Then Return
            _state = value
            RaiseEvent CheckedChanged(Me, New CheckBoxChangeEventArgs(value = CheckState.Checked, source))
            OnChanged()
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            SetState(If(_state = CheckState.Checked, CheckState.Unchecked, CheckState.Checked), eEventSource.Mouse)
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>A switch shown as a check box; Value is its state.</summary>
    Public Class SwitchButtonItem
        Inherits BaseItem
        Implements ICommandSource
        Private _value As Boolean
        Public Property SwitchWidth As Integer
        Public Property ButtonWidth As Integer
        Public Property ButtonHeight As Integer
        Public Property Command As Command Implements ICommandSource.Command
        Public Property CommandParameter As Object Implements ICommandSource.CommandParameter
        Public Event ValueChanged As EventHandler

        <Bindable(True)>
        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(v As Boolean)
                If _value = v Then Return
                _value = v
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                OnChanged()
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            Value = Not Value
            MyBase.OnClick(e)
            Command?.Execute(Me)
        End Sub
    End Class

    ''' <summary>Item that hosts a control of its own (combo box, text box, progress bar, any control).</summary>
    Public MustInherit Class HostItemBase
        Inherits BaseItem
        Friend MustOverride ReadOnly Property HostedControl As Control
        Public Property Width As Integer
            Get
                Return HostedControl.Width
            End Get
            Set(value As Integer)
                If value > 0 Then HostedControl.Width = value
            End Set
        End Property
    End Class

    ''' <summary>A combo box in a bar.</summary>
    Public Class ComboBoxItem
        Inherits HostItemBase
        Public ReadOnly Property ComboBoxEx As New Controls.ComboBoxEx With {.DropDownStyle = ComboBoxStyle.DropDownList}
        Public Property ItemHeight As Integer
        Public Property DropDownHeight As Integer
        Public Property WatermarkText As String = ""
        Public Property Caption As String = ""
        Public Event SelectedIndexChanged As EventHandler
        Public Sub New()
            AddHandler ComboBoxEx.SelectedIndexChanged, Sub(s, e) RaiseEvent SelectedIndexChanged(Me, e)
        End Sub
        Friend Overrides ReadOnly Property HostedControl As Control
            Get
                Return ComboBoxEx
            End Get
        End Property
        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return ComboBoxEx.Items
            End Get
        End Property
        Public Property SelectedIndex As Integer
            Get
                Return ComboBoxEx.SelectedIndex
            End Get
            Set(value As Integer)
                ComboBoxEx.SelectedIndex = value
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Return ComboBoxEx.SelectedItem
            End Get
            Set(value As Object)
                ComboBoxEx.SelectedItem = value
            End Set
        End Property
        Public Overrides Property Text As String
            Get
                Return ComboBoxEx.Text
            End Get
            Set(value As String)
                ComboBoxEx.Text = value
            End Set
        End Property
        Public Property DropDownStyle As ComboBoxStyle
            Get
                Return ComboBoxEx.DropDownStyle
            End Get
            Set(value As ComboBoxStyle)
                ComboBoxEx.DropDownStyle = value
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return ComboBoxEx.DisplayMember
            End Get
            Set(value As String)
                ComboBoxEx.DisplayMember = value
            End Set
        End Property
    End Class

    ''' <summary>A text box in a bar.</summary>
    Public Class TextBoxItem
        Inherits HostItemBase
        Public ReadOnly Property TextBox As New TextBox With {.Width = 100}
        ''' <summary>
        ''' WatermarkColor, WatermarkText and Caption are only stored and nothing draws them,
        ''' whereas the real item shows the watermark while the box is empty.
        ''' </summary>
        Public Property WatermarkColor As Color
        Public Property WatermarkText As String = ""
        Public Property Caption As String = ""
        Public Shadows Event TextChanged As EventHandler
        Public Event InputTextChanged As EventHandler
        Public Sub New()
            AddHandler TextBox.TextChanged, Sub(s, e)
                                                RaiseEvent TextChanged(Me, e)
                                                RaiseEvent InputTextChanged(Me, e)
                                            End Sub
        End Sub
        Friend Overrides ReadOnly Property HostedControl As Control
            Get
                Return TextBox
            End Get
        End Property
        Public Property ControlText As String
            Get
                Return TextBox.Text
            End Get
            Set(value As String)
                TextBox.Text = value
            End Set
        End Property
    End Class

    ''' <summary>A progress bar in a bar.</summary>
    Public Class ProgressBarItem
        Inherits HostItemBase
        Private ReadOnly _bar As New ProgressBar With {.Width = 100}
        ''' <summary>
        ''' ColorTable and TextVisible are only stored; the plain ProgressBar shows neither a colour
        ''' scheme nor text, unlike the real item.
        ''' </summary>
        Public Property ColorTable As eProgressBarItemColor
        Public Property TextVisible As Boolean
        Friend Overrides ReadOnly Property HostedControl As Control
            Get
                Return _bar
            End Get
        End Property
        Public Property Value As Integer
            Get
                Return _bar.Value
            End Get
            Set(value As Integer)
                _bar.Value = Math.Max(_bar.Minimum, Math.Min(_bar.Maximum, value))
            End Set
        End Property
        Public Property Minimum As Integer
            Get
                Return _bar.Minimum
            End Get
            Set(value As Integer)
                _bar.Minimum = value
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _bar.Maximum
            End Get
            Set(value As Integer)
                _bar.Maximum = value
            End Set
        End Property
        Public Sub Increment(value As Integer)
            Me.Value += value
        End Sub
    End Class

    ''' <summary>Hosts any control in a bar.</summary>
    Public Class ControlContainerItem
        Inherits HostItemBase
        Private _control As Control
        Public Sub New()
        End Sub
        Public Sub New(name As String)
            Me.Name = name
        End Sub
        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                OnChanged()
            End Set
        End Property
        Friend Overrides ReadOnly Property HostedControl As Control
            Get
                Return If(_control, New Control())
            End Get
        End Property
    End Class

    ''' <summary>Groups sub items (shown in line with the other items).</summary>
    Public Class ItemContainer
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        ''' <summary>
        ''' Orientation, spacing, minimum size, alignment, multi-line and both styles are only
        ''' stored. ItemStrip flattens the container's items into its parent's row, while the real
        ''' container lays them out itself.
        ''' </summary>
        Public Property LayoutOrientation As eOrientation
        Public Property ItemSpacing As Integer
        Public Property MinimumSize As Size
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Property MultiLine As Boolean
    End Class

    ''' <summary>A gallery of items (shown in line).</summary>
    Public Class GalleryContainer
        Inherits ItemContainer
        Public Property EnableGalleryPopup As Boolean
        Public Property PopupUsesStandardScrollbars As Boolean
    End Class

    ''' <summary>Quick access toolbar customise entry (not shown: the toolbar is not customised here).</summary>
    Public Class QatCustomizeItem
        Inherits BaseItem
    End Class

    ''' <summary>Shows a collection of items as ToolStrip items, rebuilt when the items change.</summary>
    <EditorBrowsable(EditorBrowsableState.Never), ToolboxItem(False)>
    Public Class ItemStrip
        Inherits ToolStrip
        Private _items As SubItemsCollection
        Private _pending As Boolean
        Friend Event Rebuilt As EventHandler

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
            GripStyle = ToolStripGripStyle.Hidden
            RenderMode = ToolStripRenderMode.System
        End Sub

        Friend Sub Bind(owner As BaseItem)
            _items = owner.SubItems
            AddHandler owner.Changed, Sub(s, e) Schedule()
            Schedule()
        End Sub

        Private Sub Schedule()
            If _pending Then Return
            _pending = True
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If _pending Then Rebuild()
        End Sub

        Friend Sub Rebuild()
            _pending = False
            If _items Is Nothing Then Return
            SuspendLayout()
            Items.Clear()
            AddViews(Items, _items, False)
            ResumeLayout()
            RaiseEvent Rebuilt(Me, EventArgs.Empty)
        End Sub

        ''' <summary>A context menu of the items.</summary>
        Friend Shared Function BuildMenu(items As SubItemsCollection) As ContextMenuStrip
            Dim m As New ContextMenuStrip
            AddViews(m.Items, items, True)
            Return m
        End Function

        Private Shared Sub AddViews(target As ToolStripItemCollection, items As IEnumerable(Of BaseItem), inMenu As Boolean)
            For Each it In items.ToList()
                If Not it.Visible OrElse TypeOf it Is QatCustomizeItem Then Continue For
                If it.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator)
                If TypeOf it Is ItemContainer Then
                    AddViews(target, it.SubItems, inMenu)
                    Continue For
                End If
                Dim v = CreateView(it, inMenu)
                If v IsNot Nothing Then target.Add(v)
            Next
        End Sub

        Private Shared Function CreateView(it As BaseItem, inMenu As Boolean) As ToolStripItem
            Dim v As ToolStripItem
            If TypeOf it Is HostItemBase Then
                Dim c = DirectCast(it, HostItemBase).HostedControl
                c.Parent?.Controls.Remove(c)
                v = New ToolStripControlHost(c)
            ElseIf TypeOf it Is LabelItem Then
                v = New ToolStripLabel(it.Text) With {.Image = DirectCast(it, LabelItem).Image}
            ElseIf TypeOf it Is CheckBoxItem OrElse TypeOf it Is SwitchButtonItem Then
                Dim b = If(inMenu, CType(New ToolStripMenuItem(it.Text), ToolStripItem), New ToolStripButton(it.Text))
                Dim chk = If(TypeOf it Is CheckBoxItem, DirectCast(it, CheckBoxItem).Checked, DirectCast(it, SwitchButtonItem).Value)
                If TypeOf b Is ToolStripMenuItem Then DirectCast(b, ToolStripMenuItem).Checked = chk Else DirectCast(b, ToolStripButton).Checked = chk
                v = b
            Else
                Dim bi = TryCast(it, ButtonItem)
                Dim subs = it.SubItems.Where(Function(x) x.Visible).ToList()
                If inMenu Then
                    Dim mi As New ToolStripMenuItem(it.Text)
                    If bi IsNot Nothing Then mi.Checked = bi.Checked
                    AddViews(mi.DropDownItems, subs, True)
                    v = mi
                ElseIf subs.Count > 0 AndAlso (bi Is Nothing OrElse bi.ShowSubItems OrElse bi.AutoExpandOnClick) Then
                    Dim dd As New ToolStripDropDownButton(it.Text)
                    AddViews(dd.DropDownItems, subs, True)
                    v = dd
                Else
                    Dim b As New ToolStripButton(it.Text)
                    If bi IsNot Nothing Then b.Checked = bi.Checked
                    v = b
                End If
                If bi IsNot Nothing Then
                    v.Image = bi.Image
                    If bi.ImagePosition = eImagePosition.Top Then v.TextImageRelation = TextImageRelation.ImageAboveText
                    If bi.ButtonStyle = eButtonStyle.Default AndAlso bi.Image IsNot Nothing AndAlso Not inMenu Then v.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
                End If
            End If
            v.Enabled = it.Enabled
            v.Tag = it
            v.ToolTipText = it.Tooltip
            If Not TypeOf it Is HostItemBase Then AddHandler v.Click, Sub(s, e) it.RaiseClick()
            Return v
        End Function
    End Class
End Namespace
