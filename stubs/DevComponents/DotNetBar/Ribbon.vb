' Stand-in for the DevComponents DotNetBar control suite: ribbon (tabs over panels of ribbon bars), bars, dock sites,
' the MDI tab strip, context menus and balloons.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevComponents.DotNetBar

    ''' <summary>A tab of the ribbon: clicking checks it and shows its Panel.</summary>
    Public Class RibbonTabItem
        Inherits ButtonItem
        Public Property Panel As RibbonPanel
        Public Property Group As RibbonTabItemGroup
        Public Shadows Property ColorTable As eRibbonTabColor
        Public Sub New()
            AddHandler CheckedChanged, AddressOf OnCheckedChanged
        End Sub
        Private Sub OnCheckedChanged(sender As Object, e As EventArgs)
            If Not Checked OrElse Parent Is Nothing Then Return
            For Each t In Parent.SubItems.OfType(Of RibbonTabItem)()
                If t IsNot Me Then t.Checked = False
            Next
        End Sub
        Public Sub [Select]()
            Checked = True
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = True
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' <summary>A coloured group of ribbon tabs (style only).</summary>
    Public Class RibbonTabItemGroup
        Inherits Component
        Public Property Name As String = ""
        Public Property GroupTitle As String = ""
        Public Property Color As eRibbonTabGroupColor
        Public ReadOnly Property Style As New ElementStyle
    End Class

    Public Class RibbonTabItemGroupCollection
        Inherits Collection(Of RibbonTabItemGroup)
        Public Sub AddRange(groups As RibbonTabItemGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    ''' <summary>Texts of the ribbon's own menus (stored only).</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class RibbonSystemText
        Public Property MaximizeRibbonText As String = ""
        Public Property MinimizeRibbonText As String = ""
        Public Property QatAddItemText As String = ""
        Public Property QatCustomizeMenuLabel As String = ""
        Public Property QatCustomizeText As String = ""
        Public Property QatDialogAddButton As String = ""
        Public Property QatDialogCancelButton As String = ""
        Public Property QatDialogCaption As String = ""
        Public Property QatDialogCategoriesLabel As String = ""
        Public Property QatDialogOkButton As String = ""
        Public Property QatDialogPlacementCheckbox As String = ""
        Public Property QatDialogRemoveButton As String = ""
        Public Property QatPlaceAboveRibbonText As String = ""
        Public Property QatPlaceBelowRibbonText As String = ""
        Public Property QatRemoveItemText As String = ""
    End Class

    ''' <summary>The ribbon: a strip with the quick access items, the application button and the tabs, and below it
    ''' the panel of the checked tab (hidden while not Expanded).</summary>
    Public Class RibbonControl
        Inherits Panel
        Private ReadOnly _root As New BaseItem
        Private ReadOnly _qat As New BaseItem
        Private ReadOnly _strip As New ItemStrip With {.Dock = DockStyle.Top}
        Private ReadOnly _qatStrip As New ItemStrip With {.Dock = DockStyle.Top}
        Private _expanded As Boolean = True
        Private _fullHeight As Integer
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property SystemText As New RibbonSystemText
        Public ReadOnly Property TabGroups As New RibbonTabItemGroupCollection
        Public Property RibbonStripFont As Font
        Public Property KeyTipsFont As Font
        Public Property CaptionVisible As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer
        Public Property CanCustomize As Boolean = True
        Public Property MdiSystemItemVisible As Boolean
        Public Property AutoExpand As Boolean
        Public Property TitleText As String = ""
        Public Event ExpandedChanged As EventHandler
        Public Event SelectedRibbonTabChanged As EventHandler

        Public Sub New()
            Controls.Add(_strip)
            Controls.Add(_qatStrip)
            _strip.Bind(_root)
            _qatStrip.Bind(_qat)
            AddHandler _root.Changed, Sub(s, e) SyncPanels()
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return _root.SubItems
            End Get
        End Property

        Public ReadOnly Property QuickToolbarItems As SubItemsCollection
            Get
                Return _qat.SubItems
            End Get
        End Property

        ''' <summary>Names of the quick access items, comma separated.</summary>
        Public Property QatLayout As String
            Get
                Return String.Join(",", QuickToolbarItems.Select(Function(i) i.Name))
            End Get
            Set(value As String)
                Dim names = If(value, "").Split(","c)
                For Each it In QuickToolbarItems
                    it.Visible = TypeOf it Is QatCustomizeItem OrElse names.Contains(it.Name) OrElse value = ""
                Next
            End Set
        End Property

        Public Property SelectedRibbonTabItem As RibbonTabItem
            Get
                Return Items.OfType(Of RibbonTabItem)().FirstOrDefault(Function(t) t.Checked)
            End Get
            Set(value As RibbonTabItem)
                If value IsNot Nothing Then value.Checked = True
            End Set
        End Property

        <Bindable(True)>
        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                If _expanded = value Then Return
                _expanded = value
                If Not value Then
                    _fullHeight = Height
                    Height = _strip.Height + If(_qatStrip.Visible, _qatStrip.Height, 0)
                ElseIf _fullHeight > 0 Then
                    Height = _fullHeight
                End If
                SyncPanels()
                RaiseEvent ExpandedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private _lastTab As RibbonTabItem
        Private Sub SyncPanels()
            Dim sel = SelectedRibbonTabItem
            For Each t In Items.OfType(Of RibbonTabItem)()
                If t.Panel Is Nothing Then Continue For
                If t.Panel.Parent Is Nothing Then Controls.Add(t.Panel)
                t.Panel.Visible = _expanded AndAlso t Is sel
                If t Is sel Then t.Panel.BringToFront()
            Next
            If sel IsNot _lastTab Then
                _lastTab = sel
                RaiseEvent SelectedRibbonTabChanged(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is RibbonPanel Then SyncPanels()
        End Sub
    End Class

    ''' <summary>The page of a ribbon tab; holds RibbonBars.</summary>
    Public Class RibbonPanel
        Inherits Panel
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property CanvasColor As Color
    End Class

    ''' <summary>A group of items in a ribbon panel, with its title (Text) below.</summary>
    Public Class RibbonBar
        Inherits Control
        Private ReadOnly _root As New BaseItem
        Private ReadOnly _strip As New ItemStrip With {.Dock = DockStyle.Fill}
        Private ReadOnly _title As New Label With {.Dock = DockStyle.Bottom, .Height = 16, .TextAlign = ContentAlignment.MiddleCenter}
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property TitleStyleMouseOver As New ElementStyle
        Public Property AutoOverflowEnabled As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String = ""
        Public Property Style As eDotNetBarStyle
        Public Property TitleVisible As Boolean = True
        Public Property LayoutOrientation As eOrientation
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Property ResizeItemsToFit As Boolean
        Public Event ItemClick As EventHandler

        Public Sub New()
            Controls.Add(_strip)
            Controls.Add(_title)
            _strip.Bind(_root)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return _root.SubItems
            End Get
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            _title.Text = Text
        End Sub
    End Class

    ''' <summary>A dockable window's entry in a Bar: Control is the PanelDockContainer it shows.</summary>
    Public Class DockContainerItem
        Inherits BaseItem
        Public Property Control As Control
        Public Property PredefinedTabColor As eTabItemColor
        Public Property Image As Image
        Public Property MinimumSize As Size
        Public Property Width As Integer
            Get
                Return If(Control Is Nothing, 0, Control.Width)
            End Get
            Set(value As Integer)
                If Control IsNot Nothing Then Control.Width = value
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(name As String, text As String)
            Me.Name = name
            Me.Text = text
        End Sub
    End Class

    ''' <summary>The panel that a DockContainerItem shows.</summary>
    Public Class PanelDockContainer
        Inherits PanelEx
    End Class

    ''' <summary>A bar: a tool bar of its items, or (LayoutType DockContainer) a docked window showing the control of
    ''' its first DockContainerItem under a caption with a close box.</summary>
    Public Class Bar
        Inherits Control
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
        Private ReadOnly _root As New BaseItem
        Private ReadOnly _strip As New ItemStrip With {.Dock = DockStyle.Top}
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Private ReadOnly _close As New Button With {.Text = "x", .Dock = DockStyle.Right, .Width = 20, .FlatStyle = FlatStyle.Flat}
        Private _layout As eLayoutType
        Public Property AutoHide As Boolean
        Public Property AutoSyncBarCaption As Boolean
        Public Property CloseSingleTab As Boolean
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property DockOrientation As eOrientation
        Public Property CanHide As Boolean = True
        Public Property DockSide As Integer
        Public Property SelectedDockTab As Integer
        Public Event BarClosing As EventHandler
        Public Event BarDock As EventHandler

        Public Sub New()
            _caption.Controls.Add(_close)
            Controls.Add(_strip)
            Controls.Add(_caption)
            _strip.Bind(_root)
            AddHandler _root.Changed, Sub(s, e) SyncLayout()
            AddHandler _close.Click, Sub(s, e) CloseBar()
            SyncLayout()
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return _root.SubItems
            End Get
        End Property

        Public Property LayoutType As eLayoutType
            Get
                Return _layout
            End Get
            Set(value As eLayoutType)
                _layout = value
                SyncLayout()
            End Set
        End Property

        Private Sub SyncLayout()
            Dim dock = _layout = eLayoutType.DockContainer
            _strip.Visible = Not dock
            _caption.Visible = dock
            If Not dock Then Return
            Dim shown = Items.OfType(Of DockContainerItem)().FirstOrDefault(Function(i) i.Visible)
            For Each d In Items.OfType(Of DockContainerItem)()
                If d.Control Is Nothing Then Continue For
                If d.Control.Parent IsNot Me Then Controls.Add(d.Control)
                d.Control.Dock = DockStyle.Fill
                d.Control.Visible = d Is shown
                If d Is shown Then d.Control.BringToFront()
            Next
            _caption.Text = If(shown Is Nothing, Text, shown.Text)
        End Sub

        Private Sub CloseBar()
            RaiseEvent BarClosing(Me, EventArgs.Empty)
            Hide()
        End Sub

        Public Sub CloseDockTab(item As DockContainerItem)
            item.Visible = False
            If Not Items.Any(Function(i) i.Visible) Then Hide()
        End Sub

    End Class

    ''' <summary>Where bars dock: the first bar fills the site, later ones stack along its side.</summary>
    Public Class DockSite
        Inherits Panel
        Public Property DocumentDockContainer As DocumentDockContainer

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If Not TypeOf e.Control Is Bar Then Return
            If Controls.OfType(Of Bar)().Count() = 1 Then
                e.Control.Dock = DockStyle.Fill
            Else
                e.Control.Dock = If(Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom, DockStyle.Left, DockStyle.Top)
            End If
        End Sub
    End Class

    ''' <summary>Layout description of the bars in a DockSite (kept as given).</summary>
    Public Class DocumentBaseContainer
        Public Property LayoutBounds As Rectangle
    End Class

    Public Class DocumentBarContainer
        Inherits DocumentBaseContainer
        Public ReadOnly Property Bar As Bar
        Public Sub New(bar As Bar, width As Integer, height As Integer)
            Me.Bar = bar
            LayoutBounds = New Rectangle(0, 0, width, height)
        End Sub
    End Class

    Public Class DocumentDockContainer
        Inherits DocumentBaseContainer
        Public ReadOnly Property Documents As New List(Of DocumentBaseContainer)
        Public Property Orientation As eOrientation
        Public Sub New()
        End Sub
        Public Sub New(documents As DocumentBaseContainer(), orientation As eOrientation)
            Me.Documents.AddRange(documents)
            Me.Orientation = orientation
        End Sub
    End Class

    ''' <summary>Keeps the dock sites of a form; SaveLayout/LoadLayout keep which bars are visible.</summary>
    Public Class DotNetBarManager
        Inherits Component
        Public Property ParentForm As Form
        Public Property LicenseKey As String = ""
        Public Property Style As eDotNetBarStyle
        Public Property EnableFullSizeDock As Boolean
        Public Property BottomDockSite As DockSite
        Public Property TopDockSite As DockSite
        Public Property LeftDockSite As DockSite
        Public Property RightDockSite As DockSite
        Public Property FillDockSite As DockSite
        Public Property ToolbarBottomDockSite As DockSite
        Public Property ToolbarTopDockSite As DockSite
        Public Property ToolbarLeftDockSite As DockSite
        Public Property ToolbarRightDockSite As DockSite
        Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Private Function Bars() As IEnumerable(Of Bar)
            Dim sites = {BottomDockSite, TopDockSite, LeftDockSite, RightDockSite, FillDockSite, ToolbarBottomDockSite, ToolbarTopDockSite, ToolbarLeftDockSite, ToolbarRightDockSite}
            Return sites.Where(Function(s) s IsNot Nothing).SelectMany(Function(s) s.Controls.OfType(Of Bar)())
        End Function

        ''' <summary>Writes each bar's name and visibility, one per line.</summary>
        Public Sub SaveLayout(fileName As String)
            IO.File.WriteAllLines(fileName, Bars().Select(Function(b) b.Name & "=" & b.Visible.ToString()))
        End Sub

        Public Sub LoadLayout(fileName As String)
            If Not IO.File.Exists(fileName) Then Return
            Dim state = IO.File.ReadAllLines(fileName).Select(Function(l) l.Split("="c)).Where(Function(p) p.Length = 2).ToDictionary(Function(p) p(0), Function(p) p(1))
            For Each b In Bars()
                Dim v As String = Nothing
                If state.TryGetValue(b.Name, v) Then b.Visible = Boolean.Parse(v)
            Next
        End Sub
    End Class

    ''' <summary>Context menus built from items: SetContextMenuEx gives a control the sub items of a ButtonItem.</summary>
    <ProvideProperty("ContextMenuEx", GetType(Control))>
    Public Class ContextMenuBar
        Inherits Control
        Implements IExtenderProvider
        Private ReadOnly _root As New BaseItem
        Private ReadOnly _menus As New Dictionary(Of Control, BaseItem)
        Public Property LicenseKey As String = ""
        Public Property Style As eDotNetBarStyle
        Public Property AntiAlias As Boolean
        Public Property Stretch As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle

        Public Sub New()
            Visible = False
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return _root.SubItems
            End Get
        End Property

        Public Function CanExtend(extendee As Object) As Boolean Implements IExtenderProvider.CanExtend
            Return TypeOf extendee Is Control
        End Function

        Public Function GetContextMenuEx(c As Control) As BaseItem
            Dim b As BaseItem = Nothing
            _menus.TryGetValue(c, b)
            Return b
        End Function

        Public Sub SetContextMenuEx(c As Control, menu As BaseItem)
            _menus(c) = menu
            If menu Is Nothing Then
                c.ContextMenuStrip = Nothing
            Else
                Dim m As New ContextMenuStrip
                AddHandler m.Opening, Sub(s, e)
                                          m.Items.Clear()
                                          Dim built = ItemStrip.BuildMenu(menu.SubItems)
                                          While built.Items.Count > 0
                                              m.Items.Add(built.Items(0))
                                          End While
                                          e.Cancel = m.Items.Count = 0
                                      End Sub
                m.Items.Add(New ToolStripSeparator)
                c.ContextMenuStrip = m
            End If
        End Sub
    End Class

    ''' <summary>Tabs of the MDI children of MdiForm: a tab opens with each child (TabItemOpen), selecting a tab
    ''' activates its form, closing the form removes the tab (TabRemoved).</summary>
    Public Class TabStrip
        Inherits TabHostBase
        Private _mdi As Form
        Public Property MdiTabbedDocuments As Boolean
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType
        Public Property TabAlignment As eTabStripAlignment
        Public Property AutoSelectAttachedControl As Boolean = True
        Public Property CanReorderTabs As Boolean
        Public Property CloseButtonOnTabsVisible As Boolean
        Public Property CloseButtonPosition As eTabCloseButtonPosition
        Public Property CloseButtonVisible As Boolean
        Public Event TabItemOpen As EventHandler
        Public Event TabRemoved As EventHandler
        Public Event SelectedTabChanged As EventHandler(Of TabStripTabChangedEventArgs)

        Public Sub New()
            Height = 26
        End Sub

        Public Property MdiForm As Form
            Get
                Return _mdi
            End Get
            Set(value As Form)
                If _mdi IsNot Nothing Then RemoveHandler _mdi.MdiChildActivate, AddressOf ChildActivated
                _mdi = value
                If _mdi IsNot Nothing Then AddHandler _mdi.MdiChildActivate, AddressOf ChildActivated
            End Set
        End Property

        Public Property SelectedTab As TabItem
            Get
                Return TryCast(SelectedItem(), TabItem)
            End Get
            Set(value As TabItem)
                SelectItem(value)
            End Set
        End Property

        Private Sub ChildActivated(sender As Object, e As EventArgs)
            Dim child = _mdi.ActiveMdiChild
            If child Is Nothing Then Return
            Dim tab = Tabs.OfType(Of TabItem)().FirstOrDefault(Function(t) t.AttachedControl Is child)
            If tab Is Nothing Then
                tab = New TabItem With {.Text = child.Text, .AttachedControl = child}
                Tabs.Add(tab)
                AddHandler child.TextChanged, Sub(s, a) tab.Text = child.Text
                AddHandler child.FormClosed, Sub(s, a)
                                                 Tabs.Remove(tab)
                                                 RaiseEvent TabRemoved(Me, EventArgs.Empty)
                                             End Sub
                RaiseEvent TabItemOpen(tab, EventArgs.Empty)
            End If
            If SelectedTab IsNot tab Then SelectedTab = tab
        End Sub

        Protected Overrides Function PanelOf(item As BaseItem) As Control
            Return Nothing
        End Function

        Protected Overrides Sub RaiseSelectedTabChanged(oldTab As BaseItem, newTab As BaseItem)
            Dim f = TryCast(TryCast(newTab, TabItem)?.AttachedControl, Form)
            If f IsNot Nothing AndAlso AutoSelectAttachedControl AndAlso _mdi?.ActiveMdiChild IsNot f Then f.Activate()
            RaiseEvent SelectedTabChanged(Me, New TabStripTabChangedEventArgs(TryCast(oldTab, TabItem), TryCast(newTab, TabItem), eEventSource.Code))
        End Sub
    End Class

    ''' <summary>A small notification window that closes itself after AutoCloseTimeOut seconds.</summary>
    Public Class Balloon
        Inherits Form
        Private WithEvents _timer As New Timer
        Public Property AlertAnimation As eAlertAnimation
        Public Property AlertAnimationDuration As Integer
        Public Property AutoClose As Boolean = True
        Public Property AutoCloseTimeOut As Integer = 5
        Public Property CaptionText As String = ""
        Public Property CaptionImage As Image
        Public Property Style As eBallonStyle
        Public Property AutoResize As Boolean

        Public Sub New()
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            StartPosition = FormStartPosition.Manual
            TopMost = True
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If AutoClose AndAlso AutoCloseTimeOut > 0 Then
                _timer.Interval = AutoCloseTimeOut * 1000
                _timer.Start()
            End If
        End Sub

        Private Sub _timer_Tick(sender As Object, e As EventArgs) Handles _timer.Tick
            _timer.Stop()
            Close()
        End Sub

        Public Overloads Sub Show(c As Control, balloonFocus As Boolean)
            If c IsNot Nothing Then Location = c.PointToScreen(New Point(0, c.Height))
            MyBase.Show()
        End Sub

        Public Overloads Sub Show(balloonFocus As Boolean)
            MyBase.Show()
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro

    ''' <summary>A status bar of items.</summary>
    Public Class MetroStatusBar
        Inherits Control
        Private ReadOnly _root As New BaseItem
        Private ReadOnly _strip As New ItemStrip With {.Dock = DockStyle.Fill}
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String = ""
        Public Sub New()
            Controls.Add(_strip)
            _strip.Bind(_root)
        End Sub
        Public ReadOnly Property Items As SubItemsCollection
            Get
                Return _root.SubItems
            End Get
        End Property
    End Class

    ''' <summary>A Metro styled form: a plain Form.</summary>
    Public Class MetroForm
        Inherits Office2007Form
    End Class
End Namespace
