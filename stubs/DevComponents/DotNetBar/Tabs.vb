' Stand-in for the DevComponents DotNetBar control suite: expandable panel, tab controls and progress steps.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    ''' <summary>A panel with a title bar; clicking the title (expand button visible) collapses it to the title.</summary>
    Public Class ExpandablePanel
        Inherits PanelEx
        Private Const TitleHeight As Integer = 24
        Private _expanded As Boolean = True
        Private _fullHeight As Integer
        Public ReadOnly Property TitleStyle As New ItemStyle
        Public ReadOnly Property TitleStyleMouseOver As New ItemStyle
        Public Property ExpandButtonVisible As Boolean = True
        Public Property HideControlsWhenCollapsed As Boolean
        Public Property ExpandOnTitleClick As Boolean
        Public Event ExpandedChanged As EventHandler

        Public Sub New()
            Padding = New Padding(0, TitleHeight, 0, 0)
        End Sub

        Public Property TitleText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
                Invalidate()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If _expanded = value Then Return
                _expanded = value
                If value Then
                    If _fullHeight > 0 Then Height = _fullHeight
                Else
                    _fullHeight = Height
                    Height = TitleHeight
                End If
                RaiseEvent ExpandedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, 0, Width, TitleHeight)
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, r)
            TextRenderer.DrawText(e.Graphics, Text, Font, r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            If ExpandButtonVisible Then TextRenderer.DrawText(e.Graphics, If(_expanded, "▲", "▼"), Font, New Rectangle(Width - 20, 0, 20, TitleHeight), ForeColor, TextFormatFlags.VerticalCenter)
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Y < TitleHeight AndAlso (ExpandButtonVisible OrElse ExpandOnTitleClick) Then Expanded = Not Expanded
        End Sub
    End Class

    ''' <summary>Shared machinery of the tab controls: a strip of tab headers over the panel of the selected tab.</summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public MustInherit Class TabHostBase
        Inherits Panel
        Implements ISupportInitialize
        Private Const StripHeight As Integer = 24
        Private ReadOnly _root As New TabsRoot
        Private _selected As Integer = -1
        Private _initializing As Boolean
        Private _rects As New List(Of KeyValuePair(Of Rectangle, Integer))

        Public Sub New()
            DoubleBuffered = True
            AddHandler _root.SubItems.CollectionChanged, Sub(s, e) Apply()
            AddHandler _root.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property Tabs As TabsCollection
            Get
                Return DirectCast(_root.SubItems, TabsCollection)
            End Get
        End Property

        Private Class TabsRoot
            Inherits BaseItem
            Protected Overrides Function CreateSubItems() As SubItemsCollection
                Return New TabsCollection(Me)
            End Function
        End Class

        Public Property SelectedTabFont As Font
        Public Property TabFont As Font

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Return New Rectangle(0, StripHeight, Width, Math.Max(0, Height - StripHeight))
            End Get
        End Property

        Protected MustOverride Function PanelOf(item As BaseItem) As Control
        Protected MustOverride Sub RaiseSelectedTabChanged(oldTab As BaseItem, newTab As BaseItem)

        Public Property SelectedTabIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                SelectIndex(value)
            End Set
        End Property

        Protected Function SelectedItem() As BaseItem
            Return If(_selected >= 0 AndAlso _selected < Tabs.Count, Tabs(_selected), Nothing)
        End Function

        Protected Sub SelectItem(item As BaseItem)
            SelectIndex(Tabs.IndexOf(item))
        End Sub

        Protected Sub SelectIndex(index As Integer)
            Dim old = SelectedItem()
            _selected = index
            Apply()
            Dim nw = SelectedItem()
            If old IsNot nw AndAlso Not _initializing Then RaiseSelectedTabChanged(old, nw)
        End Sub

        Private Sub Apply()
            If _selected < 0 AndAlso Tabs.Count > 0 Then _selected = 0
            ' A hidden selected tab gives way to the first visible one.
            If Not _initializing AndAlso _selected >= 0 AndAlso _selected < Tabs.Count AndAlso Not Tabs(_selected).Visible Then
                Dim firstShown = Tabs.IndexOf(Tabs.FirstOrDefault(Function(t) t.Visible))
                If firstShown >= 0 Then _selected = firstShown
            End If
            For i = 0 To Tabs.Count - 1
                Dim p = PanelOf(Tabs(i))
                If p Is Nothing Then Continue For
                If p.Parent Is Nothing Then Controls.Add(p)
                p.Visible = (i = _selected)
                If i = _selected Then p.BringToFront()
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            _rects.Clear()
            Dim x = 2
            For i = 0 To Tabs.Count - 1
                Dim t = Tabs(i)
                If Not t.Visible Then Continue For
                Dim f = If(i = _selected, If(SelectedTabFont, New Font(Font, FontStyle.Bold)), If(TabFont, Font))
                Dim w = TextRenderer.MeasureText(t.Text, f).Width + 16
                Dim r As New Rectangle(x, 2, w, StripHeight - 2)
                e.Graphics.FillRectangle(If(i = _selected, SystemBrushes.Window, SystemBrushes.ControlLight), r)
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, t.Text, f, r, If(t.Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                _rects.Add(New KeyValuePair(Of Rectangle, Integer)(r, i))
                x += w + 1
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            For Each kv In _rects
                If kv.Key.Contains(e.Location) AndAlso Tabs(kv.Value).Enabled Then SelectIndex(kv.Value) : Exit For
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Apply()
        End Sub
    End Class

    ''' <summary>The tabs of a tab control; an element is read late bound, as a TabItem or a SuperTabItem.</summary>
    Public Class TabsCollection
        Inherits SubItemsCollection
        Public Sub New(owner As BaseItem)
            MyBase.New(owner)
        End Sub
        Default Public Shadows ReadOnly Property Item(index As Integer) As Object
            Get
                Return MyBase.Item(index)
            End Get
        End Property
        Default Public Shadows ReadOnly Property Item(name As String) As Object
            Get
                Return MyBase.Item(name)
            End Get
        End Property
    End Class

    ''' <summary>A tab of a TabControl; AttachedControl is its TabControlPanel.</summary>
    Public Class TabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property PredefinedColor As eTabItemColor
        Public Property Image As Image
        Public Property Icon As Icon
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property IsSelected As Boolean
            Get
                ' A tab of an MDI TabStrip is selected while its form is the active child.
                Dim f = TryCast(AttachedControl, Form)
                If f?.MdiParent IsNot Nothing Then Return f.MdiParent.ActiveMdiChild Is f
                Dim host = TryCast(AttachedControl?.Parent, TabControl)
                Return host IsNot Nothing AndAlso host.SelectedTab Is Me
            End Get
        End Property
    End Class

    ''' <summary>The page of a TabItem.</summary>
    Public Class TabControlPanel
        Inherits PanelEx
        Public Property TabItem As TabItem
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    Public Class TabStripTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly OldTab As TabItem
        Public ReadOnly NewTab As TabItem
        Public ReadOnly EventSource As eEventSource
        Public Sub New(oldTab As TabItem, newTab As TabItem, source As eEventSource)
            Me.OldTab = oldTab
            Me.NewTab = newTab
            EventSource = source
        End Sub
    End Class

    ''' <summary>Tabs (TabItem) over their TabControlPanels.</summary>
    Public Class TabControl
        Inherits TabHostBase
        Public Property CanReorderTabs As Boolean
        ''' <summary>
        ''' In this stub Style, TabLayoutType, TabAlignment, ColorScheme and ThemeAware are only
        ''' stored and never read, so the strip is always drawn along the top in system colours,
        ''' whereas in DotNetBar these properties change where the tabs sit and how they are drawn.
        ''' </summary>
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType
        Public Property TabAlignment As eTabStripAlignment
        Public Property ColorScheme As Object
        Public Property ThemeAware As Boolean
        Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)

        Public Property SelectedTab As TabItem
            Get
                Return TryCast(SelectedItem(), TabItem)
            End Get
            Set(value As TabItem)
                SelectItem(value)
            End Set
        End Property

        Protected Overrides Function PanelOf(item As BaseItem) As Control
            Return TryCast(item, TabItem)?.AttachedControl
        End Function

        Protected Overrides Sub RaiseSelectedTabChanged(oldTab As BaseItem, newTab As BaseItem)
            ' This stub always reports eEventSource.Code, even when the change comes from a click
            ' in OnMouseDown, whereas DotNetBar reports eEventSource.Mouse for a tab the user
            ' clicked.
            RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(TryCast(oldTab, TabItem), TryCast(newTab, TabItem), eEventSource.Code))
        End Sub
    End Class

    ''' <summary>A tab of a SuperTabControl; AttachedControl is its SuperTabControlPanel.</summary>
    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
        Public Property Image As Image
        Public Property PredefinedColor As Integer
        Public Property CloseButtonVisible As Boolean
        Public ReadOnly Property IsSelected As Boolean
            Get
                Dim host = TryCast(AttachedControl?.Parent, SuperTabControl)
                Return host IsNot Nothing AndAlso host.SelectedTab Is Me
            End Get
        End Property
    End Class

    ''' <summary>The page of a SuperTabItem.</summary>
    Public Class SuperTabControlPanel
        Inherits PanelEx
        Public Property BackgroundImagePosition As eStyleBackgroundImage
        Public Property TabItem As SuperTabItem
        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class

    ''' <summary>The menu and close boxes of a SuperTabControl's strip (not shown).</summary>
    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class PaddingSettings
        Public Property Left As Integer
        Public Property Right As Integer
        Public Property Top As Integer
        Public Property Bottom As Integer
    End Class

    Public Class SuperTabStripSelectedTabChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property OldValue As BaseItem
        Public ReadOnly Property NewValue As BaseItem
        Public ReadOnly Property EventSource As eEventSource
        Public Sub New(oldValue As BaseItem, newValue As BaseItem, source As eEventSource)
            Me.OldValue = oldValue
            Me.NewValue = newValue
            EventSource = source
        End Sub
    End Class

    ''' <summary>Tabs (SuperTabItem) over their SuperTabControlPanels.</summary>
    Public Class SuperTabControl
        Inherits TabHostBase
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property ItemPadding As New PaddingSettings
        Public Property TabHorizontalSpacing As Integer
        Public Property TabVerticalSpacing As Integer
        Public Property ReorderTabsEnabled As Boolean
        ''' <summary>
        ''' TabStyle, TabAlignment, TabLayoutType, CloseButtonOnTabsVisible, the spacing settings
        ''' and ItemPadding are only stored in this stub and have no effect on the plain top strip,
        ''' unlike DotNetBar, where they change how the tabs are laid out and drawn.
        ''' </summary>
        Public Property TabStyle As eSuperTabStyle
        Public Property TabAlignment As eTabStripAlignment
        Public Property CloseButtonOnTabsVisible As Boolean
        Public Property TabLayoutType As eTabLayoutType
        Public Event SelectedTabChanged As EventHandler(Of SuperTabStripSelectedTabChangedEventArgs)

        Public Property SelectedTab As SuperTabItem
            Get
                Return TryCast(SelectedItem(), SuperTabItem)
            End Get
            Set(value As SuperTabItem)
                SelectItem(value)
            End Set
        End Property

        Protected Overrides Function PanelOf(item As BaseItem) As Control
            Return TryCast(item, SuperTabItem)?.AttachedControl
        End Function

        Protected Overrides Sub RaiseSelectedTabChanged(oldTab As BaseItem, newTab As BaseItem)
            ' As in TabControl, this stub always passes eEventSource.Code, including for clicks,
            ' whereas DotNetBar reports eEventSource.Mouse for a tab the user clicked.
            RaiseEvent SelectedTabChanged(Me, New SuperTabStripSelectedTabChangedEventArgs(oldTab, newTab, eEventSource.Code))
        End Sub
    End Class

    ''' <summary>One step of a ProgressSteps control; Value (0-100) is its progress.</summary>
    Public Class StepItem
        Inherits BaseItem
        Private _value As Integer
        Public Property MinimumSize As Size
        Public Property SymbolSize As Single
        Public Property Symbol As String = ""
        Public Property Minimum As Integer
        Public Property Maximum As Integer = 100
        Public Property Value As Integer
            Get
                Return _value
            End Get
            Set(value As Integer)
                _value = value
                OnChanged()
            End Set
        End Property
    End Class

    ''' <summary>A row of steps; each step is filled as far as its Value.</summary>
    Public Class ProgressSteps
        Inherits Control
        Private ReadOnly _root As New BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property LicenseKey As String = ""
        Public Property ContainerControlProcessDialogKey As Boolean

        Public Sub New()
            DoubleBuffered = True
            AddHandler _root.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return _root.SubItems
            End Get
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim shown = Items.Where(Function(i) i.Visible).ToList()
            If shown.Count = 0 Then Return
            Dim w = Width \ shown.Count
            For n = 0 To shown.Count - 1
                Dim r As New Rectangle(n * w, 0, w - 2, Height - 1)
                Dim s = TryCast(shown(n), StepItem)
                If s IsNot Nothing AndAlso s.Maximum > s.Minimum Then
                    Dim f = CInt(r.Width * Math.Max(0, Math.Min(1.0, (s.Value - s.Minimum) / (s.Maximum - s.Minimum))))
                    e.Graphics.FillRectangle(Brushes.LightGreen, r.X, r.Y, f, r.Height)
                End If
                e.Graphics.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(e.Graphics, shown(n).Text, Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub
    End Class
End Namespace
