<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAusfallRechngEinzel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAusfallRechngEinzel))
        Me.TextBoxXVerordnungIDX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxXPatientName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPatientVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPatientStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPatientPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPatientOrt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungOrt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBoxPatient = New System.Windows.Forms.GroupBox()
        Me.GroupBoxRechnungsempfänger = New System.Windows.Forms.GroupBox()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.TextBoxXGesamtNetto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxXMehrwertsteuer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxXGesamtBrutto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonVorschau = New System.Windows.Forms.ToolStripButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxXIK = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRGOrt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRGPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRGStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRgName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxXRGDatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxXRGNummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXFreitext = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ComboBoxTemplate = New System.Windows.Forms.ComboBox()
        Me.CustomValidator1 = New DevComponents.DotNetBar.Validator.CustomValidator()
        Me.GroupBoxPatient.SuspendLayout()
        Me.GroupBoxRechnungsempfänger.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxXVerordnungIDX
        '
        Me.TextBoxXVerordnungIDX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVerordnungIDX.Border.Class = "TextBoxBorder"
        Me.TextBoxXVerordnungIDX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVerordnungIDX.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVerordnungIDX.Enabled = False
        Me.TextBoxXVerordnungIDX.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVerordnungIDX.Location = New System.Drawing.Point(99, 66)
        Me.TextBoxXVerordnungIDX.Name = "TextBoxXVerordnungIDX"
        Me.TextBoxXVerordnungIDX.PreventEnterBeep = True
        Me.TextBoxXVerordnungIDX.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVerordnungIDX.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Verordnung:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Wohnort"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Strasse"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "IK"
        '
        'TextBoxXPatientName
        '
        Me.TextBoxXPatientName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatientName.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatientName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatientName.Location = New System.Drawing.Point(6, 26)
        Me.TextBoxXPatientName.Name = "TextBoxXPatientName"
        Me.TextBoxXPatientName.PreventEnterBeep = True
        Me.TextBoxXPatientName.Size = New System.Drawing.Size(235, 20)
        Me.TextBoxXPatientName.TabIndex = 9
        '
        'TextBoxXPatientVorname
        '
        Me.TextBoxXPatientVorname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatientVorname.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientVorname.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatientVorname.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatientVorname.Location = New System.Drawing.Point(6, 52)
        Me.TextBoxXPatientVorname.Name = "TextBoxXPatientVorname"
        Me.TextBoxXPatientVorname.PreventEnterBeep = True
        Me.TextBoxXPatientVorname.Size = New System.Drawing.Size(235, 20)
        Me.TextBoxXPatientVorname.TabIndex = 10
        '
        'TextBoxXPatientStrasse
        '
        Me.TextBoxXPatientStrasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatientStrasse.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatientStrasse.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatientStrasse.Location = New System.Drawing.Point(6, 78)
        Me.TextBoxXPatientStrasse.Name = "TextBoxXPatientStrasse"
        Me.TextBoxXPatientStrasse.PreventEnterBeep = True
        Me.TextBoxXPatientStrasse.Size = New System.Drawing.Size(235, 20)
        Me.TextBoxXPatientStrasse.TabIndex = 11
        '
        'TextBoxXPatientPLZ
        '
        Me.TextBoxXPatientPLZ.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatientPLZ.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientPLZ.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatientPLZ.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatientPLZ.Location = New System.Drawing.Point(6, 104)
        Me.TextBoxXPatientPLZ.Name = "TextBoxXPatientPLZ"
        Me.TextBoxXPatientPLZ.PreventEnterBeep = True
        Me.TextBoxXPatientPLZ.Size = New System.Drawing.Size(84, 20)
        Me.TextBoxXPatientPLZ.TabIndex = 12
        '
        'TextBoxXPatientOrt
        '
        Me.TextBoxXPatientOrt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatientOrt.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientOrt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientOrt.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatientOrt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatientOrt.Location = New System.Drawing.Point(96, 104)
        Me.TextBoxXPatientOrt.Name = "TextBoxXPatientOrt"
        Me.TextBoxXPatientOrt.PreventEnterBeep = True
        Me.TextBoxXPatientOrt.Size = New System.Drawing.Size(145, 20)
        Me.TextBoxXPatientOrt.TabIndex = 13
        '
        'TextBoxXRechnungOrt
        '
        Me.TextBoxXRechnungOrt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungOrt.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungOrt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungOrt.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungOrt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungOrt.Location = New System.Drawing.Point(68, 104)
        Me.TextBoxXRechnungOrt.Name = "TextBoxXRechnungOrt"
        Me.TextBoxXRechnungOrt.PreventEnterBeep = True
        Me.TextBoxXRechnungOrt.Size = New System.Drawing.Size(151, 20)
        Me.TextBoxXRechnungOrt.TabIndex = 18
        '
        'TextBoxXRechnungPLZ
        '
        Me.TextBoxXRechnungPLZ.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungPLZ.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungPLZ.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungPLZ.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungPLZ.Location = New System.Drawing.Point(6, 104)
        Me.TextBoxXRechnungPLZ.Name = "TextBoxXRechnungPLZ"
        Me.TextBoxXRechnungPLZ.PreventEnterBeep = True
        Me.TextBoxXRechnungPLZ.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxXRechnungPLZ.TabIndex = 17
        '
        'TextBoxXRechnungStrasse
        '
        Me.TextBoxXRechnungStrasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungStrasse.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungStrasse.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungStrasse.Location = New System.Drawing.Point(6, 78)
        Me.TextBoxXRechnungStrasse.Name = "TextBoxXRechnungStrasse"
        Me.TextBoxXRechnungStrasse.PreventEnterBeep = True
        Me.TextBoxXRechnungStrasse.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXRechnungStrasse.TabIndex = 16
        '
        'TextBoxXRechnungVorname
        '
        Me.TextBoxXRechnungVorname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungVorname.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungVorname.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungVorname.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungVorname.Location = New System.Drawing.Point(6, 52)
        Me.TextBoxXRechnungVorname.Name = "TextBoxXRechnungVorname"
        Me.TextBoxXRechnungVorname.PreventEnterBeep = True
        Me.TextBoxXRechnungVorname.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXRechnungVorname.TabIndex = 15
        '
        'TextBoxXRechnungName
        '
        Me.TextBoxXRechnungName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungName.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungName.Location = New System.Drawing.Point(6, 26)
        Me.TextBoxXRechnungName.Name = "TextBoxXRechnungName"
        Me.TextBoxXRechnungName.PreventEnterBeep = True
        Me.TextBoxXRechnungName.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXRechnungName.TabIndex = 14
        '
        'GroupBoxPatient
        '
        Me.GroupBoxPatient.Controls.Add(Me.TextBoxXPatientOrt)
        Me.GroupBoxPatient.Controls.Add(Me.TextBoxXPatientPLZ)
        Me.GroupBoxPatient.Controls.Add(Me.TextBoxXPatientStrasse)
        Me.GroupBoxPatient.Controls.Add(Me.TextBoxXPatientVorname)
        Me.GroupBoxPatient.Controls.Add(Me.TextBoxXPatientName)
        Me.GroupBoxPatient.Location = New System.Drawing.Point(309, 92)
        Me.GroupBoxPatient.Name = "GroupBoxPatient"
        Me.GroupBoxPatient.Size = New System.Drawing.Size(247, 137)
        Me.GroupBoxPatient.TabIndex = 19
        Me.GroupBoxPatient.TabStop = False
        Me.GroupBoxPatient.Text = "Patient"
        '
        'GroupBoxRechnungsempfänger
        '
        Me.GroupBoxRechnungsempfänger.Controls.Add(Me.TextBoxXRechnungOrt)
        Me.GroupBoxRechnungsempfänger.Controls.Add(Me.TextBoxXRechnungPLZ)
        Me.GroupBoxRechnungsempfänger.Controls.Add(Me.TextBoxXRechnungStrasse)
        Me.GroupBoxRechnungsempfänger.Controls.Add(Me.TextBoxXRechnungVorname)
        Me.GroupBoxRechnungsempfänger.Controls.Add(Me.TextBoxXRechnungName)
        Me.GroupBoxRechnungsempfänger.Location = New System.Drawing.Point(562, 92)
        Me.GroupBoxRechnungsempfänger.Name = "GroupBoxRechnungsempfänger"
        Me.GroupBoxRechnungsempfänger.Size = New System.Drawing.Size(247, 136)
        Me.GroupBoxRechnungsempfänger.TabIndex = 20
        Me.GroupBoxRechnungsempfänger.TabStop = False
        Me.GroupBoxRechnungsempfänger.Text = "Anderer Rechnungsempfänger"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(16, 247)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.AllowRowDelete = True
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.CaptionStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.TitleStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(793, 122)
        Me.SuperGridControl1.TabIndex = 21
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn6
        '
        Me.GridColumn6.Name = "Pos"
        Me.GridColumn6.Width = 35
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "Menge"
        Me.GridColumn1.Width = 80
        '
        'GridColumn2
        '
        Me.GridColumn2.Name = "Leistung"
        '
        'GridColumn5
        '
        Me.GridColumn5.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn5.Name = "Beschreibung"
        '
        'GridColumn3
        '
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn3.Name = "Einzelpreis"
        '
        'GridColumn4
        '
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn4.Name = "Gesamtpreis"
        '
        'TextBoxXGesamtNetto
        '
        Me.TextBoxXGesamtNetto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXGesamtNetto.Border.Class = "TextBoxBorder"
        Me.TextBoxXGesamtNetto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXGesamtNetto.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXGesamtNetto.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXGesamtNetto.Location = New System.Drawing.Point(716, 375)
        Me.TextBoxXGesamtNetto.Name = "TextBoxXGesamtNetto"
        Me.TextBoxXGesamtNetto.PreventEnterBeep = True
        Me.TextBoxXGesamtNetto.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxXGesamtNetto.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(627, 377)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Gesamt Netto:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(627, 403)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "Mehrwertsteuer:"
        '
        'TextBoxXMehrwertsteuer
        '
        Me.TextBoxXMehrwertsteuer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXMehrwertsteuer.Border.Class = "TextBoxBorder"
        Me.TextBoxXMehrwertsteuer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXMehrwertsteuer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXMehrwertsteuer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXMehrwertsteuer.Location = New System.Drawing.Point(716, 401)
        Me.TextBoxXMehrwertsteuer.Name = "TextBoxXMehrwertsteuer"
        Me.TextBoxXMehrwertsteuer.PreventEnterBeep = True
        Me.TextBoxXMehrwertsteuer.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxXMehrwertsteuer.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(627, 429)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Gesamt Brutto"
        '
        'TextBoxXGesamtBrutto
        '
        Me.TextBoxXGesamtBrutto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXGesamtBrutto.Border.Class = "TextBoxBorder"
        Me.TextBoxXGesamtBrutto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXGesamtBrutto.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXGesamtBrutto.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXGesamtBrutto.Location = New System.Drawing.Point(716, 427)
        Me.TextBoxXGesamtBrutto.Name = "TextBoxXGesamtBrutto"
        Me.TextBoxXGesamtBrutto.PreventEnterBeep = True
        Me.TextBoxXGesamtBrutto.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxXGesamtBrutto.TabIndex = 26
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonVorschau})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(836, 25)
        Me.ToolStrip1.TabIndex = 28
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonVorschau
        '
        Me.ToolStripButtonVorschau.Image = My.Resources.Resources.receipt_invoice
        Me.ToolStripButtonVorschau.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonVorschau.Name = "ToolStripButtonVorschau"
        Me.ToolStripButtonVorschau.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripButtonVorschau.Text = "Rechnung erzeugen und speichern"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxXIK)
        Me.GroupBox1.Controls.Add(Me.TextBoxXRGOrt)
        Me.GroupBox1.Controls.Add(Me.TextBoxXRGPLZ)
        Me.GroupBox1.Controls.Add(Me.TextBoxXRGStrasse)
        Me.GroupBox1.Controls.Add(Me.TextBoxXRgName)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 136)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Rechnunssteller"
        '
        'TextBoxXIK
        '
        Me.TextBoxXIK.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIK.Border.Class = "TextBoxBorder"
        Me.TextBoxXIK.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIK.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIK.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIK.Location = New System.Drawing.Point(68, 52)
        Me.TextBoxXIK.Name = "TextBoxXIK"
        Me.TextBoxXIK.PreventEnterBeep = True
        Me.TextBoxXIK.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXIK.TabIndex = 19
        '
        'TextBoxXRGOrt
        '
        Me.TextBoxXRGOrt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRGOrt.Border.Class = "TextBoxBorder"
        Me.TextBoxXRGOrt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRGOrt.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRGOrt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGOrt.Location = New System.Drawing.Point(130, 104)
        Me.TextBoxXRGOrt.Name = "TextBoxXRGOrt"
        Me.TextBoxXRGOrt.PreventEnterBeep = True
        Me.TextBoxXRGOrt.Size = New System.Drawing.Size(151, 20)
        Me.TextBoxXRGOrt.TabIndex = 18
        '
        'TextBoxXRGPLZ
        '
        Me.TextBoxXRGPLZ.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRGPLZ.Border.Class = "TextBoxBorder"
        Me.TextBoxXRGPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRGPLZ.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRGPLZ.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGPLZ.Location = New System.Drawing.Point(68, 104)
        Me.TextBoxXRGPLZ.Name = "TextBoxXRGPLZ"
        Me.TextBoxXRGPLZ.PreventEnterBeep = True
        Me.TextBoxXRGPLZ.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxXRGPLZ.TabIndex = 17
        '
        'TextBoxXRGStrasse
        '
        Me.TextBoxXRGStrasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRGStrasse.Border.Class = "TextBoxBorder"
        Me.TextBoxXRGStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRGStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRGStrasse.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGStrasse.Location = New System.Drawing.Point(68, 78)
        Me.TextBoxXRGStrasse.Name = "TextBoxXRGStrasse"
        Me.TextBoxXRGStrasse.PreventEnterBeep = True
        Me.TextBoxXRGStrasse.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXRGStrasse.TabIndex = 16
        '
        'TextBoxXRgName
        '
        Me.TextBoxXRgName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRgName.Border.Class = "TextBoxBorder"
        Me.TextBoxXRgName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRgName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRgName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRgName.Location = New System.Drawing.Point(68, 26)
        Me.TextBoxXRgName.Name = "TextBoxXRgName"
        Me.TextBoxXRgName.PreventEnterBeep = True
        Me.TextBoxXRgName.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXRgName.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(220, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Rechnungsdatum"
        '
        'TextBoxXRGDatum
        '
        Me.TextBoxXRGDatum.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRGDatum.Border.Class = "TextBoxBorder"
        Me.TextBoxXRGDatum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRGDatum.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRGDatum.Enabled = False
        Me.TextBoxXRGDatum.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGDatum.Location = New System.Drawing.Point(315, 66)
        Me.TextBoxXRGDatum.Name = "TextBoxXRGDatum"
        Me.TextBoxXRGDatum.PreventEnterBeep = True
        Me.TextBoxXRGDatum.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXRGDatum.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(463, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Rechnungsnummer"
        '
        'TextBoxXRGNummer
        '
        Me.TextBoxXRGNummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRGNummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXRGNummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRGNummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRGNummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGNummer.Location = New System.Drawing.Point(568, 66)
        Me.TextBoxXRGNummer.Name = "TextBoxXRGNummer"
        Me.TextBoxXRGNummer.PreventEnterBeep = True
        Me.TextBoxXRGNummer.Size = New System.Drawing.Size(213, 20)
        Me.TextBoxXRGNummer.TabIndex = 32
        '
        'TextBoxXFreitext
        '
        Me.TextBoxXFreitext.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFreitext.Border.Class = "TextBoxBorder"
        Me.TextBoxXFreitext.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFreitext.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFreitext.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFreitext.Location = New System.Drawing.Point(16, 395)
        Me.TextBoxXFreitext.Multiline = True
        Me.TextBoxXFreitext.Name = "TextBoxXFreitext"
        Me.TextBoxXFreitext.PreventEnterBeep = True
        Me.TextBoxXFreitext.Size = New System.Drawing.Size(504, 81)
        Me.TextBoxXFreitext.TabIndex = 34
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 379)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "Freitext:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Template"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ComboBoxTemplate
        '
        Me.ComboBoxTemplate.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Ausfallrechng_LastTemplate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxTemplate.FormattingEnabled = True
        Me.ComboBoxTemplate.Location = New System.Drawing.Point(99, 39)
        Me.ComboBoxTemplate.Name = "ComboBoxTemplate"
        Me.ComboBoxTemplate.Size = New System.Drawing.Size(165, 21)
        Me.ComboBoxTemplate.TabIndex = 36
        Me.ComboBoxTemplate.Text = My.MySettings.Default.Ausfallrechng_LastTemplate
        Me.SuperValidator1.SetValidator1(Me.ComboBoxTemplate, Me.CustomValidator1)
        '
        'CustomValidator1
        '
        Me.CustomValidator1.ErrorMessage = "Your error message here."
        Me.CustomValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'FormAusfallRechngEinzel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 489)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboBoxTemplate)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxXFreitext)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxXRGNummer)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxXRGDatum)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxXGesamtBrutto)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxXMehrwertsteuer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxXGesamtNetto)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.GroupBoxRechnungsempfänger)
        Me.Controls.Add(Me.GroupBoxPatient)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxXVerordnungIDX)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormAusfallRechngEinzel"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Ausfallrechnung erzeugen..."
        Me.GroupBoxPatient.ResumeLayout(False)
        Me.GroupBoxRechnungsempfänger.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxXVerordnungIDX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXPatientName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPatientVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPatientStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPatientPLZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPatientOrt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRechnungOrt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRechnungPLZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRechnungStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRechnungVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRechnungName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBoxPatient As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxRechnungsempfänger As System.Windows.Forms.GroupBox
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents TextBoxXGesamtNetto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXMehrwertsteuer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXGesamtBrutto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonVorschau As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxXRGOrt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRGPLZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRGStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRgName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXRGDatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXRGNummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXFreitext As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTemplate As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents CustomValidator1 As DevComponents.DotNetBar.Validator.CustomValidator
    Friend WithEvents TextBoxXIK As DevComponents.DotNetBar.Controls.TextBoxX
End Class
