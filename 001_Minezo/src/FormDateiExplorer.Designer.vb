<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDateiExplorer
    Inherits DevComponents.DotNetBar.Office2007Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDateiExplorer))
        Me.SuperGridControlPrivatrechng = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.EignerIK = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Eigner = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Datum = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Patient = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Nummer = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Rechnung = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.link = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.open = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.print = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperGridControl302 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.EignerIK302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Eigner302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Datum302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Empfaenger302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Email302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Nummer302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Rechnung302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.open302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.print302 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem5 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTooltipOpen = New DevComponents.DotNetBar.SuperTooltip()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SuperGridControlPrivatrechng
        '
        Me.SuperGridControlPrivatrechng.BackColor = System.Drawing.Color.White
        Me.SuperGridControlPrivatrechng.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.SuperGridControlPrivatrechng.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlPrivatrechng.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlPrivatrechng.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlPrivatrechng.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControlPrivatrechng.Name = "SuperGridControlPrivatrechng"
        '
        '
        '
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.EignerIK)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.Eigner)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.Datum)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.Patient)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.Nummer)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.Rechnung)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.link)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.open)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns.Add(Me.print)
        Me.SuperGridControlPrivatrechng.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = CType(0, DevComponents.DotNetBar.SuperGrid.Style.Alignment)
        Me.SuperGridControlPrivatrechng.Size = New System.Drawing.Size(1059, 463)
        Me.SuperGridControlPrivatrechng.TabIndex = 0
        Me.SuperGridControlPrivatrechng.Text = "SuperGridControl1"
        '
        'EignerIK
        '
        Me.EignerIK.AllowEdit = False
        Me.EignerIK.HeaderText = "Eigentümer IK"
        Me.EignerIK.Name = "EignerIK"
        Me.EignerIK.ReadOnly = True
        '
        'Eigner
        '
        Me.Eigner.AllowEdit = False
        Me.Eigner.HeaderText = "Eigentümer"
        Me.Eigner.Name = "Eigner"
        Me.Eigner.ReadOnly = True
        Me.Eigner.Width = 180
        '
        'Datum
        '
        Me.Datum.AllowEdit = False
        Me.Datum.HeaderText = "Datum"
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.Width = 140
        '
        'Patient
        '
        Me.Patient.AllowEdit = False
        Me.Patient.HeaderText = "Patient/Rechnungsempfänger"
        Me.Patient.Name = "Patient"
        Me.Patient.ReadOnly = True
        Me.Patient.Width = 180
        '
        'Nummer
        '
        Me.Nummer.AllowEdit = False
        Me.Nummer.HeaderText = "Rechnungsnummer"
        Me.Nummer.Name = "Nummer"
        Me.Nummer.ReadOnly = True
        '
        'Rechnung
        '
        Me.Rechnung.AllowEdit = False
        Me.Rechnung.HeaderText = "Rechnung"
        Me.Rechnung.Name = "Rechnung"
        Me.Rechnung.ReadOnly = True
        '
        'link
        '
        Me.link.AllowEdit = False
        Me.link.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridLabelXEditControl)
        Me.link.HeaderText = "Link"
        Me.link.Name = "link"
        Me.link.ReadOnly = True
        '
        'open
        '
        Me.open.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.open.HeaderText = "öffnen"
        Me.open.Name = "open"
        '
        'print
        '
        Me.print.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.print.HeaderText = "drucken"
        Me.print.Name = "print"
        '
        'SuperGridControl302
        '
        Me.SuperGridControl302.BackColor = System.Drawing.Color.White
        Me.SuperGridControl302.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.SuperGridControl302.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl302.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl302.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl302.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl302.Name = "SuperGridControl302"
        '
        '
        '
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.EignerIK302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.Eigner302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.Datum302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.Empfaenger302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.Email302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.Nummer302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.Rechnung302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.open302)
        Me.SuperGridControl302.PrimaryGrid.Columns.Add(Me.print302)
        Me.SuperGridControl302.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = CType(0, DevComponents.DotNetBar.SuperGrid.Style.Alignment)
        Me.SuperGridControl302.Size = New System.Drawing.Size(1059, 463)
        Me.SuperGridControl302.TabIndex = 3
        Me.SuperGridControl302.Text = "SuperGridControl1"
        '
        'EignerIK302
        '
        Me.EignerIK302.AllowEdit = False
        Me.EignerIK302.HeaderText = "Eigentümer IK"
        Me.EignerIK302.Name = "EignerIK302"
        Me.EignerIK302.ReadOnly = True
        '
        'Eigner302
        '
        Me.Eigner302.AllowEdit = False
        Me.Eigner302.HeaderText = "Eigentümer"
        Me.Eigner302.Name = "Eigner302"
        Me.Eigner302.ReadOnly = True
        '
        'Datum302
        '
        Me.Datum302.AllowEdit = False
        Me.Datum302.HeaderText = "Datum"
        Me.Datum302.Name = "Datum302"
        Me.Datum302.ReadOnly = True
        '
        'Empfaenger302
        '
        Me.Empfaenger302.AllowEdit = False
        Me.Empfaenger302.HeaderText = "Empfänger"
        Me.Empfaenger302.Name = "Empfaenger302"
        Me.Empfaenger302.ReadOnly = True
        '
        'Email302
        '
        Me.Email302.AllowEdit = False
        Me.Email302.HeaderText = "Email"
        Me.Email302.Name = "Email302"
        Me.Email302.ReadOnly = True
        '
        'Nummer302
        '
        Me.Nummer302.AllowEdit = False
        Me.Nummer302.HeaderText = "Rechnungsnummer"
        Me.Nummer302.Name = "Nummer302"
        Me.Nummer302.ReadOnly = True
        '
        'Rechnung302
        '
        Me.Rechnung302.AllowEdit = False
        Me.Rechnung302.HeaderText = "Rechnung"
        Me.Rechnung302.Name = "Rechnung302"
        Me.Rechnung302.ReadOnly = True
        '
        'open302
        '
        Me.open302.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.open302.HeaderText = "öffnen"
        Me.open302.Name = "open302"
        '
        'print302
        '
        Me.print302.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.print302.HeaderText = "drucken"
        Me.print302.Name = "print302"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Abrechnung nach $302 SGB"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Privatrechnungen/Barverkauf"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonRefresh})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1059, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripButtonRefresh.Text = "aktualisieren"
        '
        'SuperTabItem4
        '
        Me.SuperTabItem4.GlobalItem = False
        Me.SuperTabItem4.Name = "SuperTabItem4"
        Me.SuperTabItem4.Text = "SuperTabItem4"
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(1059, 488)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 5
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem3, Me.SuperTabItem5})
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "Privatrechnungen"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.SuperGridControlPrivatrechng)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(1059, 463)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem3
        '
        'SuperTabItem5
        '
        Me.SuperTabItem5.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem5.GlobalItem = False
        Me.SuperTabItem5.Name = "SuperTabItem5"
        Me.SuperTabItem5.Text = "Kassenrechnungen"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.SuperGridControl302)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(1059, 463)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem5
        '
        'SuperTooltipOpen
        '
        Me.SuperTooltipOpen.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, CType(17, DevComponents.DotNetBar.eTooltipColor))
        Me.SuperTooltipOpen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'FormDateiExplorer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1059, 513)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDateiExplorer"
        Me.Text = "Datei Explorer"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SuperGridControlPrivatrechng As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents EignerIK As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Datum As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Patient As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Nummer As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Rechnung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents link As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents open As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents print As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Eigner As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperGridControl302 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents EignerIK302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Eigner302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Datum302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Empfaenger302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Email302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Nummer302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Rechnung302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents open302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents print302 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem5 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTooltipOpen As DevComponents.DotNetBar.SuperTooltip
End Class
