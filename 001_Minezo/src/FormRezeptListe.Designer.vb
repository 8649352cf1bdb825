<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRezeptListe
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRezeptListe))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBeenden = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonAllesAnzeigen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFiltern = New System.Windows.Forms.ToolStripButton()
        Me.ToolStriButtonFilterReset = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Typ = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn29 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.EigentuemerName = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.PatientName = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.PatientVorname = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GebDatum = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn10 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn11 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn12 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn14 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn15 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn16 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn17 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn18 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn19 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn20 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn21 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn22 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn26 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn27 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn28 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Termine = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.versaeumt = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Ausfallrechng = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.AusfallRgNummer = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Zuzahlung = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ZuzahlRgNummer = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn30 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.archivieren = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GridColumn31 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Behandlungen_ERGO_64BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Behandlung64DataSet1 = New Minezo.Behandlung64DataSet1()
        Me.Behandlungen_ERGO_64TableAdapter = New Minezo.Behandlung64DataSet1TableAdapters.Behandlungen_ERGO_64TableAdapter()
        Me.TableAdapterManager = New Minezo.Behandlung64DataSet1TableAdapters.TableAdapterManager()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Behandlungen_ERGO_64BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Behandlung64DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonHelp, Me.ToolStripButtonBeenden, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButtonAllesAnzeigen, Me.ToolStripButtonFiltern, Me.ToolStriButtonFilterReset, Me.ToolStripSeparator1, Me.ToolStripButtonReload, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1370, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonHelp
        '
        Me.ToolStripButtonHelp.Image = CType(resources.GetObject("ToolStripButtonHelp.Image"), System.Drawing.Image)
        Me.ToolStripButtonHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHelp.Name = "ToolStripButtonHelp"
        Me.ToolStripButtonHelp.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButtonHelp.Text = "Hilfe"
        '
        'ToolStripButtonBeenden
        '
        Me.ToolStripButtonBeenden.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonBeenden.Image = CType(resources.GetObject("ToolStripButtonBeenden.Image"), System.Drawing.Image)
        Me.ToolStripButtonBeenden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBeenden.Name = "ToolStripButtonBeenden"
        Me.ToolStripButtonBeenden.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripButtonBeenden.Text = "Beenden"
        Me.ToolStripButtonBeenden.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripButton1.Image = My.Resources.Resources.done
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripButton1.Text = "Änderungen peichern"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonAllesAnzeigen
        '
        Me.ToolStripButtonAllesAnzeigen.Image = My.Resources.Resources.filter_clear
        Me.ToolStripButtonAllesAnzeigen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAllesAnzeigen.Name = "ToolStripButtonAllesAnzeigen"
        Me.ToolStripButtonAllesAnzeigen.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripButtonAllesAnzeigen.Text = "Alle anzeigen"
        '
        'ToolStripButtonFiltern
        '
        Me.ToolStripButtonFiltern.Image = My.Resources.Resources.filter
        Me.ToolStripButtonFiltern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFiltern.Name = "ToolStripButtonFiltern"
        Me.ToolStripButtonFiltern.Size = New System.Drawing.Size(164, 22)
        Me.ToolStripButtonFiltern.Text = "nur ausgewählte anzeigen"
        '
        'ToolStriButtonFilterReset
        '
        Me.ToolStriButtonFilterReset.Image = My.Resources.Resources.filter_reapply
        Me.ToolStriButtonFilterReset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStriButtonFilterReset.Name = "ToolStriButtonFilterReset"
        Me.ToolStriButtonFilterReset.Size = New System.Drawing.Size(116, 22)
        Me.ToolStriButtonFilterReset.Text = "Auswahl löschen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonReload.Text = "Aktualisieren"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(142, 22)
        Me.ToolStripLabel1.Text = "Zur Auswahl hinzufügen :"
        Me.ToolStripLabel1.Visible = False
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(1227, 25)
        Me.TextBoxX1.Multiline = True
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(143, 619)
        Me.TextBoxX1.TabIndex = 3
        Me.TextBoxX1.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.TextBoxX1.WatermarkFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxX1.WatermarkImage = My.Resources.Resources.barcodescannerKlein
        Me.TextBoxX1.WatermarkImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.TextBoxX1.WatermarkText = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zur Rezeptauswahl setzen Sie bitte den Eingabecursor in dieses Feld und Scannen Sie" & _
    " die Barcodes der Verordnungen mit dem Handscanner"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-SUPERGRID-LICENSE-KEY"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 28)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Typ)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn29)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.EigentuemerName)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn31)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.PatientName)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.PatientVorname)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GebDatum)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn9)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn10)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn11)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn12)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn14)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn15)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn16)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn17)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn18)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn19)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn20)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn21)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn22)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn23)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn24)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn25)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn26)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn27)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn28)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Termine)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.versaeumt)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Ausfallrechng)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.AusfallRgNummer)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Zuzahlung)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.ZuzahlRgNummer)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn30)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.archivieren)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.Behandlungen_ERGO_64BindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.GroupByRow.GroupBoxEffects = DevComponents.DotNetBar.SuperGrid.GroupBoxEffects.Style3D
        Me.SuperGridControl1.PrimaryGrid.GroupByRow.Visible = True
        Me.SuperGridControl1.PrimaryGrid.GroupByRow.WatermarkText = "Ziehen Sie Spalten aus der Tabelle hierher um die Tabelle zu gruppieren"
        Me.SuperGridControl1.Size = New System.Drawing.Size(1227, 591)
        Me.SuperGridControl1.TabIndex = 4
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.AllowEdit = False
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "Rezept Nr."
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        '
        'Typ
        '
        Me.Typ.AllowEdit = False
        Me.Typ.HeaderText = "Typ"
        Me.Typ.Name = "Typ"
        '
        'GridColumn29
        '
        Me.GridColumn29.AllowEdit = False
        Me.GridColumn29.DataPropertyName = "Eigentuemer"
        Me.GridColumn29.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn29.HeaderText = "EigentuemerIDX"
        Me.GridColumn29.Name = "Eigentuemer"
        Me.GridColumn29.Visible = False
        '
        'EigentuemerName
        '
        Me.EigentuemerName.AllowEdit = False
        Me.EigentuemerName.HeaderText = "Eigentümer"
        Me.EigentuemerName.Name = "EigentuemerName"
        '
        'PatientName
        '
        Me.PatientName.AllowEdit = False
        Me.PatientName.HeaderText = "Name"
        Me.PatientName.Name = "PatientName"
        '
        'PatientVorname
        '
        Me.PatientVorname.AllowEdit = False
        Me.PatientVorname.HeaderText = "Vorname"
        Me.PatientVorname.Name = "PatientVorname"
        '
        'GebDatum
        '
        Me.GebDatum.AllowEdit = False
        Me.GebDatum.HeaderText = "Geb. Datum"
        Me.GebDatum.Name = "GebDatum"
        '
        'GridColumn2
        '
        Me.GridColumn2.AllowEdit = False
        Me.GridColumn2.DataPropertyName = "Patient"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "Patient"
        Me.GridColumn2.Name = "Patient"
        Me.GridColumn2.Visible = False
        '
        'GridColumn3
        '
        Me.GridColumn3.AllowEdit = False
        Me.GridColumn3.DataPropertyName = "Arzt"
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn3.HeaderText = "Arzt"
        Me.GridColumn3.Name = "Arzt"
        Me.GridColumn3.Visible = False
        '
        'GridColumn4
        '
        Me.GridColumn4.AllowEdit = False
        Me.GridColumn4.DataPropertyName = "Rezept_Datum"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn4.HeaderText = "Ausstellungsdatum"
        Me.GridColumn4.Name = "Rezept_Datum"
        '
        'GridColumn5
        '
        Me.GridColumn5.AllowEdit = False
        Me.GridColumn5.DataPropertyName = "Rezept_Link"
        Me.GridColumn5.HeaderText = "Rezept_Link"
        Me.GridColumn5.Name = "Rezept_Link"
        Me.GridColumn5.Visible = False
        '
        'GridColumn6
        '
        Me.GridColumn6.AllowEdit = False
        Me.GridColumn6.DataPropertyName = "Soziale_Einrichtung"
        Me.GridColumn6.DefaultNewRowCellValue = False
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn6.HeaderText = "Soziale_Einrichtung"
        Me.GridColumn6.Name = "Soziale_Einrichtung"
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.AllowEdit = False
        Me.GridColumn7.DataPropertyName = "Arztbericht"
        Me.GridColumn7.DefaultNewRowCellValue = False
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn7.HeaderText = "Arztbericht"
        Me.GridColumn7.Name = "Arztbericht"
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.AllowEdit = False
        Me.GridColumn8.DataPropertyName = "Arztbericht_Link"
        Me.GridColumn8.HeaderText = "Arztbericht_Link"
        Me.GridColumn8.Name = "Arztbericht_Link"
        Me.GridColumn8.Visible = False
        '
        'GridColumn9
        '
        Me.GridColumn9.AllowEdit = False
        Me.GridColumn9.DataPropertyName = "Indikationsschluessel"
        Me.GridColumn9.HeaderText = "Indikationsschluessel"
        Me.GridColumn9.Name = "Indikationsschluessel"
        Me.GridColumn9.Visible = False
        '
        'GridColumn10
        '
        Me.GridColumn10.AllowEdit = False
        Me.GridColumn10.DataPropertyName = "ICD"
        Me.GridColumn10.HeaderText = "ICD"
        Me.GridColumn10.Name = "ICD"
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.AllowEdit = False
        Me.GridColumn11.DataPropertyName = "Diagnose"
        Me.GridColumn11.HeaderText = "Diagnose"
        Me.GridColumn11.Name = "Diagnose"
        Me.GridColumn11.Visible = False
        '
        'GridColumn12
        '
        Me.GridColumn12.AllowEdit = False
        Me.GridColumn12.DataPropertyName = "Anzahl"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn12.HeaderText = "Anzahl"
        Me.GridColumn12.Name = "Anzahl"
        Me.GridColumn12.Visible = False
        '
        'GridColumn13
        '
        Me.GridColumn13.AllowEdit = False
        Me.GridColumn13.DataPropertyName = "Hausbesuch"
        Me.GridColumn13.DefaultNewRowCellValue = False
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn13.HeaderText = "Hausbesuch"
        Me.GridColumn13.Name = "Hausbesuch"
        Me.GridColumn13.Visible = False
        '
        'GridColumn14
        '
        Me.GridColumn14.AllowEdit = False
        Me.GridColumn14.DataPropertyName = "Entfernung"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn14.HeaderText = "Entfernung"
        Me.GridColumn14.Name = "Entfernung"
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.AllowEdit = False
        Me.GridColumn15.DataPropertyName = "Erstverordnung"
        Me.GridColumn15.HeaderText = "Erstverordnung"
        Me.GridColumn15.Name = "Erstverordnung"
        Me.GridColumn15.Visible = False
        '
        'GridColumn16
        '
        Me.GridColumn16.AllowEdit = False
        Me.GridColumn16.DataPropertyName = "Befund"
        Me.GridColumn16.HeaderText = "Befund"
        Me.GridColumn16.Name = "Befund"
        Me.GridColumn16.Visible = False
        '
        'GridColumn17
        '
        Me.GridColumn17.AllowEdit = False
        Me.GridColumn17.DataPropertyName = "Behandl_1_Schl"
        Me.GridColumn17.HeaderText = "Behandl_1_Schl"
        Me.GridColumn17.Name = "Behandl_1_Schl"
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.AllowEdit = False
        Me.GridColumn18.DataPropertyName = "Behandl_2_Schl"
        Me.GridColumn18.HeaderText = "Behandl_2_Schl"
        Me.GridColumn18.Name = "Behandl_2_Schl"
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.AllowEdit = False
        Me.GridColumn19.DataPropertyName = "Hausbesuch_Schl"
        Me.GridColumn19.HeaderText = "Hausbesuch_Schl"
        Me.GridColumn19.Name = "Hausbesuch_Schl"
        Me.GridColumn19.Visible = False
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "freigegeben"
        Me.GridColumn20.DefaultNewRowCellValue = False
        Me.GridColumn20.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn20.HeaderText = "freigegeben"
        Me.GridColumn20.Name = "freigegeben"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "abgerechnet"
        Me.GridColumn21.DefaultNewRowCellValue = False
        Me.GridColumn21.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn21.HeaderText = "abgerechnet"
        Me.GridColumn21.Name = "abgerechnet"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "selbstzahler"
        Me.GridColumn22.DefaultNewRowCellValue = False
        Me.GridColumn22.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn22.HeaderText = "selbstzahler"
        Me.GridColumn22.Name = "selbstzahler"
        Me.GridColumn22.Visible = False
        '
        'GridColumn23
        '
        Me.GridColumn23.AllowEdit = False
        Me.GridColumn23.DataPropertyName = "auserhalbRegelfall"
        Me.GridColumn23.DefaultNewRowCellValue = False
        Me.GridColumn23.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn23.HeaderText = "auserhalbRegelfall"
        Me.GridColumn23.Name = "auserhalbRegelfall"
        Me.GridColumn23.Visible = False
        '
        'GridColumn24
        '
        Me.GridColumn24.AllowEdit = False
        Me.GridColumn24.DataPropertyName = "Gruppentherapie"
        Me.GridColumn24.DefaultNewRowCellValue = False
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn24.HeaderText = "Gruppentherapie"
        Me.GridColumn24.Name = "Gruppentherapie"
        Me.GridColumn24.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.AllowEdit = False
        Me.GridColumn25.DataPropertyName = "Unfall"
        Me.GridColumn25.DefaultNewRowCellValue = False
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn25.HeaderText = "Unfall"
        Me.GridColumn25.Name = "Unfall"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.AllowEdit = False
        Me.GridColumn26.DataPropertyName = "BVG"
        Me.GridColumn26.DefaultNewRowCellValue = False
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn26.HeaderText = "BVG"
        Me.GridColumn26.Name = "BVG"
        Me.GridColumn26.Visible = False
        '
        'GridColumn27
        '
        Me.GridColumn27.AllowEdit = False
        Me.GridColumn27.DataPropertyName = "Behandlungsbegin"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn27.HeaderText = "Behandlungsbegin"
        Me.GridColumn27.Name = "Behandlungsbegin"
        Me.GridColumn27.Visible = False
        '
        'GridColumn28
        '
        Me.GridColumn28.AllowEdit = False
        Me.GridColumn28.DataPropertyName = "HMVTyp"
        Me.GridColumn28.DefaultNewRowCellValue = 18
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn28.HeaderText = "HMVTyp"
        Me.GridColumn28.Name = "HMVTyp"
        Me.GridColumn28.Visible = False
        '
        'Termine
        '
        Me.Termine.AllowEdit = False
        Me.Termine.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.Termine.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridProgressBarXEditControl)
        Me.Termine.Name = "Termine"
        '
        'versaeumt
        '
        Me.versaeumt.AllowEdit = False
        Me.versaeumt.HeaderText = "versäumt"
        Me.versaeumt.Name = "versaeumt"
        '
        'Ausfallrechng
        '
        Me.Ausfallrechng.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.Ausfallrechng.HeaderText = "Ausfallrechnung"
        Me.Ausfallrechng.Name = "Ausfallrechng"
        '
        'AusfallRgNummer
        '
        Me.AusfallRgNummer.HeaderText = "Rg. Nummer"
        Me.AusfallRgNummer.Name = "AusfallRgNummer"
        Me.AusfallRgNummer.ReadOnly = True
        '
        'Zuzahlung
        '
        Me.Zuzahlung.CellStyles.Default.TextColor = System.Drawing.Color.White
        Me.Zuzahlung.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.Zuzahlung.HeaderText = "Zuzahlung"
        Me.Zuzahlung.Name = "Zuzahlung"
        '
        'ZuzahlRgNummer
        '
        Me.ZuzahlRgNummer.HeaderText = "Rg.Nummer"
        Me.ZuzahlRgNummer.Name = "ZuzahlRgNummer"
        Me.ZuzahlRgNummer.ReadOnly = True
        '
        'GridColumn30
        '
        Me.GridColumn30.DataPropertyName = "Status"
        Me.GridColumn30.HeaderText = "Status"
        Me.GridColumn30.Name = "Status"
        Me.GridColumn30.Visible = False
        '
        'archivieren
        '
        Me.archivieren.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.archivieren.Name = "archivieren"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 622)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1227, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'GridColumn31
        '
        Me.GridColumn31.AllowEdit = False
        Me.GridColumn31.HeaderText = "Therapeut"
        Me.GridColumn31.Name = "TherapeutName"
        '
        'Behandlungen_ERGO_64BindingSource
        '
        Me.Behandlungen_ERGO_64BindingSource.DataMember = "Behandlungen_ERGO_64"
        Me.Behandlungen_ERGO_64BindingSource.DataSource = Me.Behandlung64DataSet1
        '
        'Behandlung64DataSet1
        '
        Me.Behandlung64DataSet1.DataSetName = "Behandlung64DataSet1"
        Me.Behandlung64DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Behandlungen_ERGO_64TableAdapter
        '
        Me.Behandlungen_ERGO_64TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Behandlungen_ERGO_64TableAdapter = Me.Behandlungen_ERGO_64TableAdapter
        Me.TableAdapterManager.HeilmittelTableAdapter = Nothing
        Me.TableAdapterManager.TerminTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.Behandlung64DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormRezeptListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 644)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRezeptListe"
        Me.Tag = "FormRezeptliste"
        Me.Text = "Rezeptliste"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Behandlungen_ERGO_64BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Behandlung64DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBeenden As System.Windows.Forms.ToolStripButton
    Friend WithEvents Behandlung64DataSet1 As Minezo.Behandlung64DataSet1
    Friend WithEvents Behandlungen_ERGO_64BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Behandlungen_ERGO_64TableAdapter As Minezo.Behandlung64DataSet1TableAdapters.Behandlungen_ERGO_64TableAdapter
    Friend WithEvents TableAdapterManager As Minezo.Behandlung64DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonAllesAnzeigen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonFiltern As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStriButtonFilterReset As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn10 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn11 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn12 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn13 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn14 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn15 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn16 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn17 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn18 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn19 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn20 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn21 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn22 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn23 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn24 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn25 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn26 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn27 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn28 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn29 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents PatientName As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents PatientVorname As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GebDatum As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Termine As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents EigentuemerName As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents versaeumt As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Ausfallrechng As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Zuzahlung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Typ As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn30 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ZuzahlRgNummer As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents AusfallRgNummer As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents archivieren As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn31 As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
