Partial Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.DockContainerItem1 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DockContainerItem3 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DotNetBarManager1 = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.DockSite4 = New DevComponents.DotNetBar.DockSite()
        Me.BarAusgabe = New DevComponents.DotNetBar.Bar()
        Me.PanelDockContainer3 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonAusgabeRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAusgabeToggleExpand = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAusgabeLoeschen = New System.Windows.Forms.ToolStripButton()
        Me.AdvTreeErrorProvider = New DevComponents.AdvTree.AdvTree()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ColumnHeader1 = New DevComponents.AdvTree.ColumnHeader()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AlleMeldungenLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerordngAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyleInfo = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.DockContainerItem8 = New DevComponents.DotNetBar.DockContainerItem()
        Me.BarTxtWindow = New DevComponents.DotNetBar.Bar()
        Me.PanelDockContainer5 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.RichTextBoxTxt = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStripMeldungen = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AlleMeldungenLöschenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockContainerItem10 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DockSite1 = New DevComponents.DotNetBar.DockSite()
        Me.BarHilfe = New DevComponents.DotNetBar.Bar()
        Me.PanelDockContainer1 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonHome = New System.Windows.Forms.ToolStripButton()
        Me.HelpBrowser = New System.Windows.Forms.WebBrowser()
        Me.DockContainerItem6 = New DevComponents.DotNetBar.DockContainerItem()
        Me.BarBibliothek = New DevComponents.DotNetBar.Bar()
        Me.PanelDockContainer2 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.SplitContainerTextbausteineEdit = New System.Windows.Forms.SplitContainer()
        Me.ButtonXTextbausteineAbbrechen = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXTextbausteineOK = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxXTextbausteineText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ComboBoxExTextbausteineKategorie = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.SuperGridControlBibliothek = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.TextbstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New Minezo.DataSet3()
        Me.TextbstBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonTextbausteineNeu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonTextbausteine_Save = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonTextbausteineRefresh = New System.Windows.Forms.ToolStripButton()
        Me.DockContainerItem7 = New DevComponents.DotNetBar.DockContainerItem()
        Me.BarPBerichte = New DevComponents.DotNetBar.Bar()
        Me.PanelDockContainer6 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonBerichteSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButtonBerichtAnsicht = New System.Windows.Forms.ToolStripDropDownButton()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeitenlayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FließtextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonBerichtDrucken = New System.Windows.Forms.ToolStripButton()
        Me.ButtonBar1 = New TXTextControl.ButtonBar()
        Me.TextControlBericht = New TXTextControl.TextControl()
        Me.StatusStrip2 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelBerichtVerordnungID = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelBerichtePatient = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelBerichteSaveAs = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DockContainerItem12 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DockSite2 = New DevComponents.DotNetBar.DockSite()
        Me.BarRezeptSuche = New DevComponents.DotNetBar.Bar()
        Me.PanelDockContainer4 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.AdvTreeSuche = New DevComponents.AdvTree.AdvTree()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBoxSucheRezepte = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButtonAlleRezepteAnzeigen = New System.Windows.Forms.ToolStripButton()
        Me.DockContainerItem9 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DockSite8 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite5 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite6 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite7 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite3 = New DevComponents.DotNetBar.DockSite()
        Me.DockContainerItem11 = New DevComponents.DotNetBar.DockContainerItem()
        Me.ContextMenuStripKalender = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemNeuenTermin = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockContainerItem2 = New DevComponents.DotNetBar.DockContainerItem()
        Me.TabStrip1 = New DevComponents.DotNetBar.TabStrip()
        Me.ContextMenuStripTab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AlleFormulareSchliessenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiesesFormularSchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.DockContainerItem4 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DockContainerItem5 = New DevComponents.DotNetBar.DockContainerItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.StatusLabelUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabelUserValue = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ErrorMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelDBConnection = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBarLoad = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabelBarcodeScanner = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelScann = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelUpdateRequired = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelVersion = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ComboItemKalender = New DevComponents.Editors.ComboItem()
        Me.ComboItemHilfe = New DevComponents.Editors.ComboItem()
        Me.ComboItemMeldungen = New DevComponents.Editors.ComboItem()
        Me.ComboItemRezeptliste = New DevComponents.Editors.ComboItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.GalleryContainer1 = New DevComponents.DotNetBar.GalleryContainer()
        Me.labelItem8 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.StyleChangedCommand = New DevComponents.DotNetBar.Command(Me.components)
        Me.RibbonStateCommand = New DevComponents.DotNetBar.Command(Me.components)
        Me.GalleryContainer2 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.GalleryContainer3 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem()
        Me.GalleryContainer4 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItemAbout = New DevComponents.DotNetBar.ButtonItem()
        Me.ItemContainer7 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer8 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer5 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ListBoxDTAFiles = New System.Windows.Forms.ListBox()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.ListViewExAusfallrechnungen = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ImageListLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem()
        Me.ApplicationButton1 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.GalleryContainer6 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem()
        Me.ApplicationButton2 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer9 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer10 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.GalleryContainer7 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem()
        Me.SuperValidatorTextbaustein = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator(resources.GetString("TextBoxXTextbausteineText.Validator1"))
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator(resources.GetString("ComboBoxExTextbausteineKategorie.Validator1"))
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ApplicationButton3 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer11 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer12 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem()
        Me.GalleryContainer8 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem()
        Me.ApplicationButton4 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer13 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer14 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem()
        Me.GalleryContainer9 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem9 = New DevComponents.DotNetBar.LabelItem()
        Me.TabGroupVerordnungen = New DevComponents.DotNetBar.RibbonTabItemGroup()
        Me.RibbonTabItemGroup1 = New DevComponents.DotNetBar.RibbonTabItemGroup()
        Me.ApplicationButton5 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer15 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer16 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer10 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem10 = New DevComponents.DotNetBar.LabelItem()
        Me.ButtonItemUpdateVersion = New DevComponents.DotNetBar.ButtonItem()
        Me.TextBoxItemVersionUpdate = New DevComponents.DotNetBar.TextBoxItem()
        Me.ApplicationButton6 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer17 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer18 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer11 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem11 = New DevComponents.DotNetBar.LabelItem()
        Me.ApplicationButton7 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer19 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer20 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer12 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem12 = New DevComponents.DotNetBar.LabelItem()
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl()
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBarAbrechnung = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemVergSaetze = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemDatenAnnahme = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemKK = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemForm = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBarPersonen = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemAerzte = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemPatienten = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemEGK = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar9 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemKodatImport = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemKodatVisualize = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemKalender = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemPatientenkartei = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemEdit = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2RSAKeys = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemDBCheck = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem38 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemTextBst = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemArbeitszeitAuswertung = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel6 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBarKassenbuch = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemOffenePosten = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem40 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel8 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemPrivatrechnung = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemEinzel302 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAbrechnungszentrum = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem302Sammel = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemADatVisualisieren = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel7 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBarScannen = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemEinzelscann = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemBarcode = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar8 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemHMVPr = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemBarverkauf = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItemHMV18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMV14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMV13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMVBVG = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel5 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemLizenzen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemPraxisdaten = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemResourcen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemStandorte = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemSMTP = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem39 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemDefaultTemplates = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemCheckUpdate = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar()
        Me.ItemContainer6 = New DevComponents.DotNetBar.ItemContainer()
        Me.ButtonItemHandbuch = New DevComponents.DotNetBar.ButtonItem()
        Me.buttonFile = New DevComponents.DotNetBar.ApplicationButton()
        Me.RibbonTabItem4 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabBenutzer = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItemHMV = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItemDTA = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonTabItemKassenbuch = New DevComponents.DotNetBar.RibbonTabItem()
        Me.ButtonItemHMK = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMKListe = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMKHeilm = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemICD10 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItem3 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.ButtonItemAnsichten = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAnsichtHilfe = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemPBericht = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAnsichtRezept = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemBibliothek = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAnsichtAusgabe = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAnsichtMeldungen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemStartseite = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemReloadStartseite = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemMDIAnordnen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemVertikal = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHorizontal = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemCascade = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemDocken = New DevComponents.DotNetBar.ButtonItem()
        Me.CheckBoxItemIgnoreWinState = New DevComponents.DotNetBar.CheckBoxItem()
        Me.ButtonItemMessenger = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemPlugins = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemDebug = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemTerminliste = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemDebugFenster = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMKTabelle = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHMKHeilmittel = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem36 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem37 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemReloadPlugins = New DevComponents.DotNetBar.ButtonItem()
        Me.buttonStyle = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItemLizenzHeader = New DevComponents.DotNetBar.LabelItem()
        Me.SwitchButtonItemMenu = New DevComponents.DotNetBar.SwitchButtonItem()
        Me.ButtonItemFeedback = New DevComponents.DotNetBar.ButtonItem()
        Me.QatCustomizeItem1 = New DevComponents.DotNetBar.QatCustomizeItem()
        Me.ApplicationButton8 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ItemContainer21 = New DevComponents.DotNetBar.ItemContainer()
        Me.ItemContainer22 = New DevComponents.DotNetBar.ItemContainer()
        Me.GalleryContainer13 = New DevComponents.DotNetBar.GalleryContainer()
        Me.LabelItem13 = New DevComponents.DotNetBar.LabelItem()
        Me.SuperTooltipDownload = New DevComponents.DotNetBar.SuperTooltip()
        Me.TextBoxDummy = New System.Windows.Forms.TextBox()
        Me.TextbstTableAdapter = New Minezo.DataSet3TableAdapters.textbstTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSet3TableAdapters.TableAdapterManager()
        Me.DockSite4.SuspendLayout()
        CType(Me.BarAusgabe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarAusgabe.SuspendLayout()
        Me.PanelDockContainer3.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        CType(Me.AdvTreeErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.BarTxtWindow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarTxtWindow.SuspendLayout()
        Me.PanelDockContainer5.SuspendLayout()
        Me.ContextMenuStripMeldungen.SuspendLayout()
        Me.DockSite1.SuspendLayout()
        CType(Me.BarHilfe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarHilfe.SuspendLayout()
        Me.PanelDockContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BarBibliothek, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarBibliothek.SuspendLayout()
        Me.PanelDockContainer2.SuspendLayout()
        CType(Me.SplitContainerTextbausteineEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerTextbausteineEdit.Panel1.SuspendLayout()
        Me.SplitContainerTextbausteineEdit.Panel2.SuspendLayout()
        Me.SplitContainerTextbausteineEdit.SuspendLayout()
        CType(Me.TextbstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextbstBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextbstBindingNavigator.SuspendLayout()
        CType(Me.BarPBerichte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarPBerichte.SuspendLayout()
        Me.PanelDockContainer6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.StatusStrip2.SuspendLayout()
        Me.DockSite2.SuspendLayout()
        CType(Me.BarRezeptSuche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BarRezeptSuche.SuspendLayout()
        Me.PanelDockContainer4.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.AdvTreeSuche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.ContextMenuStripKalender.SuspendLayout()
        Me.ContextMenuStripTab.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonControl1.SuspendLayout()
        Me.RibbonPanel1.SuspendLayout()
        Me.RibbonPanel2.SuspendLayout()
        Me.RibbonPanel6.SuspendLayout()
        Me.RibbonPanel8.SuspendLayout()
        Me.RibbonPanel7.SuspendLayout()
        Me.RibbonPanel5.SuspendLayout()
        Me.RibbonPanel4.SuspendLayout()
        Me.RibbonPanel3.SuspendLayout()
        Me.SuspendLayout()
        'DockContainerItem1
        Me.DockContainerItem1.Name = "DockContainerItem1"
        resources.ApplyResources(Me.DockContainerItem1, "DockContainerItem1")
        'DockContainerItem3
        Me.DockContainerItem3.Name = "DockContainerItem3"
        Me.DockContainerItem3.PredefinedTabColor = DevComponents.DotNetBar.eTabItemColor.DarkGreen
        resources.ApplyResources(Me.DockContainerItem3, "DockContainerItem3")
        'DotNetBarManager1
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.DotNetBarManager1.BottomDockSite = Me.DockSite4
        Me.DotNetBarManager1.EnableFullSizeDock = False
        Me.DotNetBarManager1.LeftDockSite = Me.DockSite1
        Me.DotNetBarManager1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.DotNetBarManager1.ParentForm = Me
        Me.DotNetBarManager1.RightDockSite = Me.DockSite2
        Me.DotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DotNetBarManager1.ToolbarBottomDockSite = Me.DockSite8
        Me.DotNetBarManager1.ToolbarLeftDockSite = Me.DockSite5
        Me.DotNetBarManager1.ToolbarRightDockSite = Me.DockSite6
        Me.DotNetBarManager1.ToolbarTopDockSite = Me.DockSite7
        Me.DotNetBarManager1.TopDockSite = Me.DockSite3
        'DockSite4
        Me.DockSite4.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite4.Controls.Add(Me.BarAusgabe)
        Me.DockSite4.Controls.Add(Me.BarTxtWindow)
        resources.ApplyResources(Me.DockSite4, "DockSite4")
        Me.DockSite4.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer(New DevComponents.DotNetBar.DocumentBaseContainer() {New DevComponents.DotNetBar.DocumentBarContainer(Me.BarAusgabe, 1360, 80), New DevComponents.DotNetBar.DocumentBarContainer(Me.BarTxtWindow, 1360, 111)}, DevComponents.DotNetBar.eOrientation.Vertical)
        Me.DockSite4.Name = "DockSite4"
        Me.DockSite4.TabStop = False
        'BarAusgabe
        resources.ApplyResources(Me.BarAusgabe, "BarAusgabe")
        Me.BarAusgabe.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.BarAusgabe.AutoSyncBarCaption = True
        Me.BarAusgabe.CloseSingleTab = True
        Me.BarAusgabe.Controls.Add(Me.PanelDockContainer3)
        Me.BarAusgabe.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.BarAusgabe.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem8})
        Me.BarAusgabe.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.BarAusgabe.Name = "BarAusgabe"
        Me.BarAusgabe.Stretch = True
        Me.BarAusgabe.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarAusgabe.TabStop = False
        'PanelDockContainer3
        Me.PanelDockContainer3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelDockContainer3.Controls.Add(Me.ToolStrip3)
        Me.PanelDockContainer3.Controls.Add(Me.AdvTreeErrorProvider)
        Me.PanelDockContainer3.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.PanelDockContainer3, "PanelDockContainer3")
        Me.PanelDockContainer3.Name = "PanelDockContainer3"
        Me.PanelDockContainer3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer3.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelDockContainer3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer3.Style.GradientAngle = 90
        'ToolStrip3
        Me.ToolStrip3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAusgabeRefresh, Me.ToolStripButtonAusgabeToggleExpand, Me.ToolStripButtonAusgabeLoeschen})
        resources.ApplyResources(Me.ToolStrip3, "ToolStrip3")
        Me.ToolStrip3.Name = "ToolStrip3"
        'ToolStripButtonAusgabeRefresh
        Me.ToolStripButtonAusgabeRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAusgabeRefresh.Image = My.Resources.Resources.arrow_refresh
        resources.ApplyResources(Me.ToolStripButtonAusgabeRefresh, "ToolStripButtonAusgabeRefresh")
        Me.ToolStripButtonAusgabeRefresh.Name = "ToolStripButtonAusgabeRefresh"
        'ToolStripButtonAusgabeToggleExpand
        Me.ToolStripButtonAusgabeToggleExpand.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAusgabeToggleExpand.Image = My.Resources.Resources.toggle_expand
        resources.ApplyResources(Me.ToolStripButtonAusgabeToggleExpand, "ToolStripButtonAusgabeToggleExpand")
        Me.ToolStripButtonAusgabeToggleExpand.Name = "ToolStripButtonAusgabeToggleExpand"
        'ToolStripButtonAusgabeLoeschen
        Me.ToolStripButtonAusgabeLoeschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAusgabeLoeschen.Image = My.Resources.Resources.cross
        resources.ApplyResources(Me.ToolStripButtonAusgabeLoeschen, "ToolStripButtonAusgabeLoeschen")
        Me.ToolStripButtonAusgabeLoeschen.Name = "ToolStripButtonAusgabeLoeschen"
        'AdvTreeErrorProvider
        Me.AdvTreeErrorProvider.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTreeErrorProvider.AllowDrop = True
        Me.AdvTreeErrorProvider.AllowExternalDrop = False
        resources.ApplyResources(Me.AdvTreeErrorProvider, "AdvTreeErrorProvider")
        Me.AdvTreeErrorProvider.BackColor = System.Drawing.SystemColors.Window
        Me.AdvTreeErrorProvider.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTreeErrorProvider.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTreeErrorProvider.CellStyleDefault = Me.ElementStyle1
        Me.AdvTreeErrorProvider.CellStyleSelected = Me.ElementStyle1
        Me.AdvTreeErrorProvider.Columns.Add(Me.ColumnHeader1)
        Me.AdvTreeErrorProvider.ColumnStyleNormal = Me.ElementStyle1
        Me.AdvTreeErrorProvider.ColumnsVisible = False
        Me.AdvTreeErrorProvider.ContextMenuStrip = Me.ContextMenuStrip1
        Me.AdvTreeErrorProvider.ExpandBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdvTreeErrorProvider.GridColumnLines = False
        Me.AdvTreeErrorProvider.GridLinesColor = System.Drawing.Color.White
        Me.AdvTreeErrorProvider.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.AdvTreeErrorProvider.Name = "AdvTreeErrorProvider"
        Me.AdvTreeErrorProvider.NodesConnector = Me.NodeConnector1
        Me.AdvTreeErrorProvider.NodeStyle = Me.ElementStyle1
        Me.AdvTreeErrorProvider.NodeStyleExpanded = Me.ElementStyle1
        Me.AdvTreeErrorProvider.NodeStyleSelected = Me.ElementStyle1
        Me.AdvTreeErrorProvider.PathSeparator = ";"
        Me.AdvTreeErrorProvider.SelectionBox = False
        Me.AdvTreeErrorProvider.Styles.Add(Me.ElementStyle1)
        Me.AdvTreeErrorProvider.Styles.Add(Me.ElementStyleInfo)
        Me.AdvTreeErrorProvider.Styles.Add(Me.ElementStyle2)
        'ElementStyle1
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.HotTrack
        Me.ElementStyle1.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.ElementStyle1.TextTrimming = DevComponents.DotNetBar.eStyleTextTrimming.EllipsisPath
        Me.ElementStyle1.WordWrap = True
        'ColumnHeader1
        Me.ColumnHeader1.Editable = False
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.ColumnHeader1.StretchToFill = True
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        Me.ColumnHeader1.Width.Absolute = 150
        'ContextMenuStrip1
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlleMeldungenLöschenToolStripMenuItem, Me.VerordngAnzeigenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        'AlleMeldungenLöschenToolStripMenuItem
        Me.AlleMeldungenLöschenToolStripMenuItem.Name = "AlleMeldungenLöschenToolStripMenuItem"
        resources.ApplyResources(Me.AlleMeldungenLöschenToolStripMenuItem, "AlleMeldungenLöschenToolStripMenuItem")
        'VerordngAnzeigenToolStripMenuItem
        Me.VerordngAnzeigenToolStripMenuItem.Name = "VerordngAnzeigenToolStripMenuItem"
        resources.ApplyResources(Me.VerordngAnzeigenToolStripMenuItem, "VerordngAnzeigenToolStripMenuItem")
        'NodeConnector1
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        'ElementStyleInfo
        Me.ElementStyleInfo.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyleInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementStyleInfo.Name = "ElementStyleInfo"
        Me.ElementStyleInfo.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarCaptionBackground
        Me.ElementStyleInfo.WordWrap = True
        'ElementStyle2
        Me.ElementStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.ElementStyle2.BackColor2 = System.Drawing.Color.Navy
        Me.ElementStyle2.BackColorGradientAngle = 90
        Me.ElementStyle2.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderBottomWidth = 1
        Me.ElementStyle2.BorderColor = System.Drawing.Color.Navy
        Me.ElementStyle2.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderLeftWidth = 1
        Me.ElementStyle2.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderRightWidth = 1
        Me.ElementStyle2.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderTopWidth = 1
        Me.ElementStyle2.CornerDiameter = 4
        Me.ElementStyle2.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle2.Description = "BlueNight"
        Me.ElementStyle2.Name = "ElementStyle2"
        Me.ElementStyle2.PaddingBottom = 1
        Me.ElementStyle2.PaddingLeft = 1
        Me.ElementStyle2.PaddingRight = 1
        Me.ElementStyle2.PaddingTop = 1
        Me.ElementStyle2.TextColor = System.Drawing.Color.White
        'DockContainerItem8
        Me.DockContainerItem8.Control = Me.PanelDockContainer3
        Me.DockContainerItem8.Name = "DockContainerItem8"
        resources.ApplyResources(Me.DockContainerItem8, "DockContainerItem8")
        'BarTxtWindow
        resources.ApplyResources(Me.BarTxtWindow, "BarTxtWindow")
        Me.BarTxtWindow.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.BarTxtWindow.AutoSyncBarCaption = True
        Me.BarTxtWindow.CloseSingleTab = True
        Me.BarTxtWindow.Controls.Add(Me.PanelDockContainer5)
        Me.BarTxtWindow.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.BarTxtWindow.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem10})
        Me.BarTxtWindow.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.BarTxtWindow.Name = "BarTxtWindow"
        Me.BarTxtWindow.Stretch = True
        Me.BarTxtWindow.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarTxtWindow.TabStop = False
        'PanelDockContainer5
        Me.PanelDockContainer5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelDockContainer5.Controls.Add(Me.RichTextBoxTxt)
        Me.PanelDockContainer5.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.PanelDockContainer5, "PanelDockContainer5")
        Me.PanelDockContainer5.Name = "PanelDockContainer5"
        Me.PanelDockContainer5.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer5.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelDockContainer5.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer5.Style.GradientAngle = 90
        'RichTextBoxTxt
        Me.RichTextBoxTxt.ContextMenuStrip = Me.ContextMenuStripMeldungen
        resources.ApplyResources(Me.RichTextBoxTxt, "RichTextBoxTxt")
        Me.RichTextBoxTxt.EnableAutoDragDrop = True
        Me.RichTextBoxTxt.Name = "RichTextBoxTxt"
        'ContextMenuStripMeldungen
        Me.ContextMenuStripMeldungen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlleMeldungenLöschenToolStripMenuItem1})
        Me.ContextMenuStripMeldungen.Name = "ContextMenuStripMeldungen"
        resources.ApplyResources(Me.ContextMenuStripMeldungen, "ContextMenuStripMeldungen")
        'AlleMeldungenLöschenToolStripMenuItem1
        Me.AlleMeldungenLöschenToolStripMenuItem1.Name = "AlleMeldungenLöschenToolStripMenuItem1"
        resources.ApplyResources(Me.AlleMeldungenLöschenToolStripMenuItem1, "AlleMeldungenLöschenToolStripMenuItem1")
        'DockContainerItem10
        Me.DockContainerItem10.Control = Me.PanelDockContainer5
        Me.DockContainerItem10.Name = "DockContainerItem10"
        resources.ApplyResources(Me.DockContainerItem10, "DockContainerItem10")
        'DockSite1
        Me.DockSite1.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite1.Controls.Add(Me.BarHilfe)
        Me.DockSite1.Controls.Add(Me.BarBibliothek)
        Me.DockSite1.Controls.Add(Me.BarPBerichte)
        resources.ApplyResources(Me.DockSite1, "DockSite1")
        Me.DockSite1.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer(New DevComponents.DotNetBar.DocumentBaseContainer() {New DevComponents.DotNetBar.DocumentBarContainer(Me.BarHilfe, 280, 111), New DevComponents.DotNetBar.DocumentBarContainer(Me.BarBibliothek, 285, 111), New DevComponents.DotNetBar.DocumentBarContainer(Me.BarPBerichte, 423, 111)}, DevComponents.DotNetBar.eOrientation.Horizontal)
        Me.DockSite1.Name = "DockSite1"
        Me.DockSite1.TabStop = False
        'BarHilfe
        resources.ApplyResources(Me.BarHilfe, "BarHilfe")
        Me.BarHilfe.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.BarHilfe.AutoSyncBarCaption = True
        Me.BarHilfe.CloseSingleTab = True
        Me.BarHilfe.Controls.Add(Me.PanelDockContainer1)
        Me.BarHilfe.DockOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.BarHilfe.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.BarHilfe.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem6})
        Me.BarHilfe.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.BarHilfe.Name = "BarHilfe"
        Me.BarHilfe.Stretch = True
        Me.BarHilfe.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarHilfe.TabStop = False
        'PanelDockContainer1
        Me.PanelDockContainer1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelDockContainer1.Controls.Add(Me.ToolStrip1)
        Me.PanelDockContainer1.Controls.Add(Me.HelpBrowser)
        Me.PanelDockContainer1.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.PanelDockContainer1, "PanelDockContainer1")
        Me.PanelDockContainer1.Name = "PanelDockContainer1"
        Me.PanelDockContainer1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelDockContainer1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer1.Style.GradientAngle = 90
        'ToolStrip1
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonHome})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.Name = "ToolStrip1"
        'ToolStripButtonHome
        Me.ToolStripButtonHome.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButtonHome, "ToolStripButtonHome")
        Me.ToolStripButtonHome.Name = "ToolStripButtonHome"
        'HelpBrowser
        resources.ApplyResources(Me.HelpBrowser, "HelpBrowser")
        Me.HelpBrowser.Name = "HelpBrowser"
        Me.HelpBrowser.Url = New System.Uri("C:\Users\devuser\Documents\2014\Minezo\work\Minezo\bin\Debug\Hilfe\hilfe.html" & _
                "", System.UriKind.Absolute)
        'DockContainerItem6
        Me.DockContainerItem6.Control = Me.PanelDockContainer1
        Me.DockContainerItem6.Name = "DockContainerItem6"
        resources.ApplyResources(Me.DockContainerItem6, "DockContainerItem6")
        'BarBibliothek
        resources.ApplyResources(Me.BarBibliothek, "BarBibliothek")
        Me.BarBibliothek.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.BarBibliothek.AutoSyncBarCaption = True
        Me.BarBibliothek.CloseSingleTab = True
        Me.BarBibliothek.Controls.Add(Me.PanelDockContainer2)
        Me.BarBibliothek.GrabHandleStyle = DevComponents.DotNetBar.eGrabHandleStyle.Caption
        Me.BarBibliothek.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.DockContainerItem7})
        Me.BarBibliothek.LayoutType = DevComponents.DotNetBar.eLayoutType.DockContainer
        Me.BarBibliothek.Name = "BarBibliothek"
        Me.BarBibliothek.Stretch = True
        Me.BarBibliothek.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BarBibliothek.TabStop = False
        'PanelDockContainer2
        Me.PanelDockContainer2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.PanelDockContainer2.Controls.Add(Me.SplitContainerTextbausteineEdit)
        Me.PanelDockContainer2.Controls.Add(Me.TextbstBindingNavigator)
        Me.PanelDockContainer2.DisabledBackColor = System.Drawing.Color.Empty
        resources.ApplyResources(Me.PanelDockContainer2, "PanelDockContainer2")
        Me.PanelDockContainer2.Name = "PanelDockContainer2"
        Me.PanelDockContainer2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelDockContainer2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer2.Style.GradientAngle = 90
        'SplitContainerTextbausteineEdit
        resources.ApplyResources(Me.SplitContainerTextbausteineEdit, "SplitContainerTextbausteineEdit")
        Me.SplitContainerTextbausteineEdit.Name = "SplitContainerTextbausteineEdit"
        'SplitContainerTextbausteineEdit.Panel1
        Me.SplitContainerTextbausteineEdit.Panel1.BackColor = System.Drawing.SystemColors.Info
        Me.SplitContainerTextbausteineEdit.Panel1.Controls.Add(Me.ButtonXTextbausteineAbbrechen)
        Me.SplitContainerTextbausteineEdit.Panel1.Controls.Add(Me.ButtonXTextbausteineOK)
        Me.SplitContainerTextbausteineEdit.Panel1.Controls.Add(Me.TextBoxXTextbausteineText)
        Me.SplitContainerTextbausteineEdit.Panel1.Controls.Add(Me.ComboBoxExTextbausteineKategorie)
        Me.SplitContainerTextbausteineEdit.Panel1.ForeColor = System.Drawing.Color.Black
        'SplitContainerTextbausteineEdit.Panel2
        Me.SplitContainerTextbausteineEdit.Panel2.Controls.Add(Me.SuperGridControlBibliothek)
        'ButtonXTextbausteineAbbrechen
        Me.ButtonXTextbausteineAbbrechen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        resources.ApplyResources(Me.ButtonXTextbausteineAbbrechen, "ButtonXTextbausteineAbbrechen")
        Me.ButtonXTextbausteineAbbrechen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXTextbausteineAbbrechen.Image = My.Resources.Resources.close47
        Me.ButtonXTextbausteineAbbrechen.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonXTextbausteineAbbrechen.Name = "ButtonXTextbausteineAbbrechen"
        Me.ButtonXTextbausteineAbbrechen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        'ButtonXTextbausteineOK
        Me.ButtonXTextbausteineOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        resources.ApplyResources(Me.ButtonXTextbausteineOK, "ButtonXTextbausteineOK")
        Me.ButtonXTextbausteineOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXTextbausteineOK.Image = My.Resources.Resources.done
        Me.ButtonXTextbausteineOK.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonXTextbausteineOK.Name = "ButtonXTextbausteineOK"
        Me.ButtonXTextbausteineOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        'TextBoxXTextbausteineText
        resources.ApplyResources(Me.TextBoxXTextbausteineText, "TextBoxXTextbausteineText")
        Me.TextBoxXTextbausteineText.BackColor = System.Drawing.Color.White
        Me.TextBoxXTextbausteineText.Border.Class = "TextBoxBorder"
        Me.TextBoxXTextbausteineText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTextbausteineText.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTextbausteineText.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTextbausteineText.Name = "TextBoxXTextbausteineText"
        Me.TextBoxXTextbausteineText.PreventEnterBeep = True
        Me.SuperValidatorTextbaustein.SetValidator1(Me.TextBoxXTextbausteineText, Me.RequiredFieldValidator2)
        Me.TextBoxXTextbausteineText.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        'ComboBoxExTextbausteineKategorie
        resources.ApplyResources(Me.ComboBoxExTextbausteineKategorie, "ComboBoxExTextbausteineKategorie")
        Me.ComboBoxExTextbausteineKategorie.DisplayMember = "Text"
        Me.ComboBoxExTextbausteineKategorie.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExTextbausteineKategorie.FormattingEnabled = True
        Me.ComboBoxExTextbausteineKategorie.Name = "ComboBoxExTextbausteineKategorie"
        Me.ComboBoxExTextbausteineKategorie.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperValidatorTextbaustein.SetValidator1(Me.ComboBoxExTextbausteineKategorie, Me.RequiredFieldValidator1)
        Me.ComboBoxExTextbausteineKategorie.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        'SuperGridControlBibliothek
        Me.SuperGridControlBibliothek.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.SuperGridControlBibliothek, "SuperGridControlBibliothek")
        Me.SuperGridControlBibliothek.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlBibliothek.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlBibliothek.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.SuperGridControlBibliothek.Name = "SuperGridControlBibliothek"
        Me.SuperGridControlBibliothek.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControlBibliothek.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControlBibliothek.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControlBibliothek.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControlBibliothek.PrimaryGrid.DataSource = Me.TextbstBindingSource
        Me.SuperGridControlBibliothek.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        'GridColumn1
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        'GridColumn2
        Me.GridColumn2.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        End Sub

    End Class
