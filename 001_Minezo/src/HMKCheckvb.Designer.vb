<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HMKCheckvb
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HMKCheckvb))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelResultat = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxXPatientName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXArztName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRezeptdatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXBehandlStart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVerordnungsart = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXIndikationsschluessel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RichTextBoxIndikationsschluessel = New System.Windows.Forms.RichTextBox()
        Me.RichTextBoxLeitsymptomatik = New System.Windows.Forms.RichTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LabelMax = New System.Windows.Forms.Label()
        Me.LabelMin = New System.Windows.Forms.Label()
        Me.LabelGesamt = New System.Windows.Forms.Label()
        Me.LabelFolge = New System.Windows.Forms.Label()
        Me.LabelErst = New System.Windows.Forms.Label()
        Me.LabelErgaenzend = New System.Windows.Forms.Label()
        Me.LabelOptional = New System.Windows.Forms.Label()
        Me.LabelVorrangig = New System.Windows.Forms.Label()
        Me.SuperGridControlHeilmittel = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridRow1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridRow2 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.SuperGridControlHistorie = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Indikationsschluessel = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.primHM = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.primHMMenge = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.secHM = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.secHMMenge = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LabelVerordnungsmengeGesamt = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LabelVerordnungsmengeEinzelPrimaer = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.LabelVerordnungsmengeEinzelSekundaer = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.AdvTreeError = New DevComponents.AdvTree.AdvTree()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ColumnHeader1 = New DevComponents.AdvTree.ColumnHeader()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyleInfo = New DevComponents.DotNetBar.ElementStyle()
        Me.ButtonXRueckmeldung = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AdvTreeError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(199, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Heilmittelverordnung 18"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.LabelResultat)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(842, 50)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'LabelResultat
        '
        Me.LabelResultat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelResultat.AutoSize = True
        Me.LabelResultat.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelResultat.ForeColor = System.Drawing.Color.Green
        Me.LabelResultat.Location = New System.Drawing.Point(639, 13)
        Me.LabelResultat.Name = "LabelResultat"
        Me.LabelResultat.Size = New System.Drawing.Size(157, 24)
        Me.LabelResultat.TabIndex = 53
        Me.LabelResultat.Text = "Verordnung OK"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Patient:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "spätester Behandlungsstart"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Verordnungsdatum:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Arzt:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Verordnungsart:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Indikationsschlüssel:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Diagnose:"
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
        Me.TextBoxXPatientName.Location = New System.Drawing.Point(171, 63)
        Me.TextBoxXPatientName.Name = "TextBoxXPatientName"
        Me.TextBoxXPatientName.PreventEnterBeep = True
        Me.TextBoxXPatientName.ReadOnly = True
        Me.TextBoxXPatientName.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxXPatientName.TabIndex = 10
        '
        'TextBoxXArztName
        '
        Me.TextBoxXArztName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXArztName.Border.Class = "TextBoxBorder"
        Me.TextBoxXArztName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXArztName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXArztName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXArztName.Location = New System.Drawing.Point(171, 89)
        Me.TextBoxXArztName.Name = "TextBoxXArztName"
        Me.TextBoxXArztName.PreventEnterBeep = True
        Me.TextBoxXArztName.ReadOnly = True
        Me.TextBoxXArztName.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxXArztName.TabIndex = 11
        '
        'TextBoxXRezeptdatum
        '
        Me.TextBoxXRezeptdatum.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRezeptdatum.Border.Class = "TextBoxBorder"
        Me.TextBoxXRezeptdatum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRezeptdatum.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRezeptdatum.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRezeptdatum.Location = New System.Drawing.Point(171, 115)
        Me.TextBoxXRezeptdatum.Name = "TextBoxXRezeptdatum"
        Me.TextBoxXRezeptdatum.PreventEnterBeep = True
        Me.TextBoxXRezeptdatum.ReadOnly = True
        Me.TextBoxXRezeptdatum.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxXRezeptdatum.TabIndex = 12
        '
        'TextBoxXBehandlStart
        '
        Me.TextBoxXBehandlStart.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXBehandlStart.Border.Class = "TextBoxBorder"
        Me.TextBoxXBehandlStart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBehandlStart.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBehandlStart.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBehandlStart.Location = New System.Drawing.Point(171, 141)
        Me.TextBoxXBehandlStart.Name = "TextBoxXBehandlStart"
        Me.TextBoxXBehandlStart.PreventEnterBeep = True
        Me.TextBoxXBehandlStart.ReadOnly = True
        Me.TextBoxXBehandlStart.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxXBehandlStart.TabIndex = 13
        '
        'TextBoxXVerordnungsart
        '
        Me.TextBoxXVerordnungsart.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVerordnungsart.Border.Class = "TextBoxBorder"
        Me.TextBoxXVerordnungsart.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVerordnungsart.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVerordnungsart.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVerordnungsart.Location = New System.Drawing.Point(171, 167)
        Me.TextBoxXVerordnungsart.Name = "TextBoxXVerordnungsart"
        Me.TextBoxXVerordnungsart.PreventEnterBeep = True
        Me.TextBoxXVerordnungsart.ReadOnly = True
        Me.TextBoxXVerordnungsart.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxXVerordnungsart.TabIndex = 14
        '
        'TextBoxXIndikationsschluessel
        '
        Me.TextBoxXIndikationsschluessel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIndikationsschluessel.Border.Class = "TextBoxBorder"
        Me.TextBoxXIndikationsschluessel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIndikationsschluessel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIndikationsschluessel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIndikationsschluessel.Location = New System.Drawing.Point(171, 193)
        Me.TextBoxXIndikationsschluessel.Name = "TextBoxXIndikationsschluessel"
        Me.TextBoxXIndikationsschluessel.PreventEnterBeep = True
        Me.TextBoxXIndikationsschluessel.ReadOnly = True
        Me.TextBoxXIndikationsschluessel.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxXIndikationsschluessel.TabIndex = 15
        '
        'TextBoxX7
        '
        Me.TextBoxX7.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX7.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX7.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX7.Location = New System.Drawing.Point(171, 219)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.PreventEnterBeep = True
        Me.TextBoxX7.ReadOnly = True
        Me.TextBoxX7.Size = New System.Drawing.Size(199, 20)
        Me.TextBoxX7.TabIndex = 16
        '
        'RichTextBoxIndikationsschluessel
        '
        Me.RichTextBoxIndikationsschluessel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBoxIndikationsschluessel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxIndikationsschluessel.Location = New System.Drawing.Point(449, 81)
        Me.RichTextBoxIndikationsschluessel.Name = "RichTextBoxIndikationsschluessel"
        Me.RichTextBoxIndikationsschluessel.Size = New System.Drawing.Size(314, 54)
        Me.RichTextBoxIndikationsschluessel.TabIndex = 18
        Me.RichTextBoxIndikationsschluessel.Text = ""
        '
        'RichTextBoxLeitsymptomatik
        '
        Me.RichTextBoxLeitsymptomatik.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBoxLeitsymptomatik.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxLeitsymptomatik.Location = New System.Drawing.Point(449, 159)
        Me.RichTextBoxLeitsymptomatik.Name = "RichTextBoxLeitsymptomatik"
        Me.RichTextBoxLeitsymptomatik.Size = New System.Drawing.Size(314, 75)
        Me.RichTextBoxLeitsymptomatik.TabIndex = 19
        Me.RichTextBoxLeitsymptomatik.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(446, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Indikationsschlüssel:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(446, 143)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Leitsymptomatik:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 257)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(105, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Heilmittelkatalog:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 307)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Vorrangig"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(120, 307)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Optional"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(222, 307)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Ergänzend"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(333, 307)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Erst"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(385, 307)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 13)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Folge"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 284)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(59, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Heilmittel"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(333, 284)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 13)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Verordnungsmenge"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(439, 307)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "Gesamt"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(532, 307)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(26, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "min"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(586, 307)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 13)
        Me.Label21.TabIndex = 32
        Me.Label21.Text = "max"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(532, 284)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(190, 13)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Frequenzempfehlung pro Woche"
        '
        'LabelMax
        '
        Me.LabelMax.AutoSize = True
        Me.LabelMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMax.Location = New System.Drawing.Point(586, 332)
        Me.LabelMax.Name = "LabelMax"
        Me.LabelMax.Size = New System.Drawing.Size(26, 13)
        Me.LabelMax.TabIndex = 41
        Me.LabelMax.Text = "max"
        '
        'LabelMin
        '
        Me.LabelMin.AutoSize = True
        Me.LabelMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMin.Location = New System.Drawing.Point(532, 332)
        Me.LabelMin.Name = "LabelMin"
        Me.LabelMin.Size = New System.Drawing.Size(23, 13)
        Me.LabelMin.TabIndex = 40
        Me.LabelMin.Text = "min"
        '
        'LabelGesamt
        '
        Me.LabelGesamt.AutoSize = True
        Me.LabelGesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGesamt.Location = New System.Drawing.Point(439, 332)
        Me.LabelGesamt.Name = "LabelGesamt"
        Me.LabelGesamt.Size = New System.Drawing.Size(43, 13)
        Me.LabelGesamt.TabIndex = 39
        Me.LabelGesamt.Text = "Gesamt"
        '
        'LabelFolge
        '
        Me.LabelFolge.AutoSize = True
        Me.LabelFolge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFolge.Location = New System.Drawing.Point(385, 332)
        Me.LabelFolge.Name = "LabelFolge"
        Me.LabelFolge.Size = New System.Drawing.Size(33, 13)
        Me.LabelFolge.TabIndex = 38
        Me.LabelFolge.Text = "Folge"
        '
        'LabelErst
        '
        Me.LabelErst.AutoSize = True
        Me.LabelErst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErst.Location = New System.Drawing.Point(333, 332)
        Me.LabelErst.Name = "LabelErst"
        Me.LabelErst.Size = New System.Drawing.Size(25, 13)
        Me.LabelErst.TabIndex = 37
        Me.LabelErst.Text = "Erst"
        '
        'LabelErgaenzend
        '
        Me.LabelErgaenzend.AutoSize = True
        Me.LabelErgaenzend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelErgaenzend.Location = New System.Drawing.Point(222, 332)
        Me.LabelErgaenzend.Name = "LabelErgaenzend"
        Me.LabelErgaenzend.Size = New System.Drawing.Size(58, 13)
        Me.LabelErgaenzend.TabIndex = 36
        Me.LabelErgaenzend.Text = "Ergänzend"
        '
        'LabelOptional
        '
        Me.LabelOptional.AutoSize = True
        Me.LabelOptional.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOptional.Location = New System.Drawing.Point(120, 332)
        Me.LabelOptional.Name = "LabelOptional"
        Me.LabelOptional.Size = New System.Drawing.Size(46, 13)
        Me.LabelOptional.TabIndex = 35
        Me.LabelOptional.Text = "Optional"
        '
        'LabelVorrangig
        '
        Me.LabelVorrangig.AutoSize = True
        Me.LabelVorrangig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVorrangig.Location = New System.Drawing.Point(13, 332)
        Me.LabelVorrangig.Name = "LabelVorrangig"
        Me.LabelVorrangig.Size = New System.Drawing.Size(52, 13)
        Me.LabelVorrangig.TabIndex = 34
        Me.LabelVorrangig.Text = "Vorrangig"
        '
        'SuperGridControlHeilmittel
        '
        Me.SuperGridControlHeilmittel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControlHeilmittel.BackColor = System.Drawing.Color.White
        Me.SuperGridControlHeilmittel.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlHeilmittel.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlHeilmittel.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlHeilmittel.Location = New System.Drawing.Point(12, 379)
        Me.SuperGridControlHeilmittel.Name = "SuperGridControlHeilmittel"
        '
        '
        '
        Me.SuperGridControlHeilmittel.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControlHeilmittel.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControlHeilmittel.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControlHeilmittel.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControlHeilmittel.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.NotSet
        Me.SuperGridControlHeilmittel.Size = New System.Drawing.Size(797, 89)
        Me.SuperGridControlHeilmittel.TabIndex = 42
        Me.SuperGridControlHeilmittel.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "Menge"
        '
        'GridColumn2
        '
        Me.GridColumn2.HeaderText = "Positionsnummer"
        Me.GridColumn2.Name = "PosNr"
        '
        'GridColumn4
        '
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn4.HeaderText = "Beschreibung"
        Me.GridColumn4.Name = "Beschreibung"
        '
        'GridColumn3
        '
        Me.GridColumn3.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn3.HeaderText = "Heilmittel HMK"
        Me.GridColumn3.Name = "Heilmittel_HMK"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(13, 363)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 13)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Verordnete Heilmittel:"
        '
        'SuperGridControlHistorie
        '
        Me.SuperGridControlHistorie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControlHistorie.BackColor = System.Drawing.Color.White
        Me.SuperGridControlHistorie.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlHistorie.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlHistorie.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlHistorie.Location = New System.Drawing.Point(12, 487)
        Me.SuperGridControlHistorie.Name = "SuperGridControlHistorie"
        '
        '
        '
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.Indikationsschluessel)
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.primHM)
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.primHMMenge)
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.secHM)
        Me.SuperGridControlHistorie.PrimaryGrid.Columns.Add(Me.secHMMenge)
        Me.SuperGridControlHistorie.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.NotSet
        Me.SuperGridControlHistorie.Size = New System.Drawing.Size(797, 123)
        Me.SuperGridControlHistorie.TabIndex = 44
        Me.SuperGridControlHistorie.Text = "SuperGridControl1"
        '
        'GridColumn5
        '
        Me.GridColumn5.HeaderText = "Verordnungsdatum"
        Me.GridColumn5.Name = "VerordngDatum"
        Me.GridColumn5.Width = 140
        '
        'GridColumn6
        '
        Me.GridColumn6.HeaderText = "Erst-,Folge"
        Me.GridColumn6.Name = "ErstFolge"
        Me.GridColumn6.Width = 120
        '
        'Indikationsschluessel
        '
        Me.Indikationsschluessel.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.Indikationsschluessel.HeaderText = "Indikationsschlüssel"
        Me.Indikationsschluessel.Name = "Indikationsschluessel"
        '
        'primHM
        '
        Me.primHM.HeaderText = "prim. HM"
        Me.primHM.Name = "primHM"
        '
        'primHMMenge
        '
        Me.primHMMenge.HeaderText = "Menge"
        Me.primHMMenge.Name = "primHMMenge"
        Me.primHMMenge.Width = 50
        '
        'secHM
        '
        Me.secHM.HeaderText = "sek. HM"
        Me.secHM.Name = "secHM"
        '
        'secHMMenge
        '
        Me.secHMMenge.HeaderText = "Menge"
        Me.secHMMenge.Name = "secHMMenge"
        Me.secHMMenge.Width = 50
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(9, 665)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(165, 13)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "Verordnungsmenge Gesamt:"
        '
        'LabelVerordnungsmengeGesamt
        '
        Me.LabelVerordnungsmengeGesamt.AutoSize = True
        Me.LabelVerordnungsmengeGesamt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerordnungsmengeGesamt.Location = New System.Drawing.Point(180, 665)
        Me.LabelVerordnungsmengeGesamt.Name = "LabelVerordnungsmengeGesamt"
        Me.LabelVerordnungsmengeGesamt.Size = New System.Drawing.Size(43, 13)
        Me.LabelVerordnungsmengeGesamt.TabIndex = 46
        Me.LabelVerordnungsmengeGesamt.Text = "Gesamt"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(9, 620)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(189, 13)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = "Verordnungsmenge primäres HM"
        '
        'LabelVerordnungsmengeEinzelPrimaer
        '
        Me.LabelVerordnungsmengeEinzelPrimaer.AutoSize = True
        Me.LabelVerordnungsmengeEinzelPrimaer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerordnungsmengeEinzelPrimaer.Location = New System.Drawing.Point(204, 620)
        Me.LabelVerordnungsmengeEinzelPrimaer.Name = "LabelVerordnungsmengeEinzelPrimaer"
        Me.LabelVerordnungsmengeEinzelPrimaer.Size = New System.Drawing.Size(35, 13)
        Me.LabelVerordnungsmengeEinzelPrimaer.TabIndex = 48
        Me.LabelVerordnungsmengeEinzelPrimaer.Text = "Einzel"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(9, 642)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(207, 13)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = "Verordnungsmenge sekundäres HM"
        '
        'LabelVerordnungsmengeEinzelSekundaer
        '
        Me.LabelVerordnungsmengeEinzelSekundaer.AutoSize = True
        Me.LabelVerordnungsmengeEinzelSekundaer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerordnungsmengeEinzelSekundaer.Location = New System.Drawing.Point(222, 642)
        Me.LabelVerordnungsmengeEinzelSekundaer.Name = "LabelVerordnungsmengeEinzelSekundaer"
        Me.LabelVerordnungsmengeEinzelSekundaer.Size = New System.Drawing.Size(35, 13)
        Me.LabelVerordnungsmengeEinzelSekundaer.TabIndex = 50
        Me.LabelVerordnungsmengeEinzelSekundaer.Text = "Einzel"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(13, 471)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(119, 13)
        Me.Label27.TabIndex = 51
        Me.Label27.Text = "Verordnungshistorie"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(9, 691)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(62, 13)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "Hinweise:"
        '
        'AdvTreeError
        '
        Me.AdvTreeError.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTreeError.AllowDrop = True
        Me.AdvTreeError.AllowExternalDrop = False
        Me.AdvTreeError.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AdvTreeError.BackColor = System.Drawing.SystemColors.Window
        '
        '
        '
        Me.AdvTreeError.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTreeError.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTreeError.CellStyleDefault = Me.ElementStyle1
        Me.AdvTreeError.Columns.Add(Me.ColumnHeader1)
        Me.AdvTreeError.ColumnStyleNormal = Me.ElementStyle1
        Me.AdvTreeError.ColumnsVisible = False
        Me.AdvTreeError.ExpandBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AdvTreeError.FullRowSelect = False
        Me.AdvTreeError.GridColumnLines = False
        Me.AdvTreeError.GridLinesColor = System.Drawing.Color.White
        Me.AdvTreeError.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.AdvTreeError.Location = New System.Drawing.Point(12, 715)
        Me.AdvTreeError.Name = "AdvTreeError"
        Me.AdvTreeError.NodesConnector = Me.NodeConnector1
        Me.AdvTreeError.NodeStyle = Me.ElementStyle1
        Me.AdvTreeError.NodeStyleExpanded = Me.ElementStyle1
        Me.AdvTreeError.NodeStyleSelected = Me.ElementStyle1
        Me.AdvTreeError.PathSeparator = ";"
        Me.AdvTreeError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdvTreeError.SelectionBox = False
        Me.AdvTreeError.Size = New System.Drawing.Size(797, 109)
        Me.AdvTreeError.Styles.Add(Me.ElementStyle1)
        Me.AdvTreeError.Styles.Add(Me.ElementStyleInfo)
        Me.AdvTreeError.TabIndex = 53
        Me.AdvTreeError.Text = "AdvTree1"
        '
        'ElementStyle1
        '
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.HotTrack
        Me.ElementStyle1.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Far
        Me.ElementStyle1.TextTrimming = DevComponents.DotNetBar.eStyleTextTrimming.EllipsisPath
        Me.ElementStyle1.WordWrap = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Editable = False
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.ColumnHeader1.StretchToFill = True
        Me.ColumnHeader1.Text = "Programmhinweise"
        Me.ColumnHeader1.Width.Absolute = 150
        '
        'NodeConnector1
        '
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        '
        'ElementStyleInfo
        '
        Me.ElementStyleInfo.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyleInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElementStyleInfo.Name = "ElementStyleInfo"
        Me.ElementStyleInfo.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.ElementStyleInfo.WordWrap = True
        '
        'ButtonXRueckmeldung
        '
        Me.ButtonXRueckmeldung.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXRueckmeldung.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXRueckmeldung.Location = New System.Drawing.Point(602, 686)
        Me.ButtonXRueckmeldung.Name = "ButtonXRueckmeldung"
        Me.ButtonXRueckmeldung.Size = New System.Drawing.Size(207, 23)
        Me.ButtonXRueckmeldung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXRueckmeldung.TabIndex = 54
        Me.ButtonXRueckmeldung.Text = "Rückmeldung an verordnenden Arzt"
        '
        'HMKCheckvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(842, 836)
        Me.Controls.Add(Me.ButtonXRueckmeldung)
        Me.Controls.Add(Me.AdvTreeError)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.LabelVerordnungsmengeEinzelSekundaer)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.LabelVerordnungsmengeEinzelPrimaer)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.LabelVerordnungsmengeGesamt)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.SuperGridControlHistorie)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.SuperGridControlHeilmittel)
        Me.Controls.Add(Me.LabelMax)
        Me.Controls.Add(Me.LabelMin)
        Me.Controls.Add(Me.LabelGesamt)
        Me.Controls.Add(Me.LabelFolge)
        Me.Controls.Add(Me.LabelErst)
        Me.Controls.Add(Me.LabelErgaenzend)
        Me.Controls.Add(Me.LabelOptional)
        Me.Controls.Add(Me.LabelVorrangig)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.RichTextBoxLeitsymptomatik)
        Me.Controls.Add(Me.RichTextBoxIndikationsschluessel)
        Me.Controls.Add(Me.TextBoxX7)
        Me.Controls.Add(Me.TextBoxXIndikationsschluessel)
        Me.Controls.Add(Me.TextBoxXVerordnungsart)
        Me.Controls.Add(Me.TextBoxXBehandlStart)
        Me.Controls.Add(Me.TextBoxXRezeptdatum)
        Me.Controls.Add(Me.TextBoxXArztName)
        Me.Controls.Add(Me.TextBoxXPatientName)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "HMKCheckvb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HMV Check"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AdvTreeError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXPatientName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXArztName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRezeptdatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXBehandlStart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVerordnungsart As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXIndikationsschluessel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RichTextBoxIndikationsschluessel As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxLeitsymptomatik As System.Windows.Forms.RichTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LabelMax As System.Windows.Forms.Label
    Friend WithEvents LabelMin As System.Windows.Forms.Label
    Friend WithEvents LabelGesamt As System.Windows.Forms.Label
    Friend WithEvents LabelFolge As System.Windows.Forms.Label
    Friend WithEvents LabelErst As System.Windows.Forms.Label
    Friend WithEvents LabelErgaenzend As System.Windows.Forms.Label
    Friend WithEvents LabelOptional As System.Windows.Forms.Label
    Friend WithEvents LabelVorrangig As System.Windows.Forms.Label
    Friend WithEvents SuperGridControlHeilmittel As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridRow1 As DevComponents.DotNetBar.SuperGrid.GridRow
    Friend WithEvents GridRow2 As DevComponents.DotNetBar.SuperGrid.GridRow
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperGridControlHistorie As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Indikationsschluessel As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents primHM As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents primHMMenge As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents secHM As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents secHMMenge As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabelVerordnungsmengeGesamt As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents LabelVerordnungsmengeEinzelPrimaer As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents LabelVerordnungsmengeEinzelSekundaer As System.Windows.Forms.Label
    Friend WithEvents LabelResultat As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents AdvTreeError As DevComponents.AdvTree.AdvTree
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ColumnHeader1 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyleInfo As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ButtonXRueckmeldung As DevComponents.DotNetBar.ButtonX
End Class
