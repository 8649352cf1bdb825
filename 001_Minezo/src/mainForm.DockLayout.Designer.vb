Partial Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.GridColumn2.CellStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.DataPropertyName = "kategorie"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        resources.ApplyResources(Me.GridColumn2, "GridColumn2")
        Me.GridColumn2.Name = "kategorie"
        Me.GridColumn2.Visible = False
        Me.GridColumn4.CellStyles.Default.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn4.DataPropertyName = "reserve"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridComboTreeEditControl)
        resources.ApplyResources(Me.GridColumn4, "GridColumn4")
        Me.GridColumn4.Name = "reserve"
        Me.GridColumn4.Width = 70
        Me.GridColumn3.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn3.DataPropertyName = "text"
        resources.ApplyResources(Me.GridColumn3, "GridColumn3")
        Me.GridColumn3.Name = "text"
        '
        'TextbstBindingSource
        '
        Me.TextbstBindingSource.DataMember = "textbst"
        Me.TextbstBindingSource.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextbstBindingNavigator
        '
        Me.TextbstBindingNavigator.AddNewItem = Nothing
        Me.TextbstBindingNavigator.BindingSource = Me.TextbstBindingSource
        Me.TextbstBindingNavigator.CountItem = Nothing
        Me.TextbstBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TextbstBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TextbstBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonTextbausteineNeu, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonTextbausteine_Save, Me.ToolStripButtonTextbausteineRefresh})
        resources.ApplyResources(Me.TextbstBindingNavigator, "TextbstBindingNavigator")
        Me.TextbstBindingNavigator.MoveFirstItem = Nothing
        Me.TextbstBindingNavigator.MoveLastItem = Nothing
        Me.TextbstBindingNavigator.MoveNextItem = Nothing
        Me.TextbstBindingNavigator.MovePreviousItem = Nothing
        Me.TextbstBindingNavigator.Name = "TextbstBindingNavigator"
        Me.TextbstBindingNavigator.PositionItem = Nothing
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.ForeColor = System.Drawing.Color.Red
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        '
        'ToolStripButtonTextbausteineNeu
        '
        Me.ToolStripButtonTextbausteineNeu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripButtonTextbausteineNeu.Image = My.Resources.Resources.addition2
        resources.ApplyResources(Me.ToolStripButtonTextbausteineNeu, "ToolStripButtonTextbausteineNeu")
        Me.ToolStripButtonTextbausteineNeu.Name = "ToolStripButtonTextbausteineNeu"
        '
        'ToolStripButtonTextbausteine_Save
        '
        Me.ToolStripButtonTextbausteine_Save.ForeColor = System.Drawing.Color.Green
        Me.ToolStripButtonTextbausteine_Save.Image = My.Resources.Resources.done
        resources.ApplyResources(Me.ToolStripButtonTextbausteine_Save, "ToolStripButtonTextbausteine_Save")
        Me.ToolStripButtonTextbausteine_Save.Name = "ToolStripButtonTextbausteine_Save"
        '
        'ToolStripButtonTextbausteineRefresh
        '
        Me.ToolStripButtonTextbausteineRefresh.Image = My.Resources.Resources.arrow_refresh
        resources.ApplyResources(Me.ToolStripButtonTextbausteineRefresh, "ToolStripButtonTextbausteineRefresh")
        Me.ToolStripButtonTextbausteineRefresh.Name = "ToolStripButtonTextbausteineRefresh"
        '
        'DockContainerItem7
        '
        Me.DockContainerItem7.Control = Me.PanelDockContainer2
        Me.DockContainerItem7.Name = "DockContainerItem7"
        resources.ApplyResources(Me.DockContainerItem7, "DockContainerItem7")
        '
        'BarPBerichte
        '
        resources.ApplyResources(Me.BarPBerichte, "BarPBerichte")
        Me.BarPBerichte.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.BarPBerichte.AutoSyncBarCaption = True
        Me.BarPBerichte.CloseSingleTab = True
        Me.BarPBerichte.Controls.Add(Me.PanelDockContainer6)
        Me.BarPBerichte.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        Me.BarPBerichte.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem12})
        Me.BarPBerichte.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.BarPBerichte.Name = "BarPBerichte"
        Me.BarPBerichte.Stretch = True
        Me.BarPBerichte.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarPBerichte.TabStop = False
        '
        'PanelDockContainer6
        '
        Me.PanelDockContainer6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelDockContainer6.Controls.Add(Me.Panel1)
        Me.PanelDockContainer6.Controls.Add(Me.TextControlBericht)
        Me.PanelDockContainer6.Controls.Add(Me.StatusStrip2)
        Me.PanelDockContainer6.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.PanelDockContainer6, "PanelDockContainer6")
        Me.PanelDockContainer6.Name = "PanelDockContainer6"
        Me.PanelDockContainer6.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer6.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelDockContainer6.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer6.Style.GradientAngle = 90
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip4)
        Me.Panel1.Controls.Add(Me.ButtonBar1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonBerichteSave, Me.ToolStripDropDownButtonBerichtAnsicht, Me.ToolStripButtonBerichtDrucken})
        resources.ApplyResources(Me.ToolStrip4, "ToolStrip4")
        Me.ToolStrip4.Name = "ToolStrip4"
        '
        'ToolStripButtonBerichteSave
        '
        Me.ToolStripButtonBerichteSave.ForeColor = System.Drawing.Color.Green
        Me.ToolStripButtonBerichteSave.Image = My.Resources.Resources.done
        resources.ApplyResources(Me.ToolStripButtonBerichteSave, "ToolStripButtonBerichteSave")
        Me.ToolStripButtonBerichteSave.Name = "ToolStripButtonBerichteSave"
        '
        'ToolStripDropDownButtonBerichtAnsicht
        '
        Me.ToolStripDropDownButtonBerichtAnsicht.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NormalToolStripMenuItem, Me.SeitenlayoutToolStripMenuItem, Me.FließtextToolStripMenuItem})
        resources.ApplyResources(Me.ToolStripDropDownButtonBerichtAnsicht, "ToolStripDropDownButtonBerichtAnsicht")
        Me.ToolStripDropDownButtonBerichtAnsicht.Name = "ToolStripDropDownButtonBerichtAnsicht"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        resources.ApplyResources(Me.NormalToolStripMenuItem, "NormalToolStripMenuItem")
        '
        'SeitenlayoutToolStripMenuItem
        '
        Me.SeitenlayoutToolStripMenuItem.Name = "SeitenlayoutToolStripMenuItem"
        resources.ApplyResources(Me.SeitenlayoutToolStripMenuItem, "SeitenlayoutToolStripMenuItem")
        '
        'FließtextToolStripMenuItem
        '
        Me.FließtextToolStripMenuItem.Name = "FließtextToolStripMenuItem"
        resources.ApplyResources(Me.FließtextToolStripMenuItem, "FließtextToolStripMenuItem")
        '
        'ToolStripButtonBerichtDrucken
        '
        resources.ApplyResources(Me.ToolStripButtonBerichtDrucken, "ToolStripButtonBerichtDrucken")
        Me.ToolStripButtonBerichtDrucken.Name = "ToolStripButtonBerichtDrucken"
        '
        'ButtonBar1
        '
        Me.ButtonBar1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ButtonBar1.ButtonStyle = TXTextControl.ButtonStyle.ResizableInAllViewModes
        resources.ApplyResources(Me.ButtonBar1, "ButtonBar1")
        Me.ButtonBar1.Name = "ButtonBar1"
        '
        'TextControlBericht
        '
        Me.TextControlBericht.AllowDrop = True
        resources.ApplyResources(Me.TextControlBericht, "TextControlBericht")
        Me.TextControlBericht.ButtonBar = Me.ButtonBar1
        Me.TextControlBericht.Name = "TextControlBericht"
        Me.TextControlBericht.ViewMode = TXTextControl.ViewMode.Wysiwyg
        '
        'StatusStrip2
        '
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelBerichtVerordnungID, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabelBerichtePatient, Me.ToolStripStatusLabelBerichteSaveAs})
        resources.ApplyResources(Me.StatusStrip2, "StatusStrip2")
        Me.StatusStrip2.Name = "StatusStrip2"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        resources.ApplyResources(Me.ToolStripStatusLabel1, "ToolStripStatusLabel1")
        '
        'ToolStripStatusLabelBerichtVerordnungID
        '
        Me.ToolStripStatusLabelBerichtVerordnungID.Name = "ToolStripStatusLabelBerichtVerordnungID"
        resources.ApplyResources(Me.ToolStripStatusLabelBerichtVerordnungID, "ToolStripStatusLabelBerichtVerordnungID")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripStatusLabelBerichtePatient
        '
        Me.ToolStripStatusLabelBerichtePatient.Name = "ToolStripStatusLabelBerichtePatient"
        resources.ApplyResources(Me.ToolStripStatusLabelBerichtePatient, "ToolStripStatusLabelBerichtePatient")
        '
        'ToolStripStatusLabelBerichteSaveAs
        '
        Me.ToolStripStatusLabelBerichteSaveAs.Name = "ToolStripStatusLabelBerichteSaveAs"
        resources.ApplyResources(Me.ToolStripStatusLabelBerichteSaveAs, "ToolStripStatusLabelBerichteSaveAs")
        '
        'DockContainerItem12
        '
        Me.DockContainerItem12.Control = Me.PanelDockContainer6
        Me.DockContainerItem12.Name = "DockContainerItem12"
        resources.ApplyResources(Me.DockContainerItem12, "DockContainerItem12")
        '
        'DockSite2
        '
        Me.DockSite2.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite2.Controls.Add(Me.BarRezeptSuche)
        resources.ApplyResources(Me.DockSite2, "DockSite2")
        Me.DockSite2.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer(New DevComponents.DotNetBar.DocumentBaseContainer() {New DevComponents.DotNetBar.DocumentBarContainer(Me.BarRezeptSuche, 225, 111)}, DevComponents.DotNetBar.eOrientation.Horizontal)
        Me.DockSite2.Name = "DockSite2"
        Me.DockSite2.TabStop = False
        '
        'BarRezeptSuche
        '
        resources.ApplyResources(Me.BarRezeptSuche, "BarRezeptSuche")
        Me.BarRezeptSuche.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.BarRezeptSuche.AutoSyncBarCaption = True
        Me.BarRezeptSuche.CloseSingleTab = True
        Me.BarRezeptSuche.Controls.Add(Me.PanelDockContainer4)
        Me.BarRezeptSuche.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.ResizeHandle
        Me.BarRezeptSuche.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem9})
        Me.BarRezeptSuche.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.BarRezeptSuche.Name = "BarRezeptSuche"
        Me.BarRezeptSuche.Stretch = True
        Me.BarRezeptSuche.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarRezeptSuche.TabStop = False
        '
        'PanelDockContainer4
        '
        Me.PanelDockContainer4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelDockContainer4.Controls.Add(Me.GroupPanel1)
        Me.PanelDockContainer4.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.PanelDockContainer4, "PanelDockContainer4")
        Me.PanelDockContainer4.Name = "PanelDockContainer4"
        Me.PanelDockContainer4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer4.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.PanelDockContainer4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer4.Style.GradientAngle = 90
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.AdvTreeSuche)
        Me.GroupPanel1.Controls.Add(Me.ToolStrip2)
        Me.GroupPanel1.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.GroupPanel1, "GroupPanel1")
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Linear
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColor = System.Drawing.Color.Black
        Me.GroupPanel1.Style.BorderColor2 = System.Drawing.Color.Black
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ControlText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'AdvTreeSuche
        '
        Me.AdvTreeSuche.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTreeSuche.AllowDrop = True
        Me.AdvTreeSuche.AllowExternalDrop = False
        resources.ApplyResources(Me.AdvTreeSuche, "AdvTreeSuche")
        Me.AdvTreeSuche.BackColor = System.Drawing.SystemColors.Window
        Me.AdvTreeSuche.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTreeSuche.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTreeSuche.GridColumnLines = False
        Me.AdvTreeSuche.GridLinesColor = System.Drawing.Color.LightGreen
        Me.AdvTreeSuche.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.AdvTreeSuche.Name = "AdvTreeSuche"
        Me.AdvTreeSuche.PathSeparator = ";"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripTextBoxSucheRezepte, Me.ToolStripButtonAlleRezepteAnzeigen})
        resources.ApplyResources(Me.ToolStrip2, "ToolStrip2")
        Me.ToolStrip2.Name = "ToolStrip2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'ToolStripTextBoxSucheRezepte
        '
        Me.ToolStripTextBoxSucheRezepte.Name = "ToolStripTextBoxSucheRezepte"
        resources.ApplyResources(Me.ToolStripTextBoxSucheRezepte, "ToolStripTextBoxSucheRezepte")
        '
        'ToolStripButtonAlleRezepteAnzeigen
        '
        Me.ToolStripButtonAlleRezepteAnzeigen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonAlleRezepteAnzeigen, "ToolStripButtonAlleRezepteAnzeigen")
        Me.ToolStripButtonAlleRezepteAnzeigen.Name = "ToolStripButtonAlleRezepteAnzeigen"
        '
        'DockContainerItem9
        '
        Me.DockContainerItem9.Control = Me.PanelDockContainer4
        Me.DockContainerItem9.Name = "DockContainerItem9"
        resources.ApplyResources(Me.DockContainerItem9, "DockContainerItem9")
        '
        'DockSite8
        '
        Me.DockSite8.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite8, "DockSite8")
        Me.DockSite8.Name = "DockSite8"
        Me.DockSite8.TabStop = False
        '
        'DockSite5
        '
        Me.DockSite5.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite5, "DockSite5")
        Me.DockSite5.Name = "DockSite5"
        Me.DockSite5.TabStop = False
        '
        'DockSite6
        '
        Me.DockSite6.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite6, "DockSite6")
        Me.DockSite6.Name = "DockSite6"
        Me.DockSite6.TabStop = False
        '
        'DockSite7
        '
        Me.DockSite7.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite7, "DockSite7")
        Me.DockSite7.Name = "DockSite7"
        Me.DockSite7.TabStop = False
        '
        'DockSite3
        '
        Me.DockSite3.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        resources.ApplyResources(Me.DockSite3, "DockSite3")
        Me.DockSite3.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite3.Name = "DockSite3"
        Me.DockSite3.TabStop = False
        '
        'DockContainerItem11
        '
        Me.DockContainerItem11.Name = "DockContainerItem11"
        resources.ApplyResources(Me.DockContainerItem11, "DockContainerItem11")
        '
        'ContextMenuStripKalender
        '
        Me.ContextMenuStripKalender.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemNeuenTermin})
        Me.ContextMenuStripKalender.Name = "ContextMenuStripKalender"
        resources.ApplyResources(Me.ContextMenuStripKalender, "ContextMenuStripKalender")
        '
        'ToolStripMenuItemNeuenTermin
        '
        Me.ToolStripMenuItemNeuenTermin.Name = "ToolStripMenuItemNeuenTermin"
        resources.ApplyResources(Me.ToolStripMenuItemNeuenTermin, "ToolStripMenuItemNeuenTermin")
        '
        'DockContainerItem2
        '
        Me.DockContainerItem2.Name = "DockContainerItem2"
        resources.ApplyResources(Me.DockContainerItem2, "DockContainerItem2")
        '
        'TabStrip1
        '
        Me.TabStrip1.AutoSelectAttachedControl = True
        Me.TabStrip1.CanReorderTabs = True
        Me.TabStrip1.CloseButtonOnTabsVisible = True
        Me.TabStrip1.CloseButtonPosition = DevComponents.DotNetBar.eTabCloseButtonPosition.Right
        Me.TabStrip1.CloseButtonVisible = True
        Me.TabStrip1.ContextMenuStrip = Me.ContextMenuStripTab
        resources.ApplyResources(Me.TabStrip1, "TabStrip1")
        Me.TabStrip1.ForeColor = System.Drawing.Color.Black
        Me.TabStrip1.MdiForm = Me
        Me.TabStrip1.MdiTabbedDocuments = True
        Me.TabStrip1.Name = "TabStrip1"
        Me.TabStrip1.SelectedTab = Me.TabItem1
        Me.TabStrip1.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabStrip1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Top
        Me.TabStrip1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabStrip1.Tabs.Add(Me.TabItem1)
        '
        'ContextMenuStripTab
        '
        Me.ContextMenuStripTab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlleFormulareSchliessenToolStripMenuItem, Me.DiesesFormularSchließenToolStripMenuItem, Me.AlleToolStripMenuItem})
        Me.ContextMenuStripTab.Name = "ContextMenuStripTab"
        resources.ApplyResources(Me.ContextMenuStripTab, "ContextMenuStripTab")
        '
        'AlleFormulareSchliessenToolStripMenuItem
        '
        Me.AlleFormulareSchliessenToolStripMenuItem.Name = "AlleFormulareSchliessenToolStripMenuItem"
        resources.ApplyResources(Me.AlleFormulareSchliessenToolStripMenuItem, "AlleFormulareSchliessenToolStripMenuItem")
        Me.AlleFormulareSchliessenToolStripMenuItem.Tag = "0"
        '
        'DiesesFormularSchließenToolStripMenuItem
        '
        Me.DiesesFormularSchließenToolStripMenuItem.Name = "DiesesFormularSchließenToolStripMenuItem"
        resources.ApplyResources(Me.DiesesFormularSchließenToolStripMenuItem, "DiesesFormularSchließenToolStripMenuItem")
        Me.DiesesFormularSchließenToolStripMenuItem.Tag = "1"
        '
        'AlleToolStripMenuItem
        '
        Me.AlleToolStripMenuItem.Name = "AlleToolStripMenuItem"
        resources.ApplyResources(Me.AlleToolStripMenuItem, "AlleToolStripMenuItem")
        Me.AlleToolStripMenuItem.Tag = "2"
        '
        'TabItem1
        '
        Me.TabItem1.Name = "TabItem1"
        resources.ApplyResources(Me.TabItem1, "TabItem1")
        Me.TabItem1.Visible = False
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        resources.ApplyResources(Me.ButtonItem2, "ButtonItem2")
        '
        'DockContainerItem4
        '
        Me.DockContainerItem4.Name = "DockContainerItem4"
        resources.ApplyResources(Me.DockContainerItem4, "DockContainerItem4")
        '
        'DockContainerItem5
        '
        Me.DockContainerItem5.Name = "DockContainerItem5"
        resources.ApplyResources(Me.DockContainerItem5, "DockContainerItem5")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.DodgerBlue
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabelUser, Me.StatusLabelUserValue, Me.ErrorMessage, Me.ToolStripStatusLabelDBConnection, Me.ToolStripProgressBarLoad, Me.ToolStripStatusLabelBarcodeScanner, Me.ToolStripStatusLabelScann, Me.ToolStripStatusLabelUpdateRequired, Me.ToolStripStatusLabelVersion, Me.ToolStripProgressBar1})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'StatusLabelUser
        '
        Me.StatusLabelUser.Name = "StatusLabelUser"
        resources.ApplyResources(Me.StatusLabelUser, "StatusLabelUser")
        '
        'StatusLabelUserValue
        '
        Me.StatusLabelUserValue.Name = "StatusLabelUserValue"
        resources.ApplyResources(Me.StatusLabelUserValue, "StatusLabelUserValue")
        '
        'ErrorMessage
        '
        Me.ErrorMessage.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ErrorMessage.Name = "ErrorMessage"
        resources.ApplyResources(Me.ErrorMessage, "ErrorMessage")
        '
        'ToolStripStatusLabelDBConnection
        '
        Me.ToolStripStatusLabelDBConnection.Margin = New System.Windows.Forms.Padding(10, 3, 0, 2)
        Me.ToolStripStatusLabelDBConnection.Name = "ToolStripStatusLabelDBConnection"
        resources.ApplyResources(Me.ToolStripStatusLabelDBConnection, "ToolStripStatusLabelDBConnection")
        '
        'ToolStripProgressBarLoad
        '
        Me.ToolStripProgressBarLoad.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripProgressBarLoad.Name = "ToolStripProgressBarLoad"
        resources.ApplyResources(Me.ToolStripProgressBarLoad, "ToolStripProgressBarLoad")
        Me.ToolStripProgressBarLoad.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'ToolStripStatusLabelBarcodeScanner
        '
        resources.ApplyResources(Me.ToolStripStatusLabelBarcodeScanner, "ToolStripStatusLabelBarcodeScanner")
        Me.ToolStripStatusLabelBarcodeScanner.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripStatusLabelBarcodeScanner.Image = My.Resources.Resources.barcodescannerKlein1
        Me.ToolStripStatusLabelBarcodeScanner.Name = "ToolStripStatusLabelBarcodeScanner"
        '
        'ToolStripStatusLabelScann
        '
        Me.ToolStripStatusLabelScann.Name = "ToolStripStatusLabelScann"
        resources.ApplyResources(Me.ToolStripStatusLabelScann, "ToolStripStatusLabelScann")
        '
        'ToolStripStatusLabelUpdateRequired
        '
        Me.ToolStripStatusLabelUpdateRequired.AutoToolTip = True
        Me.ToolStripStatusLabelUpdateRequired.BackColor = System.Drawing.Color.DodgerBlue
        resources.ApplyResources(Me.ToolStripStatusLabelUpdateRequired, "ToolStripStatusLabelUpdateRequired")
        Me.ToolStripStatusLabelUpdateRequired.ForeColor = System.Drawing.Color.Green
        Me.ToolStripStatusLabelUpdateRequired.Name = "ToolStripStatusLabelUpdateRequired"
        '
        'ToolStripStatusLabelVersion
        '
        Me.ToolStripStatusLabelVersion.Name = "ToolStripStatusLabelVersion"
        resources.ApplyResources(Me.ToolStripStatusLabelVersion, "ToolStripStatusLabelVersion")
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        resources.ApplyResources(Me.ToolStripProgressBar1, "ToolStripProgressBar1")
        '
        'ComboItemKalender
        '
        resources.ApplyResources(Me.ComboItemKalender, "ComboItemKalender")
        '
        'ComboItemHilfe
        '
        resources.ApplyResources(Me.ComboItemHilfe, "ComboItemHilfe")
        '
        'ComboItemMeldungen
        '
        resources.ApplyResources(Me.ComboItemMeldungen, "ComboItemMeldungen")
        '
        'ComboItemRezeptliste
        '
        resources.ApplyResources(Me.ComboItemRezeptliste, "ComboItemRezeptliste")
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerReportsProgress = True
        '
        'ItemContainer2
        '
        Me.ItemContainer2.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer2.ItemSpacing = 0
        Me.ItemContainer2.Name = "ItemContainer2"
        Me.ItemContainer2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer3, Me.GalleryContainer1})
        Me.ItemContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer3
        '
        Me.ItemContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer3.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer3.Name = "ItemContainer3"
        Me.ItemContainer3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem11, Me.ButtonItem12, Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem16})
        Me.ItemContainer3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem11
        '
        Me.ButtonItem11.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem11.Image = CType(resources.GetObject("ButtonItem11.Image"), System.Drawing.Image)
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem11, "ButtonItem11")
        '
        'ButtonItem12
        '
        Me.ButtonItem12.BeginGroup = True
        Me.ButtonItem12.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem12.Image = CType(resources.GetObject("ButtonItem12.Image"), System.Drawing.Image)
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem12, "ButtonItem12")
        '
        'ButtonItem14
        '
        Me.ButtonItem14.BeginGroup = True
        Me.ButtonItem14.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem14.Image = CType(resources.GetObject("ButtonItem14.Image"), System.Drawing.Image)
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem14, "ButtonItem14")
        '
        'ButtonItem15
        '
        Me.ButtonItem15.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem15.Image = CType(resources.GetObject("ButtonItem15.Image"), System.Drawing.Image)
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem15, "ButtonItem15")
        '
        'ButtonItem16
        '
        Me.ButtonItem16.BeginGroup = True
        Me.ButtonItem16.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem16.Image = CType(resources.GetObject("ButtonItem16.Image"), System.Drawing.Image)
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem16, "ButtonItem16")
        '
        'GalleryContainer1
        '
        Me.GalleryContainer1.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer1.EnableGalleryPopup = False
        Me.GalleryContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer1.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer1.MultiLine = False
        Me.GalleryContainer1.Name = "GalleryContainer1"
        Me.GalleryContainer1.PopupUsesStandardScrollbars = False
        Me.GalleryContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.labelItem8, Me.ButtonItem17, Me.ButtonItem18, Me.ButtonItem19, Me.ButtonItem20})
        Me.GalleryContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'labelItem8
        '
        Me.labelItem8.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.labelItem8.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.labelItem8.CanCustomize = False
        Me.labelItem8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labelItem8.Name = "labelItem8"
        Me.labelItem8.PaddingBottom = 2
        Me.labelItem8.PaddingTop = 2
        Me.labelItem8.Stretch = True
        resources.ApplyResources(Me.labelItem8, "labelItem8")
        '
        'ButtonItem17
        '
        Me.ButtonItem17.Name = "ButtonItem17"
        resources.ApplyResources(Me.ButtonItem17, "ButtonItem17")
        '
        'ButtonItem18
        '
        Me.ButtonItem18.Name = "ButtonItem18"
        resources.ApplyResources(Me.ButtonItem18, "ButtonItem18")
        '
        'ButtonItem19
        '
        Me.ButtonItem19.Name = "ButtonItem19"
        resources.ApplyResources(Me.ButtonItem19, "ButtonItem19")
        '
        'ButtonItem20
        '
        Me.ButtonItem20.Name = "ButtonItem20"
        resources.ApplyResources(Me.ButtonItem20, "ButtonItem20")
        '
        'ItemContainer4
        '
        Me.ItemContainer4.BackgroundStyle.Class = "RibbonFileMenuBottomContainer"
        Me.ItemContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer4.HorizontalItemAlignment = DevComponents.DotNetBar.eHorizontalItemsAlignment.Right
        Me.ItemContainer4.Name = "ItemContainer4"
        Me.ItemContainer4.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem21, Me.ButtonItem22})
        Me.ItemContainer4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem21
        '
        Me.ButtonItem21.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem21.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem21.Image = CType(resources.GetObject("ButtonItem21.Image"), System.Drawing.Image)
        Me.ButtonItem21.Name = "ButtonItem21"
        Me.ButtonItem21.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem21, "ButtonItem21")
        '
        'ButtonItem22
        '
        Me.ButtonItem22.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem22.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonItem22.Image = CType(resources.GetObject("ButtonItem22.Image"), System.Drawing.Image)
        Me.ButtonItem22.Name = "ButtonItem22"
        Me.ButtonItem22.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem22, "ButtonItem22")
        '
        'StyleChangedCommand
        '
        Me.StyleChangedCommand.Name = "StyleChangedCommand"
        '
        'RibbonStateCommand
        '
        Me.RibbonStateCommand.Name = "RibbonStateCommand"
        '
        'GalleryContainer2
        '
        Me.GalleryContainer2.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer2.EnableGalleryPopup = False
        Me.GalleryContainer2.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer2.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer2.MultiLine = False
        Me.GalleryContainer2.Name = "GalleryContainer2"
        Me.GalleryContainer2.PopupUsesStandardScrollbars = False
        Me.GalleryContainer2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem1
        '
        Me.LabelItem1.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem1.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem1.CanCustomize = False
        Me.LabelItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem1.Name = "LabelItem1"
        '
        'GalleryContainer3
        '
        Me.GalleryContainer3.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer3.EnableGalleryPopup = False
        Me.GalleryContainer3.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer3.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer3.MultiLine = False
        Me.GalleryContainer3.Name = "GalleryContainer3"
        Me.GalleryContainer3.PopupUsesStandardScrollbars = False
        Me.GalleryContainer3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem2
        '
        Me.LabelItem2.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem2.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem2.CanCustomize = False
        Me.LabelItem2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem2.Name = "LabelItem2"
        '
        'GalleryContainer4
        '
        Me.GalleryContainer4.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer4.EnableGalleryPopup = False
        Me.GalleryContainer4.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer4.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer4.MultiLine = False
        Me.GalleryContainer4.Name = "GalleryContainer4"
        Me.GalleryContainer4.PopupUsesStandardScrollbars = False
        Me.GalleryContainer4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem3
        '
        Me.LabelItem3.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem3.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem3.CanCustomize = False
        Me.LabelItem3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem3.Name = "LabelItem3"
        '
        'ButtonItemAbout
        '
        Me.ButtonItemAbout.Image = My.Resources.Resources.information
        Me.ButtonItemAbout.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemAbout.Name = "ButtonItemAbout"
        resources.ApplyResources(Me.ButtonItemAbout, "ButtonItemAbout")
        '
        'ItemContainer7
        '
        Me.ItemContainer7.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer7.ItemSpacing = 0
        Me.ItemContainer7.Name = "ItemContainer7"
        Me.ItemContainer7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer8})
        Me.ItemContainer7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer8
        '
        Me.ItemContainer8.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer8.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer8.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer8.Name = "ItemContainer8"
        Me.ItemContainer8.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GalleryContainer5
        '
        Me.GalleryContainer5.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer5.EnableGalleryPopup = False
        Me.GalleryContainer5.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer5.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer5.MultiLine = False
        Me.GalleryContainer5.Name = "GalleryContainer5"
        Me.GalleryContainer5.PopupUsesStandardScrollbars = False
        Me.GalleryContainer5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem4
        '
        Me.LabelItem4.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem4.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem4.CanCustomize = False
        Me.LabelItem4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem4.Name = "LabelItem4"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerColorTint = System.Drawing.Color.White
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Metro
        Me.StyleManager1.MetroColorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(System.Drawing.Color.White, System.Drawing.Color.SteelBlue)
        '
        'SuperTabControl1
        '
        resources.ApplyResources(Me.SuperTabControl1, "SuperTabControl1")
        Me.SuperTabControl1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.ControlBox.Visible = False
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl1.ItemPadding.Left = 6
        Me.SuperTabControl1.ItemPadding.Right = 4
        Me.SuperTabControl1.ItemPadding.Top = 4
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = False
        Me.SuperTabControl1.SelectedTabIndex = 6
        Me.SuperTabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.SuperTabControl1.TabHorizontalSpacing = 16
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4, Me.ButtonItem33, Me.ButtonItem34})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl1.TabVerticalSpacing = 8
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopRight
        Me.SuperTabControlPanel1.Controls.Add(Me.ListBoxDTAFiles)
        resources.ApplyResources(Me.SuperTabControlPanel1, "SuperTabControlPanel1")
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'ListBoxDTAFiles
        '
        Me.ListBoxDTAFiles.FormattingEnabled = True
        resources.ApplyResources(Me.ListBoxDTAFiles, "ListBoxDTAFiles")
        Me.ListBoxDTAFiles.Name = "ListBoxDTAFiles"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.KeyTips = "R"
        Me.SuperTabItem1.Name = "SuperTabItem1"
        resources.ApplyResources(Me.SuperTabItem1, "SuperTabItem1")
        '
        'SuperTabControlPanel3
        '
        resources.ApplyResources(Me.SuperTabControlPanel3, "SuperTabControlPanel3")
        Me.SuperTabControlPanel3.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopRight
        Me.SuperTabControlPanel3.Controls.Add(Me.ListViewExAusfallrechnungen)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'ListViewExAusfallrechnungen
        '
        Me.ListViewExAusfallrechnungen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ListViewExAusfallrechnungen.Border.Class = "ListViewBorder"
        Me.ListViewExAusfallrechnungen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ListViewExAusfallrechnungen.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.ListViewExAusfallrechnungen, "ListViewExAusfallrechnungen")
        Me.ListViewExAusfallrechnungen.ForeColor = System.Drawing.Color.Black
        Me.ListViewExAusfallrechnungen.GridLines = True
        Me.ListViewExAusfallrechnungen.LargeImageList = Me.ImageListLarge
        Me.ListViewExAusfallrechnungen.Name = "ListViewExAusfallrechnungen"
        Me.ListViewExAusfallrechnungen.UseCompatibleStateImageBehavior = False
        '
        'ImageListLarge
        '
        Me.ImageListLarge.ImageStream = CType(resources.GetObject("ImageListLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListLarge.Images.SetKeyName(0, "file_extension_rtf.png")
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.KeyTips = "P"
        Me.SuperTabItem3.Name = "SuperTabItem3"
        resources.ApplyResources(Me.SuperTabItem3, "SuperTabItem3")
        '
        'SuperTabControlPanel2
        '
        resources.ApplyResources(Me.SuperTabControlPanel2, "SuperTabControlPanel2")
        Me.SuperTabControlPanel2.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopRight
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.KeyTips = "N"
        Me.SuperTabItem2.Name = "SuperTabItem2"
        resources.ApplyResources(Me.SuperTabItem2, "SuperTabItem2")
        '
        'SuperTabControlPanel4
        '
        resources.ApplyResources(Me.SuperTabControlPanel4, "SuperTabControlPanel4")
        Me.SuperTabControlPanel4.BackgroundImagePosition = DevComponents.DotNetBar.eStyleBackgroundImage.TopRight
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.KeyTips = "H"
        Me.SuperTabItem4.Name = "SuperTabItem4"
        resources.ApplyResources(Me.SuperTabItem4, "SuperTabItem4")
        '
        'ButtonItem33
        '
        Me.ButtonItem33.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem33.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonItem33.Image = CType(resources.GetObject("ButtonItem33.Image"), System.Drawing.Image)
        Me.ButtonItem33.ImagePaddingHorizontal = 18
        Me.ButtonItem33.ImagePaddingVertical = 10
        Me.ButtonItem33.KeyTips = "T"
        Me.ButtonItem33.Name = "ButtonItem33"
        Me.ButtonItem33.Stretch = True
        resources.ApplyResources(Me.ButtonItem33, "ButtonItem33")
        '
        'ButtonItem34
        '
        Me.ButtonItem34.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem34.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonItem34.Image = CType(resources.GetObject("ButtonItem34.Image"), System.Drawing.Image)
        Me.ButtonItem34.ImagePaddingHorizontal = 18
        Me.ButtonItem34.ImagePaddingVertical = 10
        Me.ButtonItem34.KeyTips = "X"
        Me.ButtonItem34.Name = "ButtonItem34"
        Me.ButtonItem34.Stretch = True
        resources.ApplyResources(Me.ButtonItem34, "ButtonItem34")
        '
        'ApplicationButton1
        '
        Me.ApplicationButton1.AutoExpandOnClick = True
        Me.ApplicationButton1.CanCustomize = False
        Me.ApplicationButton1.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton1.Image = CType(resources.GetObject("ApplicationButton1.Image"), System.Drawing.Image)
        Me.ApplicationButton1.ImagePaddingHorizontal = 2
        Me.ApplicationButton1.ImagePaddingVertical = 2
        Me.ApplicationButton1.Name = "ApplicationButton1"
        Me.ApplicationButton1.ShowSubItems = False
        Me.ApplicationButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer1})
        resources.ApplyResources(Me.ApplicationButton1, "ApplicationButton1")
        '
        'ItemContainer1
        '
        Me.ItemContainer1.BackgroundStyle.Class = "RibbonFileMenuContainer"
        Me.ItemContainer1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer5})
        Me.ItemContainer1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer5
        '
        Me.ItemContainer5.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer5.ItemSpacing = 0
        Me.ItemContainer5.Name = "ItemContainer5"
        Me.ItemContainer5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem1
        '
        Me.ButtonItem1.Name = "ButtonItem1"
        resources.ApplyResources(Me.ButtonItem1, "ButtonItem1")
        '
        'ButtonItem23
        '
        Me.ButtonItem23.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem23.Image = CType(resources.GetObject("ButtonItem23.Image"), System.Drawing.Image)
        Me.ButtonItem23.Name = "ButtonItem23"
        Me.ButtonItem23.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem23, "ButtonItem23")
        '
        'ButtonItem24
        '
        Me.ButtonItem24.BeginGroup = True
        Me.ButtonItem24.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem24.Image = CType(resources.GetObject("ButtonItem24.Image"), System.Drawing.Image)
        Me.ButtonItem24.Name = "ButtonItem24"
        Me.ButtonItem24.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem24, "ButtonItem24")
        '
        'GalleryContainer6
        '
        Me.GalleryContainer6.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer6.EnableGalleryPopup = False
        Me.GalleryContainer6.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer6.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer6.MultiLine = False
        Me.GalleryContainer6.Name = "GalleryContainer6"
        Me.GalleryContainer6.PopupUsesStandardScrollbars = False
        Me.GalleryContainer6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem5
        '
        Me.LabelItem5.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem5.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem5.CanCustomize = False
        Me.LabelItem5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem5.Name = "LabelItem5"
        '
        'ApplicationButton2
        '
        Me.ApplicationButton2.AutoExpandOnClick = True
        Me.ApplicationButton2.CanCustomize = False
        Me.ApplicationButton2.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton2.Image = CType(resources.GetObject("ApplicationButton2.Image"), System.Drawing.Image)
        Me.ApplicationButton2.ImagePaddingHorizontal = 2
        Me.ApplicationButton2.ImagePaddingVertical = 2
        Me.ApplicationButton2.Name = "ApplicationButton2"
        Me.ApplicationButton2.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton2, "ApplicationButton2")
        '
        'ItemContainer9
        '
        Me.ItemContainer9.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer9.ItemSpacing = 0
        Me.ItemContainer9.Name = "ItemContainer9"
        Me.ItemContainer9.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer10})
        Me.ItemContainer9.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer10
        '
        Me.ItemContainer10.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer10.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer10.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer10.Name = "ItemContainer10"
        Me.ItemContainer10.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7, Me.ButtonItem8, Me.ButtonItem9})
        Me.ItemContainer10.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem7
        '
        Me.ButtonItem7.BeginGroup = True
        Me.ButtonItem7.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem7.Image = CType(resources.GetObject("ButtonItem7.Image"), System.Drawing.Image)
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem7, "ButtonItem7")
        '
        'ButtonItem8
        '
        Me.ButtonItem8.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem8.Image = CType(resources.GetObject("ButtonItem8.Image"), System.Drawing.Image)
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem8, "ButtonItem8")
        '
        'ButtonItem9
        '
        Me.ButtonItem9.BeginGroup = True
        Me.ButtonItem9.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem9.Image = CType(resources.GetObject("ButtonItem9.Image"), System.Drawing.Image)
        Me.ButtonItem9.Name = "ButtonItem9"

    End Sub
End Class
