Imports DevComponents.DotNetBar
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar.SuperGrid
Partial Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Friend WithEvents ButtonItemPraxisdaten As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ErrorMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonHome As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonItemPatientenkartei As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BarAusgabe As DevComponents.DotNetBar.Bar
    Friend WithEvents PanelDockContainer3 As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem8 As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents AdvTreeErrorProvider As DevComponents.AdvTree.AdvTree
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AlleMeldungenLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarRezeptSuche As DevComponents.DotNetBar.Bar
    Friend WithEvents PanelDockContainer4 As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem9 As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents AdvTreeSuche As DevComponents.AdvTree.AdvTree
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBoxSucheRezepte As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ComboItemKalender As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItemHilfe As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItemMeldungen As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItemRezeptliste As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItemAnsichten As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemAnsichtHilfe As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemAnsichtRezept As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemAnsichtAusgabe As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuStripKalender As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemNeuenTermin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonItemDebug As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTerminliste As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemDebugFenster As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolStripButtonAlleRezepteAnzeigen As System.Windows.Forms.ToolStripButton
    Friend WithEvents RibbonPanel6 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBarKassenbuch As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItemOffenePosten As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItemKassenbuch As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItemEGK As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel7 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItemHMV18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemHMV14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItemHMV As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents BarTxtWindow As DevComponents.DotNetBar.Bar
    Friend WithEvents PanelDockContainer5 As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem10 As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents RichTextBoxTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonItemAnsichtMeldungen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonPanel8 As DevComponents.DotNetBar.RibbonPanel
End Class
