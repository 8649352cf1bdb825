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
        Public Property TitleText As String = ""
        Public Event ExpandedChanged As EventHandler
        Public Event SelectedRibbonTabChanged As EventHandler

        Public Sub New()
            Dock = DockStyle.Top
            Height = 125
            Controls.Add(_strip)
            Controls.Add(_qatStrip)
            _strip.Bind(_root)
            _qatStrip.Bind(_qat)
            AddHandler _root.Changed, Sub(s, e) SyncPanels()
            AddHandler _qat.Changed, Sub(s, e) _qatStrip.Visible = QuickToolbarItems.Any(Function(i) i.Visible AndAlso Not TypeOf i Is QatCustomizeItem)
            _qatStrip.Visible = False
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
        Public Sub New()
            Dock = DockStyle.Fill
            AutoScroll = True ' bars wider than the window stay reachable
        End Sub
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
        ''' <summary>
        ''' AutoOverflowEnabled is stored only, so a bar never collapses into one drop-down button
        ''' when space runs short, as DotNetBar's RibbonBar does; the RibbonPanel scrolls instead.
        ''' </summary>
        Public Property AutoOverflowEnabled As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String = ""
        Public Property Style As eDotNetBarStyle
        Public Property LayoutOrientation As eOrientation
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Event ItemClick As EventHandler

        Public Sub New()
            Dock = DockStyle.Left
            Width = 160
            Controls.Add(_strip)
            Controls.Add(_title)
            _strip.Bind(_root)
            ' The bar is as wide as its items (or its title).
            AddHandler _strip.Rebuilt, Sub(s, e) Width = Math.Max(_strip.GetPreferredSize(Size.Empty).Width, TextRenderer.MeasureText(Text, Font).Width) + 6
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
        Private _control As Control

        Public Property Control As Control
            Get
                Return _control
            End Get
            Set(value As Control)
                _control = value
                OnChanged()
            End Set
        End Property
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
        Private ReadOnly _root As New BaseItem
        Private ReadOnly _strip As New ItemStrip With {.Dock = DockStyle.Top}
        Private ReadOnly _caption As New Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText}
        Private ReadOnly _close As New Button With {.Text = "x", .Dock = DockStyle.Right, .Width = 20, .FlatStyle = FlatStyle.Flat, .BackColor = SystemColors.Control, .ForeColor = SystemColors.ControlText}
        Private _layout As eLayoutType
        ''' <summary>
        ''' AutoHide is stored only, so the bar never slides out of view as an auto-hidden DotNetBar
        ''' bar does.
        ''' </summary>
        Public Property AutoHide As Boolean
        Public Property AutoSyncBarCaption As Boolean
        Public Property CloseSingleTab As Boolean
        Public Property GrabHandleStyle As eGrabHandleStyle
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property DockOrientation As eOrientation

        Public Sub New()
            _caption.Controls.Add(_close)
            Controls.Add(_strip)
            Controls.Add(_caption)
            _strip.Bind(_root)
            AddHandler _root.Changed, Sub(s, e) SyncLayout()
            AddHandler _close.Click, Sub(s, e) Hide()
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

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Where bars dock: the first bar fills the site, later ones stack along its side (on a top or bottom site
    ''' one above the other, as its DocumentDockContainer lays them out, so each keeps its share of the site).</summary>
    Public Class DockSite
        Inherits Panel
        Private _layout As DocumentDockContainer

        ''' <summary>The bars' sizes as laid out in the designer; each bar takes its size from it.</summary>
        Public Property DocumentDockContainer As DocumentDockContainer
            Get
                Return _layout
            End Get
            Set(value As DocumentDockContainer)
                _layout = value
                If value IsNot Nothing Then ApplySizes(value)
                ' The bars of a top or bottom site stand one above the other: the site is as high as they are together.
                If value IsNot Nothing AndAlso (Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom) Then Height = value.Documents.Sum(Function(d) d.LayoutBounds.Height)
            End Set
        End Property

        Private Shared Sub ApplySizes(c As DocumentBaseContainer)
            Dim bc = TryCast(c, DocumentBarContainer)
            If bc IsNot Nothing AndAlso bc.Bar IsNot Nothing AndAlso bc.LayoutBounds.Width > 0 Then bc.Bar.Size = bc.LayoutBounds.Size
            Dim dc = TryCast(c, DocumentDockContainer)
            If dc IsNot Nothing Then
                For Each d In dc.Documents
                    ApplySizes(d)
                Next
            End If
        End Sub

        ''' <summary>A site without bars takes no room; the first bar gives it room.</summary>
        Public Sub New()
            Size = Size.Empty
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If Not TypeOf e.Control Is Bar Then Return
            If Width = 0 OrElse Height = 0 Then Size = New Size(200, 150)
            If Controls.OfType(Of Bar)().Count() = 1 Then
                e.Control.Dock = DockStyle.Fill
            Else
                e.Control.Dock = If(Dock = DockStyle.Top OrElse Dock = DockStyle.Bottom, DockStyle.Bottom, DockStyle.Top)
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
        Private ReadOnly _sites(8) As DockSite
        Public Property BottomDockSite As DockSite
            Get
                Return _sites(0)
            End Get
            Set(value As DockSite)
                _sites(0) = Place(value, DockStyle.Bottom)
            End Set
        End Property
        Public Property TopDockSite As DockSite
            Get
                Return _sites(1)
            End Get
            Set(value As DockSite)
                _sites(1) = Place(value, DockStyle.Top)
            End Set
        End Property
        Public Property LeftDockSite As DockSite
            Get
                Return _sites(2)
            End Get
            Set(value As DockSite)
                _sites(2) = Place(value, DockStyle.Left)
            End Set
        End Property
        Public Property RightDockSite As DockSite
            Get
                Return _sites(3)
            End Get
            Set(value As DockSite)
                _sites(3) = Place(value, DockStyle.Right)
            End Set
        End Property
        Public Property FillDockSite As DockSite
            Get
                Return _sites(4)
            End Get
            Set(value As DockSite)
                _sites(4) = Place(value, DockStyle.Fill)
            End Set
        End Property
        Public Property ToolbarBottomDockSite As DockSite
            Get
                Return _sites(5)
            End Get
            Set(value As DockSite)
                _sites(5) = Place(value, DockStyle.Bottom)
            End Set
        End Property
        Public Property ToolbarTopDockSite As DockSite
            Get
                Return _sites(6)
            End Get
            Set(value As DockSite)
                _sites(6) = Place(value, DockStyle.Top)
            End Set
        End Property
        Public Property ToolbarLeftDockSite As DockSite
            Get
                Return _sites(7)
            End Get
            Set(value As DockSite)
                _sites(7) = Place(value, DockStyle.Left)
            End Set
        End Property
        Public Property ToolbarRightDockSite As DockSite
            Get
                Return _sites(8)
            End Get
            Set(value As DockSite)
                _sites(8) = Place(value, DockStyle.Right)
            End Set
        End Property

        ''' <summary>A site without a dock side docks at the side it stands for.</summary>
        Private Shared Function Place(site As DockSite, side As DockStyle) As DockSite
            If site IsNot Nothing AndAlso site.Dock = DockStyle.None Then site.Dock = side
            Return site
        End Function
        Public ReadOnly Property AutoDispatchShortcuts As New List(Of eShortcut)

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Private Function Bars() As IEnumerable(Of Bar)
            Return _sites.Where(Function(s) s IsNot Nothing).SelectMany(Function(s) s.Controls.OfType(Of Bar)())
        End Function

        ''' <summary>Writes each bar's name and visibility, one per line.</summary>
        Public Sub SaveLayout(fileName As String)
            IO.File.WriteAllLines(fileName, Bars().Select(Function(b) b.Name & "=" & b.Visible.ToString()))
        End Sub

        ''' <summary>
        ''' Reads back only the name=visibility lines that SaveLayout writes and sets Visible on the
        ''' bars it finds by name; dock positions and sizes are not restored as DotNetBar does from
        ''' its XML layout.
        ''' </summary>
        Public Sub LoadLayout(fileName As String)
            fileName = fileName.Replace("\"c, IO.Path.DirectorySeparatorChar) ' Mono's File.Exists maps no "\"
            If Not IO.File.Exists(fileName) Then Return
            Dim state = IO.File.ReadAllLines(fileName).Select(Function(l) l.Split("="c)).Where(Function(p) p.Length = 2).ToDictionary(Function(p) p(0), Function(p) p(1))
            For Each b In Bars()
                Dim v As String = Nothing
                If state.TryGetValue(b.Name, v) Then b.Visible = Boolean.Parse(v)
            Next
        End Sub
    End Class

    ''' <summary>Holds context menus as items (ButtonItems whose sub items ButtonItem.Popup shows); not shown itself.</summary>
    Public Class ContextMenuBar
        Inherits Control
        Private ReadOnly _root As New BaseItem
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
            Dock = DockStyle.Top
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
            ' In MDI mode the strip holds the children's tabs only (a tab of the designer goes).
            For Each t In Tabs.OfType(Of TabItem)().Where(Function(x) x.AttachedControl Is Nothing).ToList()
                Tabs.Remove(t)
            Next
            Dim tab = Tabs.OfType(Of TabItem)().FirstOrDefault(Function(t) t.AttachedControl Is child)
            If tab Is Nothing Then
                tab = New TabItem With {.Text = child.Text, .AttachedControl = child}
                Tabs.Add(tab)
                AddHandler child.TextChanged, Sub(s, a) tab.Text = child.Text
                AddHandler child.FormClosed, Sub(s, a)
                                                 Tabs.Remove(tab)
                                                 RaiseEvent TabRemoved(tab, EventArgs.Empty)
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
        ''' <summary>
        ''' AlertAnimation and AlertAnimationDuration are stored only: the balloon appears and
        ''' closes without the animation DotNetBar plays.
        ''' </summary>
        Public Property AlertAnimation As eAlertAnimation
        Public Property AlertAnimationDuration As Integer
        Public Property AutoClose As Boolean = True
        Public Property AutoCloseTimeOut As Integer = 5
        Public Property CaptionFont As Font
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property Style As eBallonStyle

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

        ''' <summary>
        ''' balloonFocus is ignored here, and the base Form.Show activates the window. In DotNetBar,
        ''' passing False shows the balloon without taking focus.
        ''' </summary>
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
