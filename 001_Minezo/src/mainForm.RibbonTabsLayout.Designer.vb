Partial Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.RibbonBar5.DragDropSupport = True
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemHMV18, Me.ButtonItemHMV14, Me.ButtonItemHMV13, Me.ButtonItemHMVBVG})
        Me.RibbonBar5.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar5.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar5.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemHMV18
        '
        Me.ButtonItemHMV18.Image = My.Resources.Resources.hmv181
        Me.ButtonItemHMV18.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemHMV18.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemHMV18.Name = "ButtonItemHMV18"
        resources.ApplyResources(Me.ButtonItemHMV18, "ButtonItemHMV18")
        Me.ButtonItemHMV18.SubItemsExpandWidth = 14
        '
        'ButtonItemHMV14
        '
        Me.ButtonItemHMV14.Image = My.Resources.Resources.hmv141
        Me.ButtonItemHMV14.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItemHMV14.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemHMV14.Name = "ButtonItemHMV14"
        resources.ApplyResources(Me.ButtonItemHMV14, "ButtonItemHMV14")
        Me.ButtonItemHMV14.SubItemsExpandWidth = 14
        '
        'ButtonItemHMV13
        '
        Me.ButtonItemHMV13.Image = My.Resources.Resources.hmv13
        Me.ButtonItemHMV13.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemHMV13.Name = "ButtonItemHMV13"
        resources.ApplyResources(Me.ButtonItemHMV13, "ButtonItemHMV13")
        Me.ButtonItemHMV13.SubItemsExpandWidth = 14
        '
        'ButtonItemHMVBVG
        '
        Me.ButtonItemHMVBVG.Image = My.Resources.Resources.hmvdguv
        Me.ButtonItemHMVBVG.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemHMVBVG.Name = "ButtonItemHMVBVG"
        resources.ApplyResources(Me.ButtonItemHMVBVG, "ButtonItemHMVBVG")
        Me.ButtonItemHMVBVG.SubItemsExpandWidth = 14
        '
        'RibbonPanel5
        '
        Me.RibbonPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel5.Controls.Add(Me.RibbonBar4)
        resources.ApplyResources(Me.RibbonPanel5, "RibbonPanel5")
        Me.RibbonPanel5.Name = "RibbonPanel5"
        Me.RibbonPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBar4
        '
        Me.RibbonBar4.AutoOverflowEnabled = True
        Me.RibbonBar4.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.ContainerControlProcessDialogKey = True
        resources.ApplyResources(Me.RibbonBar4, "RibbonBar4")
        Me.RibbonBar4.DragDropSupport = True
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6})
        Me.RibbonBar4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar4.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar4.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem5.Image = My.Resources.Resources.user_logout
        Me.ButtonItem5.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem5, "ButtonItem5")
        '
        'ButtonItem6
        '
        Me.ButtonItem6.BeginGroup = True
        Me.ButtonItem6.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem6.Image = My.Resources.Resources.user_lock
        Me.ButtonItem6.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem6, "ButtonItem6")
        '
        'RibbonPanel4
        '
        Me.RibbonPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar3)
        resources.ApplyResources(Me.RibbonPanel4, "RibbonPanel4")
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.RibbonPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBar3
        '
        Me.RibbonBar3.AutoOverflowEnabled = True
        Me.RibbonBar3.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.ContainerControlProcessDialogKey = True
        Me.RibbonBar3.DragDropSupport = True
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem3, Me.ButtonItemLizenzen, Me.ButtonItemPraxisdaten, Me.ButtonItem4, Me.ButtonItemResourcen, Me.ButtonItemStandorte, Me.ButtonItemSMTP, Me.ButtonItem39, Me.ButtonItemDefaultTemplates, Me.ButtonItemCheckUpdate})
        Me.RibbonBar3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        resources.ApplyResources(Me.RibbonBar3, "RibbonBar3")
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar3.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar3.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem3.Image = My.Resources.Resources.wrench
        Me.ButtonItem3.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem3, "ButtonItem3")
        '
        'ButtonItemLizenzen
        '
        Me.ButtonItemLizenzen.Image = My.Resources.Resources.lizenz
        Me.ButtonItemLizenzen.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemLizenzen.Name = "ButtonItemLizenzen"
        resources.ApplyResources(Me.ButtonItemLizenzen, "ButtonItemLizenzen")
        '
        'ButtonItemPraxisdaten
        '
        Me.ButtonItemPraxisdaten.Image = My.Resources.Resources.praxis
        Me.ButtonItemPraxisdaten.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemPraxisdaten.Name = "ButtonItemPraxisdaten"
        Me.ButtonItemPraxisdaten.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemPraxisdaten, "ButtonItemPraxisdaten")
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem4.Image = My.Resources.Resources.user_edit
        Me.ButtonItem4.ImageFixedSize = New System.Drawing.Size(32, 32)
        Me.ButtonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItem4, "ButtonItem4")
        '
        'ButtonItemResourcen
        '
        Me.ButtonItemResourcen.Image = My.Resources.Resources.resourcen
        Me.ButtonItemResourcen.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemResourcen.Name = "ButtonItemResourcen"
        resources.ApplyResources(Me.ButtonItemResourcen, "ButtonItemResourcen")
        '
        'ButtonItemStandorte
        '
        Me.ButtonItemStandorte.Image = My.Resources.Resources.application_home
        Me.ButtonItemStandorte.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemStandorte.Name = "ButtonItemStandorte"
        Me.ButtonItemStandorte.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItemStandorte, "ButtonItemStandorte")
        '
        'ButtonItemSMTP
        '
        Me.ButtonItemSMTP.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItemSMTP.Image = CType(resources.GetObject("ButtonItemSMTP.Image"), System.Drawing.Image)
        Me.ButtonItemSMTP.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemSMTP.Name = "ButtonItemSMTP"
        Me.ButtonItemSMTP.SubItemsExpandWidth = 24
        resources.ApplyResources(Me.ButtonItemSMTP, "ButtonItemSMTP")
        '
        'ButtonItem39
        '
        Me.ButtonItem39.Image = My.Resources.Resources.printer_config
        Me.ButtonItem39.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem39.Name = "ButtonItem39"
        Me.ButtonItem39.SubItemsExpandWidth = 14
        resources.ApplyResources(Me.ButtonItem39, "ButtonItem39")
        '
        'ButtonItemDefaultTemplates
        '
        Me.ButtonItemDefaultTemplates.Image = My.Resources.Resources.document_layout
        Me.ButtonItemDefaultTemplates.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemDefaultTemplates.Name = "ButtonItemDefaultTemplates"
        resources.ApplyResources(Me.ButtonItemDefaultTemplates, "ButtonItemDefaultTemplates")
        Me.ButtonItemDefaultTemplates.SubItemsExpandWidth = 14
        Me.ButtonItemDefaultTemplates.Visible = False
        '
        'ButtonItemCheckUpdate
        '
        Me.ButtonItemCheckUpdate.Image = My.Resources.Resources.download
        Me.ButtonItemCheckUpdate.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemCheckUpdate.Name = "ButtonItemCheckUpdate"
        resources.ApplyResources(Me.ButtonItemCheckUpdate, "ButtonItemCheckUpdate")
        Me.ButtonItemCheckUpdate.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemUpdateVersion, Me.TextBoxItemVersionUpdate})
        Me.ButtonItemCheckUpdate.SubItemsExpandWidth = 14
        '
        'RibbonPanel3
        '
        Me.RibbonPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar1)
        resources.ApplyResources(Me.RibbonPanel3, "RibbonPanel3")
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'RibbonBar1
        '
        Me.RibbonBar1.AutoOverflowEnabled = True
        Me.RibbonBar1.BackgroundMouseOverStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.ContainerControlProcessDialogKey = True
        Me.RibbonBar1.DragDropSupport = True
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer6, Me.ButtonItemHandbuch})
        Me.RibbonBar1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        resources.ApplyResources(Me.RibbonBar1, "RibbonBar1")
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.RibbonBar1.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonBar1.TitleStyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer6
        '
        Me.ItemContainer6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer6.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer6.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer6.Name = "ItemContainer6"
        Me.ItemContainer6.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemAbout})
        Me.ItemContainer6.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ButtonItemHandbuch
        '
        Me.ButtonItemHandbuch.Image = My.Resources.Resources.help
        Me.ButtonItemHandbuch.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItemHandbuch.Name = "ButtonItemHandbuch"
        resources.ApplyResources(Me.ButtonItemHandbuch, "ButtonItemHandbuch")
        '
        'buttonFile
        '
        Me.buttonFile.AutoExpandOnClick = True
        Me.buttonFile.BackstageTab = Me.SuperTabControl1
        Me.buttonFile.ImagePaddingHorizontal = 0
        Me.buttonFile.ImagePaddingVertical = 1
        Me.buttonFile.Name = "buttonFile"
        resources.ApplyResources(Me.buttonFile, "buttonFile")
        Me.buttonFile.Visible = False
        '
        'RibbonTabItem4
        '
        Me.RibbonTabItem4.Name = "RibbonTabItem4"
        Me.RibbonTabItem4.Panel = Me.RibbonPanel4
        resources.ApplyResources(Me.RibbonTabItem4, "RibbonTabItem4")
        '
        'RibbonTabBenutzer
        '
        Me.RibbonTabBenutzer.Name = "RibbonTabBenutzer"
        Me.RibbonTabBenutzer.Panel = Me.RibbonPanel5
        resources.ApplyResources(Me.RibbonTabBenutzer, "RibbonTabBenutzer")
        '
        'RibbonTabItem1
        '
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Name = "RibbonTabItem1"
        Me.RibbonTabItem1.Panel = Me.RibbonPanel1
        resources.ApplyResources(Me.RibbonTabItem1, "RibbonTabItem1")
        '
        'RibbonTabItemHMV
        '
        Me.RibbonTabItemHMV.Group = Me.TabGroupVerordnungen
        Me.RibbonTabItemHMV.Name = "RibbonTabItemHMV"
        Me.RibbonTabItemHMV.Panel = Me.RibbonPanel7
        resources.ApplyResources(Me.RibbonTabItemHMV, "RibbonTabItemHMV")
        '
        'RibbonTabItemDTA
        '
        Me.RibbonTabItemDTA.Group = Me.TabGroupVerordnungen
        Me.RibbonTabItemDTA.Name = "RibbonTabItemDTA"
        Me.RibbonTabItemDTA.Panel = Me.RibbonPanel8
        resources.ApplyResources(Me.RibbonTabItemDTA, "RibbonTabItemDTA")
        '
        'RibbonTabItem2
        '
        Me.RibbonTabItem2.Name = "RibbonTabItem2"
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        resources.ApplyResources(Me.RibbonTabItem2, "RibbonTabItem2")
        '
        'RibbonTabItemKassenbuch
        '
        Me.RibbonTabItemKassenbuch.Name = "RibbonTabItemKassenbuch"
        Me.RibbonTabItemKassenbuch.Panel = Me.RibbonPanel6
        resources.ApplyResources(Me.RibbonTabItemKassenbuch, "RibbonTabItemKassenbuch")
        '
        'ButtonItemHMK
        '
        Me.ButtonItemHMK.Name = "ButtonItemHMK"
        Me.ButtonItemHMK.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemHMKListe, Me.ButtonItemHMKHeilm, Me.ButtonItemICD10})
        resources.ApplyResources(Me.ButtonItemHMK, "ButtonItemHMK")
        '
        'ButtonItemHMKListe
        '
        Me.ButtonItemHMKListe.Name = "ButtonItemHMKListe"
        resources.ApplyResources(Me.ButtonItemHMKListe, "ButtonItemHMKListe")
        '
        'ButtonItemHMKHeilm
        '
        Me.ButtonItemHMKHeilm.Name = "ButtonItemHMKHeilm"
        resources.ApplyResources(Me.ButtonItemHMKHeilm, "ButtonItemHMKHeilm")
        '
        'ButtonItemICD10
        '
        Me.ButtonItemICD10.Image = My.Resources.Resources.icd10_1616
        Me.ButtonItemICD10.Name = "ButtonItemICD10"
        resources.ApplyResources(Me.ButtonItemICD10, "ButtonItemICD10")
        '
        'RibbonTabItem3
        '
        Me.RibbonTabItem3.ColorTable = DevComponents.DotNetBar.eRibbonTabColor.Magenta
        Me.RibbonTabItem3.Name = "RibbonTabItem3"
        Me.RibbonTabItem3.Panel = Me.RibbonPanel3
        resources.ApplyResources(Me.RibbonTabItem3, "RibbonTabItem3")
        '
        'ButtonItemAnsichten
        '
        Me.ButtonItemAnsichten.Name = "ButtonItemAnsichten"
        Me.ButtonItemAnsichten.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemAnsichtHilfe, Me.ButtonItemPBericht, Me.ButtonItemAnsichtRezept, Me.ButtonItemBibliothek, Me.ButtonItemAnsichtAusgabe, Me.ButtonItemAnsichtMeldungen, Me.ButtonItemStartseite, Me.ButtonItemReloadStartseite, Me.ButtonItemMDIAnordnen, Me.CheckBoxItemIgnoreWinState, Me.ButtonItemMessenger, Me.ButtonItemPlugins})
        resources.ApplyResources(Me.ButtonItemAnsichten, "ButtonItemAnsichten")
        '
        'ButtonItemAnsichtHilfe
        '
        Me.ButtonItemAnsichtHilfe.Checked = My.MySettings.Default.AnsichtenHandbuchChecked
        Me.ButtonItemAnsichtHilfe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AnsichtenHandbuchChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonItemAnsichtHilfe.Image = My.Resources.Resources.help
        Me.ButtonItemAnsichtHilfe.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItemAnsichtHilfe.Name = "ButtonItemAnsichtHilfe"
        resources.ApplyResources(Me.ButtonItemAnsichtHilfe, "ButtonItemAnsichtHilfe")
        '
        'ButtonItemPBericht
        '
        Me.ButtonItemPBericht.Image = My.Resources.Resources.text_document
        Me.ButtonItemPBericht.Name = "ButtonItemPBericht"
        resources.ApplyResources(Me.ButtonItemPBericht, "ButtonItemPBericht")
        '
        'ButtonItemAnsichtRezept
        '
        Me.ButtonItemAnsichtRezept.Checked = My.MySettings.Default.AnsichtenRezeptuebersichtChecked
        Me.ButtonItemAnsichtRezept.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AnsichtenRezeptuebersichtChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonItemAnsichtRezept.Name = "ButtonItemAnsichtRezept"
        resources.ApplyResources(Me.ButtonItemAnsichtRezept, "ButtonItemAnsichtRezept")
        Me.ButtonItemAnsichtRezept.Visible = False
        '
        'ButtonItemBibliothek
        '
        Me.ButtonItemBibliothek.Name = "ButtonItemBibliothek"
        resources.ApplyResources(Me.ButtonItemBibliothek, "ButtonItemBibliothek")
        '
        'ButtonItemAnsichtAusgabe
        '
        Me.ButtonItemAnsichtAusgabe.Checked = My.MySettings.Default.AnsichtenAusgabeChecked
        Me.ButtonItemAnsichtAusgabe.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AnsichtenAusgabeChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonItemAnsichtAusgabe.Image = My.Resources.Resources.bullet_error
        Me.ButtonItemAnsichtAusgabe.Name = "ButtonItemAnsichtAusgabe"
        resources.ApplyResources(Me.ButtonItemAnsichtAusgabe, "ButtonItemAnsichtAusgabe")
        '
        'ButtonItemAnsichtMeldungen
        '
        Me.ButtonItemAnsichtMeldungen.Checked = My.MySettings.Default.AnsichtenMeldungenChecked
        Me.ButtonItemAnsichtMeldungen.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AnsichtenMeldungenChecked", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ButtonItemAnsichtMeldungen.Name = "ButtonItemAnsichtMeldungen"
        resources.ApplyResources(Me.ButtonItemAnsichtMeldungen, "ButtonItemAnsichtMeldungen")
        Me.ButtonItemAnsichtMeldungen.Visible = False
        '
        'ButtonItemStartseite
        '
        Me.ButtonItemStartseite.Name = "ButtonItemStartseite"
        resources.ApplyResources(Me.ButtonItemStartseite, "ButtonItemStartseite")
        '
        'ButtonItemReloadStartseite
        '
        Me.ButtonItemReloadStartseite.Image = My.Resources.Resources.arrow_refresh
        Me.ButtonItemReloadStartseite.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItemReloadStartseite.Name = "ButtonItemReloadStartseite"
        resources.ApplyResources(Me.ButtonItemReloadStartseite, "ButtonItemReloadStartseite")
        '
        'ButtonItemMDIAnordnen
        '
        Me.ButtonItemMDIAnordnen.Name = "ButtonItemMDIAnordnen"
        Me.ButtonItemMDIAnordnen.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemVertikal, Me.ButtonItemHorizontal, Me.ButtonItemCascade, Me.ButtonItemDocken})
        resources.ApplyResources(Me.ButtonItemMDIAnordnen, "ButtonItemMDIAnordnen")
        '
        'ButtonItemVertikal
        '
        Me.ButtonItemVertikal.Name = "ButtonItemVertikal"
        resources.ApplyResources(Me.ButtonItemVertikal, "ButtonItemVertikal")
        '
        'ButtonItemHorizontal
        '
        Me.ButtonItemHorizontal.Name = "ButtonItemHorizontal"
        resources.ApplyResources(Me.ButtonItemHorizontal, "ButtonItemHorizontal")
        '
        'ButtonItemCascade
        '
        Me.ButtonItemCascade.Name = "ButtonItemCascade"
        resources.ApplyResources(Me.ButtonItemCascade, "ButtonItemCascade")
        '
        'ButtonItemDocken
        '
        Me.ButtonItemDocken.Name = "ButtonItemDocken"
        resources.ApplyResources(Me.ButtonItemDocken, "ButtonItemDocken")
        '
        'CheckBoxItemIgnoreWinState
        '
        Me.CheckBoxItemIgnoreWinState.Checked = My.MySettings.Default.Ignore_Saved_Windowstate
        Me.CheckBoxItemIgnoreWinState.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxItemIgnoreWinState.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Ignore_Saved_Windowstate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxItemIgnoreWinState.Name = "CheckBoxItemIgnoreWinState"
        resources.ApplyResources(Me.CheckBoxItemIgnoreWinState, "CheckBoxItemIgnoreWinState")
        '
        'ButtonItemMessenger
        '
        Me.ButtonItemMessenger.Image = My.Resources.Resources.msn_messenger
        Me.ButtonItemMessenger.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItemMessenger.Name = "ButtonItemMessenger"
        resources.ApplyResources(Me.ButtonItemMessenger, "ButtonItemMessenger")
        '
        'ButtonItemPlugins
        '
        Me.ButtonItemPlugins.Name = "ButtonItemPlugins"
        resources.ApplyResources(Me.ButtonItemPlugins, "ButtonItemPlugins")
        '
        'ButtonItemDebug
        '
        Me.ButtonItemDebug.Name = "ButtonItemDebug"
        Me.ButtonItemDebug.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemTerminliste, Me.ButtonItemDebugFenster, Me.ButtonItemHMKTabelle, Me.ButtonItemHMKHeilmittel, Me.ButtonItem35, Me.ButtonItemReloadPlugins})
        resources.ApplyResources(Me.ButtonItemDebug, "ButtonItemDebug")
        '
        'ButtonItemTerminliste
        '
        Me.ButtonItemTerminliste.Name = "ButtonItemTerminliste"
        resources.ApplyResources(Me.ButtonItemTerminliste, "ButtonItemTerminliste")
        '
        'ButtonItemDebugFenster
        '
        Me.ButtonItemDebugFenster.Name = "ButtonItemDebugFenster"
        resources.ApplyResources(Me.ButtonItemDebugFenster, "ButtonItemDebugFenster")
        '
        'ButtonItemHMKTabelle
        '
        Me.ButtonItemHMKTabelle.Name = "ButtonItemHMKTabelle"
        resources.ApplyResources(Me.ButtonItemHMKTabelle, "ButtonItemHMKTabelle")
        '
        'ButtonItemHMKHeilmittel
        '
        Me.ButtonItemHMKHeilmittel.Name = "ButtonItemHMKHeilmittel"
        resources.ApplyResources(Me.ButtonItemHMKHeilmittel, "ButtonItemHMKHeilmittel")
        '
        'ButtonItem35
        '
        Me.ButtonItem35.Name = "ButtonItem35"
        Me.ButtonItem35.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem36, Me.ButtonItem37})
        resources.ApplyResources(Me.ButtonItem35, "ButtonItem35")
        '
        'ButtonItem36
        '
        Me.ButtonItem36.Name = "ButtonItem36"
        resources.ApplyResources(Me.ButtonItem36, "ButtonItem36")
        '
        'ButtonItem37
        '
        Me.ButtonItem37.Name = "ButtonItem37"
        resources.ApplyResources(Me.ButtonItem37, "ButtonItem37")
        '
        'ButtonItemReloadPlugins
        '
        Me.ButtonItemReloadPlugins.Name = "ButtonItemReloadPlugins"
        resources.ApplyResources(Me.ButtonItemReloadPlugins, "ButtonItemReloadPlugins")
        '
        'buttonStyle
        '
        Me.buttonStyle.Name = "buttonStyle"
        Me.buttonStyle.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem28, Me.ButtonItem29, Me.ButtonItem30, Me.ButtonItem31, Me.ButtonItem32})
        resources.ApplyResources(Me.buttonStyle, "buttonStyle")
        Me.buttonStyle.Visible = False
        '
        'ButtonItem28
        '
        Me.ButtonItem28.BeginGroup = True
        Me.ButtonItem28.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem28.Command = Me.StyleChangedCommand
        resources.ApplyResources(Me.ButtonItem28, "ButtonItem28")
        Me.ButtonItem28.Image = CType(resources.GetObject("ButtonItem28.Image"), System.Drawing.Image)
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.SubItemsExpandWidth = 24
        '
        'ButtonItem29
        '
        Me.ButtonItem29.BeginGroup = True
        Me.ButtonItem29.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem29.Command = Me.StyleChangedCommand
        resources.ApplyResources(Me.ButtonItem29, "ButtonItem29")
        Me.ButtonItem29.Image = CType(resources.GetObject("ButtonItem29.Image"), System.Drawing.Image)
        Me.ButtonItem29.Name = "ButtonItem29"
        Me.ButtonItem29.SubItemsExpandWidth = 24
        '
        'ButtonItem30
        '
        Me.ButtonItem30.BeginGroup = True
        Me.ButtonItem30.ButtonStyle = DevComponents.DotNetBar.eButtonStyle.ImageAndText
        Me.ButtonItem30.Command = Me.StyleChangedCommand
        resources.ApplyResources(Me.ButtonItem30, "ButtonItem30")
        Me.ButtonItem30.Image = CType(resources.GetObject("ButtonItem30.Image"), System.Drawing.Image)
        Me.ButtonItem30.Name = "ButtonItem30"
        Me.ButtonItem30.SubItemsExpandWidth = 24
        '
        'ButtonItem31
        '
        Me.ButtonItem31.Command = Me.StyleChangedCommand
        resources.ApplyResources(Me.ButtonItem31, "ButtonItem31")
        Me.ButtonItem31.Name = "ButtonItem31"
        '
        'ButtonItem32
        '
        Me.ButtonItem32.Name = "ButtonItem32"
        resources.ApplyResources(Me.ButtonItem32, "ButtonItem32")
        '
        'LabelItemLizenzHeader
        '
        Me.LabelItemLizenzHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelItemLizenzHeader.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.LabelItemLizenzHeader.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.LabelItemLizenzHeader.Name = "LabelItemLizenzHeader"
        Me.LabelItemLizenzHeader.PaddingBottom = 4
        Me.LabelItemLizenzHeader.PaddingRight = 10
        resources.ApplyResources(Me.LabelItemLizenzHeader, "LabelItemLizenzHeader")
        '
        'SwitchButtonItemMenu
        '
        Me.SwitchButtonItemMenu.Command = Me.RibbonStateCommand
        Me.SwitchButtonItemMenu.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MenuExpandButtonValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SwitchButtonItemMenu.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.SwitchButtonItemMenu.Name = "SwitchButtonItemMenu"
        resources.ApplyResources(Me.SwitchButtonItemMenu, "SwitchButtonItemMenu")
        Me.SwitchButtonItemMenu.Value = My.MySettings.Default.MenuExpandButtonValue
        '
        'ButtonItemFeedback
        '
        Me.ButtonItemFeedback.Image = My.Resources.Resources.mail_red_klein_Ebene_1
        Me.ButtonItemFeedback.ImagePaddingVertical = 2
        Me.ButtonItemFeedback.ImagePosition = DevComponents.DotNetBar.eImagePosition.Bottom
        Me.ButtonItemFeedback.Name = "ButtonItemFeedback"
        resources.ApplyResources(Me.ButtonItemFeedback, "ButtonItemFeedback")
        '
        'QatCustomizeItem1
        '
        Me.QatCustomizeItem1.Name = "QatCustomizeItem1"
        '
        'ApplicationButton8
        '
        Me.ApplicationButton8.AutoExpandOnClick = True
        Me.ApplicationButton8.CanCustomize = False
        Me.ApplicationButton8.HotTrackingStyle = DevComponents.DotNetBar.eHotTrackingStyle.Image
        Me.ApplicationButton8.Image = CType(resources.GetObject("ApplicationButton8.Image"), System.Drawing.Image)
        Me.ApplicationButton8.ImagePaddingHorizontal = 2
        Me.ApplicationButton8.ImagePaddingVertical = 2
        Me.ApplicationButton8.Name = "ApplicationButton8"
        Me.ApplicationButton8.ShowSubItems = False
        resources.ApplyResources(Me.ApplicationButton8, "ApplicationButton8")
        '
        'ItemContainer21
        '
        Me.ItemContainer21.BackgroundStyle.Class = "RibbonFileMenuTwoColumnContainer"
        Me.ItemContainer21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer21.ItemSpacing = 0
        Me.ItemContainer21.Name = "ItemContainer21"
        Me.ItemContainer21.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ItemContainer22})
        Me.ItemContainer21.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'ItemContainer22
        '
        Me.ItemContainer22.BackgroundStyle.Class = "RibbonFileMenuColumnOneContainer"
        Me.ItemContainer22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ItemContainer22.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.ItemContainer22.MinimumSize = New System.Drawing.Size(120, 0)
        Me.ItemContainer22.Name = "ItemContainer22"
        Me.ItemContainer22.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'GalleryContainer13
        '
        Me.GalleryContainer13.BackgroundStyle.Class = "RibbonFileMenuColumnTwoContainer"
        Me.GalleryContainer13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GalleryContainer13.EnableGalleryPopup = False
        Me.GalleryContainer13.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.GalleryContainer13.MinimumSize = New System.Drawing.Size(180, 240)
        Me.GalleryContainer13.MultiLine = False
        Me.GalleryContainer13.Name = "GalleryContainer13"
        Me.GalleryContainer13.PopupUsesStandardScrollbars = False
        Me.GalleryContainer13.TitleStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        'LabelItem13
        '
        Me.LabelItem13.BorderSide = DevComponents.DotNetBar.eBorderSide.Bottom
        Me.LabelItem13.BorderType = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.LabelItem13.CanCustomize = False
        Me.LabelItem13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelItem13.Name = "LabelItem13"
        '
        'SuperTooltipDownload
        '
        resources.ApplyResources(Me.SuperTooltipDownload, "SuperTooltipDownload")
        Me.SuperTooltipDownload.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperTooltipDownload.PositionBelowControl = False
        Me.SuperTooltipDownload.ShowTooltipImmediately = True
        '
        'TextBoxDummy
        '
        resources.ApplyResources(Me.TextBoxDummy, "TextBoxDummy")
        Me.TextBoxDummy.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBoxDummy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxDummy.Name = "TextBoxDummy"
        '
        'TextbstTableAdapter
        '
        Me.TextbstTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.textbstTableAdapter = Me.TextbstTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'mainForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TextBoxDummy)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.Controls.Add(Me.TabStrip1)
        Me.Controls.Add(Me.DockSite2)
        Me.Controls.Add(Me.DockSite1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.DockSite3)
        Me.Controls.Add(Me.DockSite4)
        Me.Controls.Add(Me.DockSite5)
        Me.Controls.Add(Me.DockSite6)
        Me.Controls.Add(Me.DockSite7)
        Me.Controls.Add(Me.DockSite8)
        Me.Controls.Add(Me.StatusStrip1)
        Me.IsMdiContainer = True
        Me.Name = "mainForm"
        Me.DockSite4.ResumeLayout(False)
        CType(Me.BarAusgabe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarAusgabe.ResumeLayout(False)
        Me.PanelDockContainer3.ResumeLayout(False)
        Me.PanelDockContainer3.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        CType(Me.AdvTreeErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.BarTxtWindow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarTxtWindow.ResumeLayout(False)
        Me.PanelDockContainer5.ResumeLayout(False)
        Me.ContextMenuStripMeldungen.ResumeLayout(False)
        Me.DockSite1.ResumeLayout(False)
        CType(Me.BarHilfe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarHilfe.ResumeLayout(False)
        Me.PanelDockContainer1.ResumeLayout(False)
        Me.PanelDockContainer1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BarBibliothek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarBibliothek.ResumeLayout(False)
        Me.PanelDockContainer2.ResumeLayout(False)
        Me.PanelDockContainer2.PerformLayout()
        Me.SplitContainerTextbausteineEdit.Panel1.ResumeLayout(False)
        Me.SplitContainerTextbausteineEdit.Panel2.ResumeLayout(False)
        CType(Me.SplitContainerTextbausteineEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTextbausteineEdit.ResumeLayout(False)
        CType(Me.TextbstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextbstBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TextbstBindingNavigator.ResumeLayout(False)
        Me.TextbstBindingNavigator.PerformLayout()
        CType(Me.BarPBerichte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarPBerichte.ResumeLayout(False)
        Me.PanelDockContainer6.ResumeLayout(False)
        Me.PanelDockContainer6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip4.ResumeLayout(False)
        Me.ToolStrip4.PerformLayout()
        Me.StatusStrip2.ResumeLayout(False)
        Me.StatusStrip2.PerformLayout()
        Me.DockSite2.ResumeLayout(False)
        CType(Me.BarRezeptSuche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BarRezeptSuche.ResumeLayout(False)
        Me.PanelDockContainer4.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        CType(Me.AdvTreeSuche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ContextMenuStripKalender.ResumeLayout(False)
        Me.ContextMenuStripTab.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControl1.PerformLayout()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonControl1.ResumeLayout(False)
        Me.RibbonControl1.PerformLayout()
        Me.RibbonPanel1.ResumeLayout(False)
        Me.RibbonPanel2.ResumeLayout(False)
        Me.RibbonPanel6.ResumeLayout(False)
        Me.RibbonPanel8.ResumeLayout(False)
        Me.RibbonPanel7.ResumeLayout(False)
        Me.RibbonPanel5.ResumeLayout(False)
        Me.RibbonPanel4.ResumeLayout(False)
        Me.RibbonPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
