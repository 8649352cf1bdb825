<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormKalender
    Inherits DevComponents.DotNetBar.Office2007Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CalendarView1 = New DevComponents.DotNetBar.Schedule.CalendarView()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItemTag = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemWoche = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemMonat = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemZurueck = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemHeute = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemVor = New DevComponents.DotNetBar.ButtonItem()
        Me.ComboBoxItemFilterStandort = New DevComponents.DotNetBar.ComboBoxItem()
        Me.PanelStatus = New System.Windows.Forms.Panel()
        Me.TextBoxXUpdateEnabled = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ProgressBarXKalenderUpdate = New DevComponents.DotNetBar.Controls.ProgressBarX()
        Me.AdvTreePatienten = New DevComponents.AdvTree.AdvTree()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle3 = New DevComponents.DotNetBar.ElementStyle()
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.InContentContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemNeuenFreienTermin = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemTelefontermin = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemPatiententermin = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAbwesend = New DevComponents.DotNetBar.ButtonItem()
        Me.InTabContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.InTabRemoveTab = New DevComponents.DotNetBar.ButtonItem()
        Me.InTabAddNewTab = New DevComponents.DotNetBar.ButtonItem()
        Me.InTabReplaceTab = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemOnlyThisUser = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemLastView = New DevComponents.DotNetBar.ButtonItem()
        Me.InAllDayPanelContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAllDayPanelMove = New DevComponents.DotNetBar.ButtonItem()
        Me.AppointmentContextMenu = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemAendern = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemVerschieben = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFolgetermin = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFolgeAnschluss = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFolgeMorgen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFolgeNaechsteWoche = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFolgeZweiWochen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFolgeJedeWoche = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemWahrgenommen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemTerminNichtWahrgenommen = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemTerminstatusReset = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemFaktorChange = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemGeheZuPatient = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemGeheZuPatientenakte = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemGeheZuVerordnung = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItemTerminLoeschen = New DevComponents.DotNetBar.ButtonItem()
        Me.PanelStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemTag, Me.ButtonItemWoche, Me.ButtonItemMonat, Me.ButtonItemZurueck, Me.ButtonItemHeute, Me.ButtonItemVor, Me.ComboBoxItemFilterStandort})
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1000, 25)
        Me.ButtonItemTag.Name = "ButtonItemTag"
        Me.ButtonItemTag.Text = "Tag"
        Me.ButtonItemWoche.Name = "ButtonItemWoche"
        Me.ButtonItemWoche.Text = "Woche"
        Me.ButtonItemMonat.Name = "ButtonItemMonat"
        Me.ButtonItemMonat.Text = "Monat"
        Me.ButtonItemZurueck.BeginGroup = True
        Me.ButtonItemZurueck.Name = "ButtonItemZurueck"
        Me.ButtonItemZurueck.Text = "<"
        Me.ButtonItemHeute.Name = "ButtonItemHeute"
        Me.ButtonItemHeute.Text = "Heute"
        Me.ButtonItemVor.Name = "ButtonItemVor"
        Me.ButtonItemVor.Text = ">"
        Me.ComboBoxItemFilterStandort.BeginGroup = True
        Me.ComboBoxItemFilterStandort.Caption = "Standort"
        Me.ComboBoxItemFilterStandort.Name = "ComboBoxItemFilterStandort"
        '
        'PanelStatus
        '
        Me.PanelStatus.Controls.Add(Me.ProgressBarXKalenderUpdate)
        Me.PanelStatus.Controls.Add(Me.TextBoxXUpdateEnabled)
        Me.PanelStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelStatus.Name = "PanelStatus"
        Me.PanelStatus.Size = New System.Drawing.Size(1000, 20)
        Me.TextBoxXUpdateEnabled.BackColor = System.Drawing.Color.ForestGreen
        Me.TextBoxXUpdateEnabled.Dock = System.Windows.Forms.DockStyle.Left
        Me.TextBoxXUpdateEnabled.Name = "TextBoxXUpdateEnabled"
        Me.TextBoxXUpdateEnabled.ReadOnly = True
        Me.TextBoxXUpdateEnabled.Size = New System.Drawing.Size(20, 20)
        Me.TextBoxXUpdateEnabled.TabStop = False
        Me.ProgressBarXKalenderUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProgressBarXKalenderUpdate.Name = "ProgressBarXKalenderUpdate"
        Me.ProgressBarXKalenderUpdate.Visible = False
        '
        'AdvTreePatienten
        '
        Me.AdvTreePatienten.Dock = System.Windows.Forms.DockStyle.Left
        Me.AdvTreePatienten.Name = "AdvTreePatienten"
        Me.AdvTreePatienten.Size = New System.Drawing.Size(250, 500)
        Me.AdvTreePatienten.Styles.Add(Me.ElementStyle2)
        Me.AdvTreePatienten.Styles.Add(Me.ElementStyle3)
        Me.ElementStyle2.Name = "ElementStyle2"
        Me.ElementStyle2.TextColor = System.Drawing.Color.Red
        Me.ElementStyle3.Name = "ElementStyle3"
        Me.ElementStyle3.TextColor = System.Drawing.SystemColors.ControlText
        '
        'CalendarView1
        '
        Me.CalendarView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CalendarView1.Name = "CalendarView1"
        Me.CalendarView1.SelectedView = DevComponents.DotNetBar.Schedule.eCalendarView.Week
        '
        'ContextMenuBar1 (the names of fixed menu items must not be empty: ResetTabContextMenu removes unnamed items)
        '
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InContentContextMenu, Me.InTabContextMenu, Me.InAllDayPanelContextMenu, Me.AppointmentContextMenu})
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.InContentContextMenu.Name = "InContentContextMenu"
        Me.InContentContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemNeuenFreienTermin, Me.ButtonItemTelefontermin, Me.ButtonItemPatiententermin, Me.ButtonItemAbwesend})
        Me.ButtonItemNeuenFreienTermin.Name = "ButtonItemNeuenFreienTermin"
        Me.ButtonItemNeuenFreienTermin.Text = "Neuer Termin"
        Me.ButtonItemTelefontermin.Name = "ButtonItemTelefontermin"
        Me.ButtonItemTelefontermin.Text = "Neuer Telefontermin"
        Me.ButtonItemPatiententermin.Name = "ButtonItemPatiententermin"
        Me.ButtonItemPatiententermin.Text = "Neuer Patiententermin"
        Me.ButtonItemAbwesend.Name = "ButtonItemAbwesend"
        Me.ButtonItemAbwesend.Text = "Abwesend"
        Me.InTabContextMenu.Name = "InTabContextMenu"
        Me.InTabContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.InTabRemoveTab, Me.InTabAddNewTab, Me.InTabReplaceTab, Me.ButtonItemOnlyThisUser, Me.ButtonItemLastView})
        Me.InTabRemoveTab.Name = "InTabRemoveTab"
        Me.InTabRemoveTab.Text = "Entferne Kalender"
        Me.InTabAddNewTab.BeginGroup = True
        Me.InTabAddNewTab.Name = "InTabAddNewTab"
        Me.InTabAddNewTab.Text = "Kalender hinzufügen:"
        Me.InTabReplaceTab.BeginGroup = True
        Me.InTabReplaceTab.Name = "InTabReplaceTab"
        Me.InTabReplaceTab.Text = "Ersetze Kalender"
        Me.ButtonItemOnlyThisUser.BeginGroup = True
        Me.ButtonItemOnlyThisUser.Name = "ButtonItemOnlyThisUser"
        Me.ButtonItemOnlyThisUser.Text = "Nur diesen Kalender anzeigen"
        Me.ButtonItemLastView.Enabled = False
        Me.ButtonItemLastView.Name = "ButtonItemLastView"
        Me.ButtonItemLastView.Text = "Letzte Ansicht"
        Me.InAllDayPanelContextMenu.Name = "InAllDayPanelContextMenu"
        Me.InAllDayPanelContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemAllDayPanelMove})
        Me.ButtonItemAllDayPanelMove.Name = "ButtonItemAllDayPanelMove"
        Me.ButtonItemAllDayPanelMove.Text = "Auf Arbeitsbeginn legen"
        Me.AppointmentContextMenu.Name = "AppointmentContextMenu"
        Me.AppointmentContextMenu.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemAendern, Me.ButtonItemVerschieben, Me.ButtonItemFolgetermin, Me.ButtonItemWahrgenommen, Me.ButtonItemTerminNichtWahrgenommen, Me.ButtonItemTerminstatusReset, Me.ButtonItemFaktorChange, Me.ButtonItemGeheZuPatient, Me.ButtonItemGeheZuPatientenakte, Me.ButtonItemGeheZuVerordnung, Me.ButtonItemTerminLoeschen})
        Me.ButtonItemAendern.Name = "ButtonItemAendern"
        Me.ButtonItemAendern.Text = "Ändern"
        Me.ButtonItemVerschieben.Name = "ButtonItemVerschieben"
        Me.ButtonItemVerschieben.Text = "Verschieben"
        Me.ButtonItemFolgetermin.Name = "ButtonItemFolgetermin"
        Me.ButtonItemFolgetermin.Text = "Folgetermin"
        Me.ButtonItemFolgetermin.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItemFolgeAnschluss, Me.ButtonItemFolgeMorgen, Me.ButtonItemFolgeNaechsteWoche, Me.ButtonItemFolgeZweiWochen, Me.ButtonItemFolgeJedeWoche})
        Me.ButtonItemFolgeAnschluss.Name = "ButtonItemFolgeAnschluss"
        Me.ButtonItemFolgeAnschluss.Tag = "anschluss"
        Me.ButtonItemFolgeAnschluss.Text = "Im Anschluss"
        Me.ButtonItemFolgeMorgen.Name = "ButtonItemFolgeMorgen"
        Me.ButtonItemFolgeMorgen.Tag = "morgen"
        Me.ButtonItemFolgeMorgen.Text = "Morgen"
        Me.ButtonItemFolgeNaechsteWoche.Name = "ButtonItemFolgeNaechsteWoche"
        Me.ButtonItemFolgeNaechsteWoche.Tag = "naechstewoche"
        Me.ButtonItemFolgeNaechsteWoche.Text = "Nächste Woche"
        Me.ButtonItemFolgeZweiWochen.Name = "ButtonItemFolgeZweiWochen"
        Me.ButtonItemFolgeZweiWochen.Tag = "zweiwochen"
        Me.ButtonItemFolgeZweiWochen.Text = "In zwei Wochen"
        Me.ButtonItemFolgeJedeWoche.Name = "ButtonItemFolgeJedeWoche"
        Me.ButtonItemFolgeJedeWoche.Tag = "wiederholen"
        Me.ButtonItemFolgeJedeWoche.Text = "Jede Woche"
        Me.ButtonItemWahrgenommen.BeginGroup = True
        Me.ButtonItemWahrgenommen.Name = "ButtonItemWahrgenommen"
        Me.ButtonItemWahrgenommen.Text = "Wahrgenommen"
        Me.ButtonItemTerminNichtWahrgenommen.Name = "ButtonItemTerminNichtWahrgenommen"
        Me.ButtonItemTerminNichtWahrgenommen.Text = "Nicht wahrgenommen"
        Me.ButtonItemTerminstatusReset.Name = "ButtonItemTerminstatusReset"
        Me.ButtonItemTerminstatusReset.Text = "Status zurücksetzen"
        Me.ButtonItemFaktorChange.Name = "ButtonItemFaktorChange"
        Me.ButtonItemFaktorChange.Text = "Faktor ändern"
        Me.ButtonItemGeheZuPatient.BeginGroup = True
        Me.ButtonItemGeheZuPatient.Name = "ButtonItemGeheZuPatient"
        Me.ButtonItemGeheZuPatient.Tag = "stammdaten"
        Me.ButtonItemGeheZuPatient.Text = "Gehe zu Patient"
        Me.ButtonItemGeheZuPatientenakte.Name = "ButtonItemGeheZuPatientenakte"
        Me.ButtonItemGeheZuPatientenakte.Tag = "patientenakte"
        Me.ButtonItemGeheZuPatientenakte.Text = "Gehe zu Patientenakte"
        Me.ButtonItemGeheZuVerordnung.Name = "ButtonItemGeheZuVerordnung"
        Me.ButtonItemGeheZuVerordnung.Tag = "verordnung"
        Me.ButtonItemGeheZuVerordnung.Text = "Gehe zu Verordnung"
        Me.ButtonItemTerminLoeschen.BeginGroup = True
        Me.ButtonItemTerminLoeschen.Name = "ButtonItemTerminLoeschen"
        Me.ButtonItemTerminLoeschen.Text = "Termin löschen"
        '
        'FormKalender
        '
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.CalendarView1)
        Me.Controls.Add(Me.AdvTreePatienten)
        Me.Controls.Add(Me.PanelStatus)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.ContextMenuBar1)
        Me.Name = "FormKalender"
        Me.Text = "Kalender"
        Me.PanelStatus.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents CalendarView1 As DevComponents.DotNetBar.Schedule.CalendarView
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItemTag As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemWoche As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemMonat As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZurueck As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemHeute As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemVor As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboBoxItemFilterStandort As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents PanelStatus As System.Windows.Forms.Panel
    Friend WithEvents TextBoxXUpdateEnabled As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ProgressBarXKalenderUpdate As DevComponents.DotNetBar.Controls.ProgressBarX
    Friend WithEvents AdvTreePatienten As DevComponents.AdvTree.AdvTree
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle3 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents InContentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemNeuenFreienTermin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTelefontermin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemPatiententermin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemAbwesend As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabRemoveTab As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabAddNewTab As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InTabReplaceTab As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemOnlyThisUser As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemLastView As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents InAllDayPanelContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemAllDayPanelMove As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents AppointmentContextMenu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemAendern As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemVerschieben As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFolgetermin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFolgeAnschluss As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFolgeMorgen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFolgeNaechsteWoche As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFolgeZweiWochen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFolgeJedeWoche As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemWahrgenommen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTerminNichtWahrgenommen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTerminstatusReset As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemFaktorChange As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemGeheZuPatient As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemGeheZuPatientenakte As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemGeheZuVerordnung As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTerminLoeschen As DevComponents.DotNetBar.ButtonItem
End Class
