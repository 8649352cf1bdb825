Partial Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'NOTA BENE: Il codice che segue è richiesto da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.ButtonItem9.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem9, "ButtonItem9")
        Me.GalleryContainer7.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer7.EnableGalleryPopup = False
        Me.GalleryContainer7.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer7.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer7.MultiLine = False
        Me.GalleryContainer7.Name = "GalleryContainer7"
        Me.GalleryContainer7.PopupUsesStandardScrollbars = False
        Me.GalleryContainer7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelItem6.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem6.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem6.CanCustomize = False
        Me.LabelItem6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem6.Name = "LabelItem6"
        '
        'SuperValidatorTextbaustein
        '
        Me.SuperValidatorTextbaustein.ContainerControl = Me
        Me.SuperValidatorTextbaustein.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidatorTextbaustein.Highlighter = Me.Highlighter1
        Me.SuperValidatorTextbaustein.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator2
        '
        resources.ApplyResources(Me.RequiredFieldValidator2, "RequiredFieldValidator2")
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator1
        '
        resources.ApplyResources(Me.RequiredFieldValidator1, "RequiredFieldValidator1")
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ApplicationButton3
        '
        Me.ApplicationButton3.AutoExpandOnClick = True
        Me.ApplicationButton3.CanCustomize = False
        Me.ApplicationButton3.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton3.Image = CType(resources.GetObject("ApplicationButton3.Image"), System.Drawing.Image)
        Me.ApplicationButton3.ImagePaddingHorizontal = 2
        Me.ApplicationButton3.ImagePaddingVertical = 2
        Me.ApplicationButton3.Name = "ApplicationButton3"
        Me.ApplicationButton3.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton3, "ApplicationButton3")
        '
        'ItemContainer11
        '
        Me.ItemContainer11.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer11.ItemSpacing = 0
        Me.ItemContainer11.Name = "ItemContainer11"
        Me.ItemContainer11.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer12})
        Me.ItemContainer11.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer12
        '
        Me.ItemContainer12.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer12.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer12.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer12.Name = "ItemContainer12"
        Me.ItemContainer12.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem10, Me.ButtonItem13, Me.ButtonItem25})
        Me.ItemContainer12.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem10
        '
        Me.ButtonItem10.BeginGroup = True
        Me.ButtonItem10.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem10.Image = CType(resources.GetObject("ButtonItem10.Image"), System.Drawing.Image)
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem10, "ButtonItem10")
        '
        'ButtonItem13
        '
        Me.ButtonItem13.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem13.Image = CType(resources.GetObject("ButtonItem13.Image"), System.Drawing.Image)
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem13, "ButtonItem13")
        '
        'ButtonItem25
        '
        Me.ButtonItem25.BeginGroup = True
        Me.ButtonItem25.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem25.Image = CType(resources.GetObject("ButtonItem25.Image"), System.Drawing.Image)
        Me.ButtonItem25.Name = "ButtonItem25"
        Me.ButtonItem25.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem25, "ButtonItem25")
        '
        'GalleryContainer8
        '
        Me.GalleryContainer8.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer8.EnableGalleryPopup = False
        Me.GalleryContainer8.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer8.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer8.MultiLine = False
        Me.GalleryContainer8.Name = "GalleryContainer8"
        Me.GalleryContainer8.PopupUsesStandardScrollbars = False
        Me.GalleryContainer8.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem7
        '
        Me.LabelItem7.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem7.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem7.CanCustomize = False
        Me.LabelItem7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem7.Name = "LabelItem7"
        '
        'ApplicationButton4
        '
        Me.ApplicationButton4.AutoExpandOnClick = True
        Me.ApplicationButton4.CanCustomize = False
        Me.ApplicationButton4.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton4.Image = CType(resources.GetObject("ApplicationButton4.Image"), System.Drawing.Image)
        Me.ApplicationButton4.ImagePaddingHorizontal = 2
        Me.ApplicationButton4.ImagePaddingVertical = 2
        Me.ApplicationButton4.Name = "ApplicationButton4"
        Me.ApplicationButton4.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton4, "ApplicationButton4")
        '
        'ItemContainer13
        '
        Me.ItemContainer13.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer13.ItemSpacing = 0
        Me.ItemContainer13.Name = "ItemContainer13"
        Me.ItemContainer13.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer14})
        Me.ItemContainer13.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer14
        '
        Me.ItemContainer14.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer14.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer14.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer14.Name = "ItemContainer14"
        Me.ItemContainer14.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem26, Me.ButtonItem27})
        Me.ItemContainer14.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem26
        '
        Me.ButtonItem26.BeginGroup = True
        Me.ButtonItem26.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem26.Image = CType(resources.GetObject("ButtonItem26.Image"), System.Drawing.Image)
        Me.ButtonItem26.Name = "ButtonItem26"
        Me.ButtonItem26.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem26, "ButtonItem26")
        '
        'ButtonItem27
        '
        Me.ButtonItem27.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem27.Image = CType(resources.GetObject("ButtonItem27.Image"), System.Drawing.Image)
        Me.ButtonItem27.Name = "ButtonItem27"
        Me.ButtonItem27.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem27, "ButtonItem27")
        '
        'GalleryContainer9
        '
        Me.GalleryContainer9.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer9.EnableGalleryPopup = False
        Me.GalleryContainer9.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer9.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer9.MultiLine = False
        Me.GalleryContainer9.Name = "GalleryContainer9"
        Me.GalleryContainer9.PopupUsesStandardScrollbars = False
        Me.GalleryContainer9.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem9
        '
        Me.LabelItem9.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem9.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem9.CanCustomize = False
        Me.LabelItem9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem9.Name = "LabelItem9"
        '
        'TabGroupVerordnungen
        '
        resources.ApplyResources(Me.TabGroupVerordnungen, "TabGroupVerordnungen")
        Me.TabGroupVerordnungen.Name = "TabGroupVerordnungen"
        Me.TabGroupVerordnungen.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.TabGroupVerordnungen.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.TabGroupVerordnungen.Style.BackColorGradientAngle = 90
        Me.TabGroupVerordnungen.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TabGroupVerordnungen.Style.BorderBottomWidth = 1
        Me.TabGroupVerordnungen.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.TabGroupVerordnungen.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TabGroupVerordnungen.Style.BorderLeftWidth = 1
        Me.TabGroupVerordnungen.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TabGroupVerordnungen.Style.BorderRightWidth = 1
        Me.TabGroupVerordnungen.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TabGroupVerordnungen.Style.BorderTopWidth = 1
        Me.TabGroupVerordnungen.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TabGroupVerordnungen.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.TabGroupVerordnungen.Style.TextColor = System.Drawing.Color.White
        Me.TabGroupVerordnungen.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.TabGroupVerordnungen.Style.TextShadowColor = System.Drawing.Color.Black
        Me.TabGroupVerordnungen.Style.TextShadowOffset = New System.Drawing.Point(1, 1)
        '
        'RibbonTabItemGroup1
        '
        Me.RibbonTabItemGroup1.Color = DevComponents.DotNetBar.eRibbonTabGroupColor.Red
        resources.ApplyResources(Me.RibbonTabItemGroup1, "RibbonTabItemGroup1")
        Me.RibbonTabItemGroup1.Name = "RibbonTabItemGroup1"
        Me.RibbonTabItemGroup1.Style.BackColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(148, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(144, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BackColorGradientAngle = 90
        Me.RibbonTabItemGroup1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderBottomWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderColor = System.Drawing.Color.FromArgb(CType(CType(154, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.RibbonTabItemGroup1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderLeftWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderRightWidth = 1
        Me.RibbonTabItemGroup1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.RibbonTabItemGroup1.Style.BorderTopWidth = 1
        Me.RibbonTabItemGroup1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonTabItemGroup1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.RibbonTabItemGroup1.Style.TextColor = System.Drawing.Color.White
        Me.RibbonTabItemGroup1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.RibbonTabItemGroup1.Style.TextShadowColor = System.Drawing.Color.Black
        Me.RibbonTabItemGroup1.Style.TextShadowOffset = New System.Drawing.Point(1, 1)
        '
        'ApplicationButton5
        '
        Me.ApplicationButton5.AutoExpandOnClick = True
        Me.ApplicationButton5.CanCustomize = False
        Me.ApplicationButton5.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton5.Image = CType(resources.GetObject("ApplicationButton5.Image"), System.Drawing.Image)
        Me.ApplicationButton5.ImagePaddingHorizontal = 2
        Me.ApplicationButton5.ImagePaddingVertical = 2
        Me.ApplicationButton5.Name = "ApplicationButton5"
        Me.ApplicationButton5.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton5, "ApplicationButton5")
        '
        'ItemContainer15
        '
        Me.ItemContainer15.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer15.ItemSpacing = 0
        Me.ItemContainer15.Name = "ItemContainer15"
        Me.ItemContainer15.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer16})
        Me.ItemContainer15.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer16
        '
        Me.ItemContainer16.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer16.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer16.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer16.Name = "ItemContainer16"
        Me.ItemContainer16.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GalleryContainer10
        '
        Me.GalleryContainer10.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer10.EnableGalleryPopup = False
        Me.GalleryContainer10.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer10.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer10.MultiLine = False
        Me.GalleryContainer10.Name = "GalleryContainer10"
        Me.GalleryContainer10.PopupUsesStandardScrollbars = False
        Me.GalleryContainer10.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem10
        '
        Me.LabelItem10.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem10.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem10.CanCustomize = False
        Me.LabelItem10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem10.Name = "LabelItem10"
        '
        'ButtonItemUpdateVersion
        '
        Me.ButtonItemUpdateVersion.Name = "ButtonItemUpdateVersion"
        resources.ApplyResources(Me.ButtonItemUpdateVersion, "ButtonItemUpdateVersion")
        '
        'TextBoxItemVersionUpdate
        '
        Me.TextBoxItemVersionUpdate.Name = "TextBoxItemVersionUpdate"
        Me.TextBoxItemVersionUpdate.WatermarkColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.TextBoxItemVersionUpdate, "TextBoxItemVersionUpdate")
        '
        'ApplicationButton6
        '
        Me.ApplicationButton6.AutoExpandOnClick = True
        Me.ApplicationButton6.CanCustomize = False
        Me.ApplicationButton6.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton6.Image = CType(resources.GetObject("ApplicationButton6.Image"), System.Drawing.Image)
        Me.ApplicationButton6.ImagePaddingHorizontal = 2
        Me.ApplicationButton6.ImagePaddingVertical = 2
        Me.ApplicationButton6.Name = "ApplicationButton6"
        Me.ApplicationButton6.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton6, "ApplicationButton6")
        '
        'ItemContainer17
        '
        Me.ItemContainer17.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer17.ItemSpacing = 0
        Me.ItemContainer17.Name = "ItemContainer17"
        Me.ItemContainer17.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer18})
        Me.ItemContainer17.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer18
        '
        Me.ItemContainer18.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer18.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer18.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer18.Name = "ItemContainer18"
        Me.ItemContainer18.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GalleryContainer11
        '
        Me.GalleryContainer11.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer11.EnableGalleryPopup = False
        Me.GalleryContainer11.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer11.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer11.MultiLine = False
        Me.GalleryContainer11.Name = "GalleryContainer11"
        Me.GalleryContainer11.PopupUsesStandardScrollbars = False
        Me.GalleryContainer11.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem11
        '
        Me.LabelItem11.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem11.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem11.CanCustomize = False
        Me.LabelItem11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem11.Name = "LabelItem11"
        '
        'ApplicationButton7
        '
        Me.ApplicationButton7.AutoExpandOnClick = True
        Me.ApplicationButton7.CanCustomize = False
        Me.ApplicationButton7.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton7.Image = CType(resources.GetObject("ApplicationButton7.Image"), System.Drawing.Image)
        Me.ApplicationButton7.ImagePaddingHorizontal = 2
        Me.ApplicationButton7.ImagePaddingVertical = 2
        Me.ApplicationButton7.Name = "ApplicationButton7"
        Me.ApplicationButton7.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton7, "ApplicationButton7")
        '
        'ItemContainer19
        '
        Me.ItemContainer19.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer19.ItemSpacing = 0
        Me.ItemContainer19.Name = "ItemContainer19"
        Me.ItemContainer19.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer20})
        Me.ItemContainer19.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer20
        '
        Me.ItemContainer20.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer20.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer20.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer20.Name = "ItemContainer20"
        Me.ItemContainer20.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GalleryContainer12
        '
        Me.GalleryContainer12.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer12.EnableGalleryPopup = False
        Me.GalleryContainer12.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer12.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer12.MultiLine = False
        Me.GalleryContainer12.Name = "GalleryContainer12"
        Me.GalleryContainer12.PopupUsesStandardScrollbars = False
        Me.GalleryContainer12.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem12
        '
        Me.LabelItem12.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem12.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem12.CanCustomize = False
        Me.LabelItem12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem12.Name = "LabelItem12"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.BackColor = System.Drawing.Color.DimGray
        Me.RibbonControl1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel6)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel8)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel7)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel5)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.DataBindings.Add(New System.Windows.Forms.Binding("Expanded", My.MySettings.Default, "MenuExpanded", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.RibbonControl1, "RibbonControl1")
        Me.RibbonControl1.Expanded = My.MySettings.Default.MenuExpanded
        Me.RibbonControl1.ForeColor = System.Drawing.Color.Black
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.buttonFile, Me.RibbonTabItem4, Me.RibbonTabBenutzer, Me.RibbonTabItem1, Me.RibbonTabItemHMV, Me.RibbonTabItemDTA, Me.RibbonTabItem2, Me.RibbonTabItemKassenbuch, Me.ButtonItemHMK, Me.RibbonTabItem3, Me.ButtonItemAnsichten, Me.ButtonItemDebug, Me.buttonStyle, Me.LabelItemLizenzHeader, Me.SwitchButtonItemMenu, Me.ButtonItemFeedback})
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.QuickToolbarItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.QatCustomizeItem1})
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonControl1.SystemText.MaximizeRibbonText = resources.GetString("RibbonControl1.SystemText.MaximizeRibbonText")
        Me.RibbonControl1.SystemText.MinimizeRibbonText = resources.GetString("RibbonControl1.SystemText.MinimizeRibbonText")
        Me.RibbonControl1.SystemText.QatAddItemText = resources.GetString("RibbonControl1.SystemText.QatAddItemText")
        Me.RibbonControl1.SystemText.QatCustomizeMenuLabel = resources.GetString("RibbonControl1.SystemText.QatCustomizeMenuLabel")
        Me.RibbonControl1.SystemText.QatCustomizeText = resources.GetString("RibbonControl1.SystemText.QatCustomizeText")
        Me.RibbonControl1.SystemText.QatDialogAddButton = resources.GetString("RibbonControl1.SystemText.QatDialogAddButton")
        Me.RibbonControl1.SystemText.QatDialogCancelButton = resources.GetString("RibbonControl1.SystemText.QatDialogCancelButton")
        Me.RibbonControl1.SystemText.QatDialogCaption = resources.GetString("RibbonControl1.SystemText.QatDialogCaption")
        Me.RibbonControl1.SystemText.QatDialogCategoriesLabel = resources.GetString("RibbonControl1.SystemText.QatDialogCategoriesLabel")
        Me.RibbonControl1.SystemText.QatDialogOkButton = resources.GetString("RibbonControl1.SystemText.QatDialogOkButton")
        Me.RibbonControl1.SystemText.QatDialogPlacementCheckbox = resources.GetString("RibbonControl1.SystemText.QatDialogPlacementCheckbox")
        Me.RibbonControl1.SystemText.QatDialogRemoveButton = resources.GetString("RibbonControl1.SystemText.QatDialogRemoveButton")
        Me.RibbonControl1.SystemText.QatPlaceAboveRibbonText = resources.GetString("RibbonControl1.SystemText.QatPlaceAboveRibbonText")
        Me.RibbonControl1.SystemText.QatPlaceBelowRibbonText = resources.GetString("RibbonControl1.SystemText.QatPlaceBelowRibbonText")
        Me.RibbonControl1.SystemText.QatRemoveItemText = resources.GetString("RibbonControl1.SystemText.QatRemoveItemText")
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabGroups.AddRange(New DevComponents.DotNetBar.RibbonTabItemGroup() {Me.RibbonTabItemGroup1, Me.TabGroupVerordnungen})
        '
        'RibbonPanel1
        '
        Me.RibbonPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel1.Controls.Add(Me.RibbonBarAbrechnung)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBarPersonen)
        resources.ApplyResources(Me.RibbonPanel1, "RibbonPanel1")
        Me.RibbonPanel1.Name = "RibbonPanel1"
        Me.RibbonPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBarAbrechnung
        '
        Me.RibbonBarAbrechnung.AutoOverflowEnabled = True
        Me.RibbonBarAbrechnung.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarAbrechnung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarAbrechnung.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBarAbrechnung, "RibbonBarAbrechnung")
        Me.RibbonBarAbrechnung.DragDropSupport = True
        Me.RibbonBarAbrechnung.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemVergSaetze, Me.ButtonItemDatenAnnahme, Me.ButtonItemKK, Me.ButtonItemForm})
        Me.RibbonBarAbrechnung.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBarAbrechnung.Name = "RibbonBarAbrechnung"
        Me.RibbonBarAbrechnung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarAbrechnung.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarAbrechnung.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemVergSaetze
        '
        Me.ButtonItemVergSaetze.Image = My.Resources.Resources.v_saetze
        Me.ButtonItemVergSaetze.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemVergSaetze.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemVergSaetze.Name = "ButtonItemVergSaetze"
        Me.ButtonItemVergSaetze.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemVergSaetze, "ButtonItemVergSaetze")
        '
        'ButtonItemDatenAnnahme
        '
        Me.ButtonItemDatenAnnahme.Image = My.Resources.Resources.datenstellen
        Me.ButtonItemDatenAnnahme.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemDatenAnnahme.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemDatenAnnahme.Name = "ButtonItemDatenAnnahme"
        Me.ButtonItemDatenAnnahme.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemDatenAnnahme, "ButtonItemDatenAnnahme")
        '
        'ButtonItemKK
        '
        Me.ButtonItemKK.Image = My.Resources.Resources.kassen
        Me.ButtonItemKK.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemKK.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemKK.Name = "ButtonItemKK"
        Me.ButtonItemKK.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemKK, "ButtonItemKK")
        '
        'ButtonItemForm
        '
        Me.ButtonItemForm.Image = My.Resources.Resources.document_layout
        Me.ButtonItemForm.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemForm.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemForm.Name = "ButtonItemForm"
        Me.ButtonItemForm.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemForm, "ButtonItemForm")
        Me.ButtonItemForm.Visible = False
        '
        'RibbonBarPersonen
        '
        Me.RibbonBarPersonen.AutoOverflowEnabled = True
        Me.RibbonBarPersonen.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarPersonen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarPersonen.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBarPersonen, "RibbonBarPersonen")
        Me.RibbonBarPersonen.DragDropSupport = True
        Me.RibbonBarPersonen.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemAerzte, Me.ButtonItemPatienten, Me.ButtonItemEGK})
        Me.RibbonBarPersonen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBarPersonen.Name = "RibbonBarPersonen"
        Me.RibbonBarPersonen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarPersonen.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarPersonen.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemAerzte
        '
        Me.ButtonItemAerzte.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItemAerzte.Image = My.Resources.Resources.aerzte
        Me.ButtonItemAerzte.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemAerzte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemAerzte.Name = "ButtonItemAerzte"
        Me.ButtonItemAerzte.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemAerzte, "ButtonItemAerzte")
        '
        'ButtonItemPatienten
        '
        Me.ButtonItemPatienten.Image = My.Resources.Resources.patienten
        Me.ButtonItemPatienten.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemPatienten.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemPatienten.Name = "ButtonItemPatienten"
        Me.ButtonItemPatienten.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemPatienten, "ButtonItemPatienten")
        '
        'ButtonItemEGK
        '
        Me.ButtonItemEGK.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItemEGK.Image = My.Resources.Resources.card_chip_gold
        Me.ButtonItemEGK.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemEGK.Name = "ButtonItemEGK"
        Me.ButtonItemEGK.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemEGK, "ButtonItemEGK")
        Me.ButtonItemEGK.Visible = False
        '
        'RibbonPanel2
        '
        Me.RibbonPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar9)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar2)
        resources.ApplyResources(Me.RibbonPanel2, "RibbonPanel2")
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBar9
        '
        Me.RibbonBar9.AutoOverflowEnabled = True
        Me.RibbonBar9.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar9.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar9, "RibbonBar9")
        Me.RibbonBar9.DragDropSupport = True
        Me.RibbonBar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemKodatImport, Me.ButtonItemKodatVisualize})
        Me.RibbonBar9.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar9.Name = "RibbonBar9"
        Me.RibbonBar9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar9.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar9.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemKodatImport
        '
        Me.ButtonItemKodatImport.Image = My.Resources.Resources.mysql_wizard
        Me.ButtonItemKodatImport.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemKodatImport.Name = "ButtonItemKodatImport"
        Me.ButtonItemKodatImport.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemKodatImport, "ButtonItemKodatImport")
        '
        'ButtonItemKodatVisualize
        '
        Me.ButtonItemKodatVisualize.Image = My.Resources.Resources.kodat
        Me.ButtonItemKodatVisualize.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemKodatVisualize.Name = "ButtonItemKodatVisualize"
        Me.ButtonItemKodatVisualize.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemKodatVisualize, "ButtonItemKodatVisualize")
        '
        'RibbonBar2
        '
        Me.RibbonBar2.AutoOverflowEnabled = True
        Me.RibbonBar2.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar2, "RibbonBar2")
        Me.RibbonBar2.DragDropSupport = True
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemKalender, Me.ButtonItemPatientenkartei, Me.ButtonItemEdit, Me.ButtonItem2RSAKeys, Me.ButtonItemDBCheck, Me.ButtonItem38, Me.ButtonItemTextBst, Me.ButtonItemArbeitszeitAuswertung})
        Me.RibbonBar2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar2.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar2.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemKalender
        '
        Me.ButtonItemKalender.Image = My.Resources.Resources.kalender
        Me.ButtonItemKalender.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemKalender.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemKalender.Name = "ButtonItemKalender"
        resources.ApplyResources(Me.ButtonItemKalender, "ButtonItemKalender")
        '
        'ButtonItemPatientenkartei
        '
        Me.ButtonItemPatientenkartei.Image = My.Resources.Resources.vcard_edit
        Me.ButtonItemPatientenkartei.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemPatientenkartei.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemPatientenkartei.Name = "ButtonItemPatientenkartei"
        resources.ApplyResources(Me.ButtonItemPatientenkartei, "ButtonItemPatientenkartei")
        '
        'ButtonItemEdit
        '
        Me.ButtonItemEdit.Image = My.Resources.Resources.text_large_cap
        Me.ButtonItemEdit.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemEdit.Name = "ButtonItemEdit"
        Me.ButtonItemEdit.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemEdit, "ButtonItemEdit")
        '
        'ButtonItem2RSAKeys
        '
        Me.ButtonItem2RSAKeys.Image = My.Resources.Resources.key
        Me.ButtonItem2RSAKeys.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem2RSAKeys.Name = "ButtonItem2RSAKeys"
        Me.ButtonItem2RSAKeys.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem2RSAKeys, "ButtonItem2RSAKeys")
        '
        'ButtonItemDBCheck
        '
        Me.ButtonItemDBCheck.Image = My.Resources.Resources.database_gear
        Me.ButtonItemDBCheck.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemDBCheck.Name = "ButtonItemDBCheck"
        resources.ApplyResources(Me.ButtonItemDBCheck, "ButtonItemDBCheck")
        Me.ButtonItemDBCheck.SubItemsExpandWidth = 14
        '
        'ButtonItem38
        '
        Me.ButtonItem38.Image = My.Resources.Resources.folder_explorer
        Me.ButtonItem38.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem38.Name = "ButtonItem38"
        resources.ApplyResources(Me.ButtonItem38, "ButtonItem38")
        Me.ButtonItem38.Stretch = True
        Me.ButtonItem38.SubItemsExpandWidth = 14
        '
        'ButtonItemTextBst
        '
        Me.ButtonItemTextBst.Image = CType(resources.GetObject("ButtonItemTextBst.Image"), System.Drawing.Image)
        Me.ButtonItemTextBst.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemTextBst.Name = "ButtonItemTextBst"
        Me.ButtonItemTextBst.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemTextBst, "ButtonItemTextBst")
        '
        'ButtonItemArbeitszeitAuswertung
        '
        Me.ButtonItemArbeitszeitAuswertung.Image = My.Resources.Resources.date_magnify
        Me.ButtonItemArbeitszeitAuswertung.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemArbeitszeitAuswertung.Name = "ButtonItemArbeitszeitAuswertung"
        Me.ButtonItemArbeitszeitAuswertung.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemArbeitszeitAuswertung, "ButtonItemArbeitszeitAuswertung")
        '
        'RibbonPanel6
        '
        Me.RibbonPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel6.Controls.Add(Me.RibbonBarKassenbuch)
        resources.ApplyResources(Me.RibbonPanel6, "RibbonPanel6")
        Me.RibbonPanel6.Name = "RibbonPanel6"
        Me.RibbonPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel6.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel6.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBarKassenbuch
        '
        Me.RibbonBarKassenbuch.AutoOverflowEnabled = True
        Me.RibbonBarKassenbuch.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarKassenbuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarKassenbuch.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBarKassenbuch, "RibbonBarKassenbuch")
        Me.RibbonBarKassenbuch.DragDropSupport = True
        Me.RibbonBarKassenbuch.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemOffenePosten, Me.ButtonItem40})
        Me.RibbonBarKassenbuch.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBarKassenbuch.Name = "RibbonBarKassenbuch"
        Me.RibbonBarKassenbuch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarKassenbuch.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarKassenbuch.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemOffenePosten
        '
        Me.ButtonItemOffenePosten.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItemOffenePosten.Image = My.Resources.Resources.cash_register_right
        Me.ButtonItemOffenePosten.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemOffenePosten.Name = "ButtonItemOffenePosten"
        resources.ApplyResources(Me.ButtonItemOffenePosten, "ButtonItemOffenePosten")
        Me.ButtonItemOffenePosten.SubItemsExpandWidth = 14
        '
        'ButtonItem40
        '
        Me.ButtonItem40.Image = My.Resources.Resources.document_layout
        Me.ButtonItem40.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem40.Name = "ButtonItem40"
        Me.ButtonItem40.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem40, "ButtonItem40")
        '
        'RibbonPanel8
        '
        Me.RibbonPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel8.Controls.Add(Me.RibbonBar7)
        Me.RibbonPanel8.Controls.Add(Me.RibbonBar6)
        resources.ApplyResources(Me.RibbonPanel8, "RibbonPanel8")
        Me.RibbonPanel8.Name = "RibbonPanel8"
        Me.RibbonPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel8.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel8.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBar7
        '
        Me.RibbonBar7.AutoOverflowEnabled = True
        Me.RibbonBar7.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar7, "RibbonBar7")
        Me.RibbonBar7.DragDropSupport = True
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemPrivatrechnung})
        Me.RibbonBar7.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar7.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar7.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemPrivatrechnung
        '
        Me.ButtonItemPrivatrechnung.Image = My.Resources.Resources.script
        Me.ButtonItemPrivatrechnung.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemPrivatrechnung.Name = "ButtonItemPrivatrechnung"
        Me.ButtonItemPrivatrechnung.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemPrivatrechnung, "ButtonItemPrivatrechnung")
        '
        'RibbonBar6
        '
        Me.RibbonBar6.AutoOverflowEnabled = True
        Me.RibbonBar6.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar6, "RibbonBar6")
        Me.RibbonBar6.DragDropSupport = True
        Me.RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemEinzel302, Me.ButtonItemAbrechnungszentrum, Me.ButtonItem302Sammel, Me.ButtonItemADatVisualisieren})
        Me.RibbonBar6.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar6.Name = "RibbonBar6"
        Me.RibbonBar6.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar6.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemEinzel302
        '
        Me.ButtonItemEinzel302.Image = My.Resources.Resources.script_binary
        Me.ButtonItemEinzel302.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemEinzel302.Name = "ButtonItemEinzel302"
        resources.ApplyResources(Me.ButtonItemEinzel302, "ButtonItemEinzel302")
        Me.ButtonItemEinzel302.Stretch = True
        Me.ButtonItemEinzel302.SubItemsExpandWidth = 14
        '
        'ButtonItemAbrechnungszentrum
        '
        Me.ButtonItemAbrechnungszentrum.Image = My.Resources.Resources.receipt_invoice
        Me.ButtonItemAbrechnungszentrum.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemAbrechnungszentrum.Name = "ButtonItemAbrechnungszentrum"
        Me.ButtonItemAbrechnungszentrum.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemAbrechnungszentrum, "ButtonItemAbrechnungszentrum")
        '
        'ButtonItem302Sammel
        '
        Me.ButtonItem302Sammel.Image = My.Resources.Resources.missouri
        Me.ButtonItem302Sammel.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem302Sammel.Name = "ButtonItem302Sammel"
        resources.ApplyResources(Me.ButtonItem302Sammel, "ButtonItem302Sammel")
        Me.ButtonItem302Sammel.Stretch = True
        Me.ButtonItem302Sammel.SubItemsExpandWidth = 14
        '
        'ButtonItemADatVisualisieren
        '
        Me.ButtonItemADatVisualisieren.Image = My.Resources.Resources.document_inspect
        Me.ButtonItemADatVisualisieren.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemADatVisualisieren.Name = "ButtonItemADatVisualisieren"
        Me.ButtonItemADatVisualisieren.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemADatVisualisieren, "ButtonItemADatVisualisieren")
        '
        'RibbonPanel7
        '
        Me.RibbonPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel7.Controls.Add(Me.RibbonBarScannen)
        Me.RibbonPanel7.Controls.Add(Me.RibbonBar8)
        Me.RibbonPanel7.Controls.Add(Me.RibbonBar5)
        resources.ApplyResources(Me.RibbonPanel7, "RibbonPanel7")
        Me.RibbonPanel7.Name = "RibbonPanel7"
        Me.RibbonPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel7.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel7.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBarScannen
        '
        Me.RibbonBarScannen.AutoOverflowEnabled = True
        Me.RibbonBarScannen.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarScannen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarScannen.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBarScannen, "RibbonBarScannen")
        Me.RibbonBarScannen.DragDropSupport = True
        Me.RibbonBarScannen.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemEinzelscann, Me.ButtonItemBarcode})
        Me.RibbonBarScannen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBarScannen.Name = "RibbonBarScannen"
        Me.RibbonBarScannen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBarScannen.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBarScannen.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemEinzelscann
        '
        Me.ButtonItemEinzelscann.Image = My.Resources.Resources.scanner
        Me.ButtonItemEinzelscann.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemEinzelscann.Name = "ButtonItemEinzelscann"
        Me.ButtonItemEinzelscann.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemEinzelscann, "ButtonItemEinzelscann")
        '
        'ButtonItemBarcode
        '
        Me.ButtonItemBarcode.Image = My.Resources.Resources.shopping156
        Me.ButtonItemBarcode.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemBarcode.Name = "ButtonItemBarcode"
        Me.ButtonItemBarcode.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemBarcode, "ButtonItemBarcode")
        '
        'RibbonBar8
        '
        Me.RibbonBar8.AutoOverflowEnabled = True
        Me.RibbonBar8.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar8.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar8, "RibbonBar8")
        Me.RibbonBar8.DragDropSupport = True
        Me.RibbonBar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemHMVPr, Me.ButtonItemBarverkauf})
        Me.RibbonBar8.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar8.Name = "RibbonBar8"
        Me.RibbonBar8.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar8.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar8.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemHMVPr
        '
        Me.ButtonItemHMVPr.Image = My.Resources.Resources.hmvPr
        Me.ButtonItemHMVPr.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemHMVPr.Name = "ButtonItemHMVPr"
        Me.ButtonItemHMVPr.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemHMVPr, "ButtonItemHMVPr")
        '
        'ButtonItemBarverkauf
        '
        Me.ButtonItemBarverkauf.Image = My.Resources.Resources.cash_register_right
        Me.ButtonItemBarverkauf.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemBarverkauf.Name = "ButtonItemBarverkauf"
        Me.ButtonItemBarverkauf.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemBarverkauf, "ButtonItemBarverkauf")
        '
        'RibbonBar5
        '
        Me.RibbonBar5.AutoOverflowEnabled = True
        Me.RibbonBar5.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar5, "RibbonBar5")
    End Sub

End Class
