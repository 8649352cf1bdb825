<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxXTestindikator = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXAnwendungsRef = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXDatenaustReferenz = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXUhrzeit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXDatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXEmpfaenger = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxXVerarbKennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXIKKasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXIKKostentraeger = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXSammelrechnung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBoxXSammelRgNummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRGArt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRGDatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXEinzelRGNummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxXProzZuzahlung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXGesGesetzlZuzahlg = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXGesRechnung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBoxXVersichertennummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersorgungsform = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXBelegnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXFreifeld = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersichertenstatus = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBoxXVersName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersPLZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersGebDatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersOrt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVersLaenderKennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBoxXDiagSchluessel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXDiagText = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.ColumnAbrCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnTarifkennzeichen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLeistung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnMenge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnEinzelbetrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brutto = New DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn()
        Me.MwSt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnZuzahlung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonXErzeugen = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXTest = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxXDatenaustauschreferenz = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TextBoxXAnwendungsreferenz = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1NeueZeile = New DevComponents.DotNetBar.ButtonX()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.TextBoxXBetrStaettenNr = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXArztnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVerordnungsdatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXZuzahlkennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXIndikationsschlüssel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVerordnungsartHeilmittel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXVerordnungsBesonderheiten = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXUnfallkennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXKennzeichenBVG = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXZuzahlungPauschal = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_MWS_Betrag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX_MWS_Kennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonXBerechnen = New DevComponents.DotNetBar.ButtonX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxXHausbesuch = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxXTherapiebericht = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxXBehandlungsbeginn = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(364, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(386, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Erstellen einer Einzelrechnung nach $302 SGB"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(298, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "IK Krankenkasse"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(298, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "IK Kostenträger"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Testindikator"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 130)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(107, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Anwendungsreferenz"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 102)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Datenaustauschreferenz"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Uhrzeit"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Datum"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Empfänger der Datei"
        '
        'TextBoxXTestindikator
        '
        Me.TextBoxXTestindikator.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTestindikator.Border.Class = "TextBoxBorder"
        Me.TextBoxXTestindikator.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTestindikator.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTestindikator.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTestindikator.Location = New System.Drawing.Point(173, 154)
        Me.TextBoxXTestindikator.Name = "TextBoxXTestindikator"
        Me.TextBoxXTestindikator.PreventEnterBeep = True
        Me.TextBoxXTestindikator.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXTestindikator.TabIndex = 8
        '
        'TextBoxXAnwendungsRef
        '
        Me.TextBoxXAnwendungsRef.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXAnwendungsRef.Border.Class = "TextBoxBorder"
        Me.TextBoxXAnwendungsRef.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAnwendungsRef.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXAnwendungsRef.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXAnwendungsRef.Location = New System.Drawing.Point(173, 128)
        Me.TextBoxXAnwendungsRef.Name = "TextBoxXAnwendungsRef"
        Me.TextBoxXAnwendungsRef.PreventEnterBeep = True
        Me.TextBoxXAnwendungsRef.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXAnwendungsRef.TabIndex = 7
        '
        'TextBoxXDatenaustReferenz
        '
        Me.TextBoxXDatenaustReferenz.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXDatenaustReferenz.Border.Class = "TextBoxBorder"
        Me.TextBoxXDatenaustReferenz.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDatenaustReferenz.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDatenaustReferenz.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDatenaustReferenz.Location = New System.Drawing.Point(173, 98)
        Me.TextBoxXDatenaustReferenz.Name = "TextBoxXDatenaustReferenz"
        Me.TextBoxXDatenaustReferenz.PreventEnterBeep = True
        Me.TextBoxXDatenaustReferenz.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXDatenaustReferenz.TabIndex = 5
        '
        'TextBoxXUhrzeit
        '
        Me.TextBoxXUhrzeit.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXUhrzeit.Border.Class = "TextBoxBorder"
        Me.TextBoxXUhrzeit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXUhrzeit.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXUhrzeit.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXUhrzeit.Location = New System.Drawing.Point(173, 72)
        Me.TextBoxXUhrzeit.Name = "TextBoxXUhrzeit"
        Me.TextBoxXUhrzeit.PreventEnterBeep = True
        Me.TextBoxXUhrzeit.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXUhrzeit.TabIndex = 4
        '
        'TextBoxXDatum
        '
        Me.TextBoxXDatum.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXDatum.Border.Class = "TextBoxBorder"
        Me.TextBoxXDatum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDatum.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDatum.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDatum.Location = New System.Drawing.Point(173, 46)
        Me.TextBoxXDatum.Name = "TextBoxXDatum"
        Me.TextBoxXDatum.PreventEnterBeep = True
        Me.TextBoxXDatum.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXDatum.TabIndex = 3
        '
        'TextBoxXEmpfaenger
        '
        Me.TextBoxXEmpfaenger.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXEmpfaenger.Border.Class = "TextBoxBorder"
        Me.TextBoxXEmpfaenger.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXEmpfaenger.ButtonCustom.Visible = True
        Me.TextBoxXEmpfaenger.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXEmpfaenger.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXEmpfaenger.Location = New System.Drawing.Point(173, 19)
        Me.TextBoxXEmpfaenger.Name = "TextBoxXEmpfaenger"
        Me.TextBoxXEmpfaenger.PreventEnterBeep = True
        Me.TextBoxXEmpfaenger.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXEmpfaenger.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(298, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(89, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Sammelrechnung"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(298, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(133, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Verarbeitungskennzeichen"
        '
        'TextBoxXVerarbKennzeichen
        '
        Me.TextBoxXVerarbKennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVerarbKennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXVerarbKennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVerarbKennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVerarbKennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVerarbKennzeichen.Location = New System.Drawing.Point(449, 21)
        Me.TextBoxXVerarbKennzeichen.Name = "TextBoxXVerarbKennzeichen"
        Me.TextBoxXVerarbKennzeichen.PreventEnterBeep = True
        Me.TextBoxXVerarbKennzeichen.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVerarbKennzeichen.TabIndex = 17
        '
        'TextBoxXIKKasse
        '
        Me.TextBoxXIKKasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIKKasse.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKKasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIKKasse.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIKKasse.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIKKasse.Location = New System.Drawing.Point(449, 100)
        Me.TextBoxXIKKasse.Name = "TextBoxXIKKasse"
        Me.TextBoxXIKKasse.PreventEnterBeep = True
        Me.TextBoxXIKKasse.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXIKKasse.TabIndex = 19
        '
        'TextBoxXIKKostentraeger
        '
        Me.TextBoxXIKKostentraeger.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIKKostentraeger.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKKostentraeger.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIKKostentraeger.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIKKostentraeger.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIKKostentraeger.Location = New System.Drawing.Point(449, 74)
        Me.TextBoxXIKKostentraeger.Name = "TextBoxXIKKostentraeger"
        Me.TextBoxXIKKostentraeger.PreventEnterBeep = True
        Me.TextBoxXIKKostentraeger.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXIKKostentraeger.TabIndex = 20
        '
        'TextBoxXSammelrechnung
        '
        Me.TextBoxXSammelrechnung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXSammelrechnung.Border.Class = "TextBoxBorder"
        Me.TextBoxXSammelrechnung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXSammelrechnung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXSammelrechnung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXSammelrechnung.Location = New System.Drawing.Point(449, 47)
        Me.TextBoxXSammelrechnung.Name = "TextBoxXSammelrechnung"
        Me.TextBoxXSammelrechnung.PreventEnterBeep = True
        Me.TextBoxXSammelrechnung.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXSammelrechnung.TabIndex = 22
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(298, 156)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 13)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Sammelrechnungsnummer"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(298, 182)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(122, 13)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Einzelrechnungsnummer"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(298, 209)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(91, 13)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Rechnungsdatum"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(298, 235)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 13)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Rechnungsart"
        '
        'TextBoxXSammelRgNummer
        '
        Me.TextBoxXSammelRgNummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXSammelRgNummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXSammelRgNummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXSammelRgNummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXSammelRgNummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXSammelRgNummer.Location = New System.Drawing.Point(449, 154)
        Me.TextBoxXSammelRgNummer.Name = "TextBoxXSammelRgNummer"
        Me.TextBoxXSammelRgNummer.PreventEnterBeep = True
        Me.TextBoxXSammelRgNummer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXSammelRgNummer.TabIndex = 27
        '
        'TextBoxXRGArt
        '
        Me.TextBoxXRGArt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRGArt.Border.Class = "TextBoxBorder"
        Me.TextBoxXRGArt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRGArt.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRGArt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGArt.Location = New System.Drawing.Point(449, 233)
        Me.TextBoxXRGArt.Name = "TextBoxXRGArt"
        Me.TextBoxXRGArt.PreventEnterBeep = True
        Me.TextBoxXRGArt.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXRGArt.TabIndex = 28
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
        Me.TextBoxXRGDatum.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRGDatum.Location = New System.Drawing.Point(449, 206)
        Me.TextBoxXRGDatum.Name = "TextBoxXRGDatum"
        Me.TextBoxXRGDatum.PreventEnterBeep = True
        Me.TextBoxXRGDatum.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXRGDatum.TabIndex = 29
        '
        'TextBoxXEinzelRGNummer
        '
        Me.TextBoxXEinzelRGNummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXEinzelRGNummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXEinzelRGNummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXEinzelRGNummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXEinzelRGNummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXEinzelRGNummer.Location = New System.Drawing.Point(449, 180)
        Me.TextBoxXEinzelRGNummer.Name = "TextBoxXEinzelRGNummer"
        Me.TextBoxXEinzelRGNummer.PreventEnterBeep = True
        Me.TextBoxXEinzelRGNummer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXEinzelRGNummer.TabIndex = 30
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(461, 554)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 13)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Gesamtbetrag Brutto"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(461, 608)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(152, 13)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Gesamtbetrag proz. Zuzahlung"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(461, 580)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(156, 13)
        Me.Label26.TabIndex = 41
        Me.Label26.Text = "Gesamtbetrag gesetzl. Zuzahlg."
        '
        'TextBoxXProzZuzahlung
        '
        Me.TextBoxXProzZuzahlung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXProzZuzahlung.Border.Class = "TextBoxBorder"
        Me.TextBoxXProzZuzahlung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXProzZuzahlung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXProzZuzahlung.Enabled = False
        Me.TextBoxXProzZuzahlung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXProzZuzahlung.Location = New System.Drawing.Point(634, 606)
        Me.TextBoxXProzZuzahlung.Name = "TextBoxXProzZuzahlung"
        Me.TextBoxXProzZuzahlung.PreventEnterBeep = True
        Me.TextBoxXProzZuzahlung.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXProzZuzahlung.TabIndex = 42
        '
        'TextBoxXGesGesetzlZuzahlg
        '
        Me.TextBoxXGesGesetzlZuzahlg.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXGesGesetzlZuzahlg.Border.Class = "TextBoxBorder"
        Me.TextBoxXGesGesetzlZuzahlg.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXGesGesetzlZuzahlg.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXGesGesetzlZuzahlg.Enabled = False
        Me.TextBoxXGesGesetzlZuzahlg.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXGesGesetzlZuzahlg.Location = New System.Drawing.Point(634, 578)
        Me.TextBoxXGesGesetzlZuzahlg.Name = "TextBoxXGesGesetzlZuzahlg"
        Me.TextBoxXGesGesetzlZuzahlg.PreventEnterBeep = True
        Me.TextBoxXGesGesetzlZuzahlg.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXGesGesetzlZuzahlg.TabIndex = 43
        '
        'TextBoxXGesRechnung
        '
        Me.TextBoxXGesRechnung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXGesRechnung.Border.Class = "TextBoxBorder"
        Me.TextBoxXGesRechnung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXGesRechnung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXGesRechnung.Enabled = False
        Me.TextBoxXGesRechnung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXGesRechnung.Location = New System.Drawing.Point(634, 552)
        Me.TextBoxXGesRechnung.Name = "TextBoxXGesRechnung"
        Me.TextBoxXGesRechnung.PreventEnterBeep = True
        Me.TextBoxXGesRechnung.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXGesRechnung.TabIndex = 44
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(18, 75)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 13)
        Me.Label31.TabIndex = 53
        Me.Label31.Text = "Freifeld"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(18, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(103, 13)
        Me.Label32.TabIndex = 54
        Me.Label32.Text = "Versichertennummer"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(18, 51)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(94, 13)
        Me.Label33.TabIndex = 55
        Me.Label33.Text = "Versichertenstatus"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(14, 236)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(71, 13)
        Me.Label34.TabIndex = 56
        Me.Label34.Text = "Belegnummer"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(14, 261)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 13)
        Me.Label35.TabIndex = 57
        Me.Label35.Text = "Versorgungsform"
        '
        'TextBoxXVersichertennummer
        '
        Me.TextBoxXVersichertennummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersichertennummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersichertennummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersichertennummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersichertennummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersichertennummer.Location = New System.Drawing.Point(141, 21)
        Me.TextBoxXVersichertennummer.Name = "TextBoxXVersichertennummer"
        Me.TextBoxXVersichertennummer.PreventEnterBeep = True
        Me.TextBoxXVersichertennummer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersichertennummer.TabIndex = 58
        '
        'TextBoxXVersorgungsform
        '
        Me.TextBoxXVersorgungsform.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersorgungsform.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersorgungsform.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersorgungsform.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersorgungsform.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersorgungsform.Location = New System.Drawing.Point(173, 259)
        Me.TextBoxXVersorgungsform.Name = "TextBoxXVersorgungsform"
        Me.TextBoxXVersorgungsform.PreventEnterBeep = True
        Me.TextBoxXVersorgungsform.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersorgungsform.TabIndex = 59
        '
        'TextBoxXBelegnummer
        '
        Me.TextBoxXBelegnummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXBelegnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXBelegnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBelegnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBelegnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBelegnummer.Location = New System.Drawing.Point(173, 233)
        Me.TextBoxXBelegnummer.Name = "TextBoxXBelegnummer"
        Me.TextBoxXBelegnummer.PreventEnterBeep = True
        Me.TextBoxXBelegnummer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXBelegnummer.TabIndex = 60
        '
        'TextBoxXFreifeld
        '
        Me.TextBoxXFreifeld.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFreifeld.Border.Class = "TextBoxBorder"
        Me.TextBoxXFreifeld.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFreifeld.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFreifeld.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFreifeld.Location = New System.Drawing.Point(143, 73)
        Me.TextBoxXFreifeld.Name = "TextBoxXFreifeld"
        Me.TextBoxXFreifeld.PreventEnterBeep = True
        Me.TextBoxXFreifeld.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXFreifeld.TabIndex = 61
        '
        'TextBoxXVersichertenstatus
        '
        Me.TextBoxXVersichertenstatus.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersichertenstatus.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersichertenstatus.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersichertenstatus.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersichertenstatus.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersichertenstatus.Location = New System.Drawing.Point(143, 47)
        Me.TextBoxXVersichertenstatus.Name = "TextBoxXVersichertenstatus"
        Me.TextBoxXVersichertenstatus.PreventEnterBeep = True
        Me.TextBoxXVersichertenstatus.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersichertenstatus.TabIndex = 62
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(18, 236)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 13)
        Me.Label36.TabIndex = 63
        Me.Label36.Text = "Ort"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(18, 210)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 13)
        Me.Label37.TabIndex = 64
        Me.Label37.Text = "PLZ"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(18, 184)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(42, 13)
        Me.Label38.TabIndex = 65
        Me.Label38.Text = "Strasse"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(18, 156)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 13)
        Me.Label39.TabIndex = 66
        Me.Label39.Text = "Geburtsdatum"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(18, 130)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 13)
        Me.Label40.TabIndex = 67
        Me.Label40.Text = "Vorname"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(18, 104)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 13)
        Me.Label41.TabIndex = 68
        Me.Label41.Text = "Name"
        '
        'TextBoxXVersName
        '
        Me.TextBoxXVersName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersName.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersName.Location = New System.Drawing.Point(141, 102)
        Me.TextBoxXVersName.Name = "TextBoxXVersName"
        Me.TextBoxXVersName.PreventEnterBeep = True
        Me.TextBoxXVersName.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersName.TabIndex = 69
        '
        'TextBoxXVersPLZ
        '
        Me.TextBoxXVersPLZ.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersPLZ.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersPLZ.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersPLZ.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersPLZ.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersPLZ.Location = New System.Drawing.Point(141, 208)
        Me.TextBoxXVersPLZ.Name = "TextBoxXVersPLZ"
        Me.TextBoxXVersPLZ.PreventEnterBeep = True
        Me.TextBoxXVersPLZ.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxXVersPLZ.TabIndex = 70
        '
        'TextBoxXVersStrasse
        '
        Me.TextBoxXVersStrasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersStrasse.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersStrasse.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersStrasse.Location = New System.Drawing.Point(141, 182)
        Me.TextBoxXVersStrasse.Name = "TextBoxXVersStrasse"
        Me.TextBoxXVersStrasse.PreventEnterBeep = True
        Me.TextBoxXVersStrasse.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersStrasse.TabIndex = 71
        '
        'TextBoxXVersGebDatum
        '
        Me.TextBoxXVersGebDatum.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersGebDatum.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersGebDatum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersGebDatum.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersGebDatum.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersGebDatum.Location = New System.Drawing.Point(142, 154)
        Me.TextBoxXVersGebDatum.Name = "TextBoxXVersGebDatum"
        Me.TextBoxXVersGebDatum.PreventEnterBeep = True
        Me.TextBoxXVersGebDatum.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersGebDatum.TabIndex = 72
        '
        'TextBoxXVersVorname
        '
        Me.TextBoxXVersVorname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersVorname.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersVorname.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersVorname.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersVorname.Location = New System.Drawing.Point(141, 128)
        Me.TextBoxXVersVorname.Name = "TextBoxXVersVorname"
        Me.TextBoxXVersVorname.PreventEnterBeep = True
        Me.TextBoxXVersVorname.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersVorname.TabIndex = 73
        '
        'TextBoxXVersOrt
        '
        Me.TextBoxXVersOrt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersOrt.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersOrt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersOrt.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersOrt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersOrt.Location = New System.Drawing.Point(141, 234)
        Me.TextBoxXVersOrt.Name = "TextBoxXVersOrt"
        Me.TextBoxXVersOrt.PreventEnterBeep = True
        Me.TextBoxXVersOrt.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersOrt.TabIndex = 74
        '
        'TextBoxXVersLaenderKennzeichen
        '
        Me.TextBoxXVersLaenderKennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVersLaenderKennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersLaenderKennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersLaenderKennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVersLaenderKennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVersLaenderKennzeichen.Location = New System.Drawing.Point(212, 208)
        Me.TextBoxXVersLaenderKennzeichen.Name = "TextBoxXVersLaenderKennzeichen"
        Me.TextBoxXVersLaenderKennzeichen.PreventEnterBeep = True
        Me.TextBoxXVersLaenderKennzeichen.Size = New System.Drawing.Size(29, 20)
        Me.TextBoxXVersLaenderKennzeichen.TabIndex = 75
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(11, 369)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(95, 13)
        Me.Label42.TabIndex = 76
        Me.Label42.Text = "Diagnoseschlüssel"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(256, 369)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 13)
        Me.Label43.TabIndex = 77
        Me.Label43.Text = "Diagnosetext"
        '
        'TextBoxXDiagSchluessel
        '
        Me.TextBoxXDiagSchluessel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXDiagSchluessel.Border.Class = "TextBoxBorder"
        Me.TextBoxXDiagSchluessel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDiagSchluessel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDiagSchluessel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDiagSchluessel.Location = New System.Drawing.Point(136, 367)
        Me.TextBoxXDiagSchluessel.Name = "TextBoxXDiagSchluessel"
        Me.TextBoxXDiagSchluessel.PreventEnterBeep = True
        Me.TextBoxXDiagSchluessel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXDiagSchluessel.TabIndex = 78
        '
        'TextBoxXDiagText
        '
        Me.TextBoxXDiagText.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXDiagText.Border.Class = "TextBoxBorder"
        Me.TextBoxXDiagText.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDiagText.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDiagText.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDiagText.Location = New System.Drawing.Point(350, 367)
        Me.TextBoxXDiagText.Name = "TextBoxXDiagText"
        Me.TextBoxXDiagText.PreventEnterBeep = True
        Me.TextBoxXDiagText.Size = New System.Drawing.Size(500, 20)
        Me.TextBoxXDiagText.TabIndex = 79
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnAbrCode, Me.ColumnTarifkennzeichen, Me.ColumnLeistung, Me.ColumnMenge, Me.ColumnEinzelbetrag, Me.Brutto, Me.MwSt, Me.ColumnDatum, Me.ColumnZuzahlung, Me.ColumnKm})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(10, 393)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.Size = New System.Drawing.Size(1056, 147)
        Me.DataGridViewX1.TabIndex = 80
        '
        'ColumnAbrCode
        '
        Me.ColumnAbrCode.HeaderText = "Abrechnungs Code"
        Me.ColumnAbrCode.Name = "ColumnAbrCode"
        '
        'ColumnTarifkennzeichen
        '
        Me.ColumnTarifkennzeichen.HeaderText = "Tarifkennzeichen"
        Me.ColumnTarifkennzeichen.Name = "ColumnTarifkennzeichen"
        '
        'ColumnLeistung
        '
        Me.ColumnLeistung.HeaderText = "Leistung"
        Me.ColumnLeistung.Name = "ColumnLeistung"
        '
        'ColumnMenge
        '
        Me.ColumnMenge.HeaderText = "Anzahl/Menge"
        Me.ColumnMenge.Name = "ColumnMenge"
        '
        'ColumnEinzelbetrag
        '
        Me.ColumnEinzelbetrag.HeaderText = "Einzelbetrag"
        Me.ColumnEinzelbetrag.Name = "ColumnEinzelbetrag"
        '
        'Brutto
        '
        Me.Brutto.Checked = True
        Me.Brutto.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.Brutto.CheckValue = "N"
        Me.Brutto.HeaderText = "Brutto"
        Me.Brutto.Name = "Brutto"
        '
        'MwSt
        '
        Me.MwSt.HeaderText = "MwSt"
        Me.MwSt.Name = "MwSt"
        '
        'ColumnDatum
        '
        Me.ColumnDatum.HeaderText = "Datum"
        Me.ColumnDatum.Name = "ColumnDatum"
        '
        'ColumnZuzahlung
        '
        Me.ColumnZuzahlung.HeaderText = "Zuzahlung"
        Me.ColumnZuzahlung.Name = "ColumnZuzahlung"
        '
        'ColumnKm
        '
        Me.ColumnKm.HeaderText = "gefahrene Km"
        Me.ColumnKm.Name = "ColumnKm"
        '
        'ButtonXErzeugen
        '
        Me.ButtonXErzeugen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXErzeugen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXErzeugen.Location = New System.Drawing.Point(177, 599)
        Me.ButtonXErzeugen.Name = "ButtonXErzeugen"
        Me.ButtonXErzeugen.Size = New System.Drawing.Size(136, 23)
        Me.ButtonXErzeugen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXErzeugen.TabIndex = 81
        Me.ButtonXErzeugen.Text = "Erzeugen"
        '
        'ButtonXTest
        '
        Me.ButtonXTest.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXTest.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXTest.Location = New System.Drawing.Point(24, 599)
        Me.ButtonXTest.Name = "ButtonXTest"
        Me.ButtonXTest.Size = New System.Drawing.Size(136, 23)
        Me.ButtonXTest.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXTest.TabIndex = 82
        Me.ButtonXTest.Text = "Test"
        '
        'TextBoxXDatenaustauschreferenz
        '
        Me.TextBoxXDatenaustauschreferenz.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXDatenaustauschreferenz.Border.Class = "TextBoxBorder"
        Me.TextBoxXDatenaustauschreferenz.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDatenaustauschreferenz.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDatenaustauschreferenz.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDatenaustauschreferenz.Location = New System.Drawing.Point(173, 180)
        Me.TextBoxXDatenaustauschreferenz.Name = "TextBoxXDatenaustauschreferenz"
        Me.TextBoxXDatenaustauschreferenz.PreventEnterBeep = True
        Me.TextBoxXDatenaustauschreferenz.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXDatenaustauschreferenz.TabIndex = 83
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(14, 182)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(123, 13)
        Me.Label44.TabIndex = 84
        Me.Label44.Text = "Datenaustauschreferenz"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(298, 128)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(107, 13)
        Me.Label45.TabIndex = 86
        Me.Label45.Text = "Anwendungsreferenz"
        '
        'TextBoxXAnwendungsreferenz
        '
        Me.TextBoxXAnwendungsreferenz.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXAnwendungsreferenz.Border.Class = "TextBoxBorder"
        Me.TextBoxXAnwendungsreferenz.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAnwendungsreferenz.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXAnwendungsreferenz.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXAnwendungsreferenz.Location = New System.Drawing.Point(449, 126)
        Me.TextBoxXAnwendungsreferenz.Name = "TextBoxXAnwendungsreferenz"
        Me.TextBoxXAnwendungsreferenz.PreventEnterBeep = True
        Me.TextBoxXAnwendungsreferenz.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXAnwendungsreferenz.TabIndex = 85
        '
        'ButtonX1NeueZeile
        '
        Me.ButtonX1NeueZeile.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1NeueZeile.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1NeueZeile.Location = New System.Drawing.Point(10, 546)
        Me.ButtonX1NeueZeile.Name = "ButtonX1NeueZeile"
        Me.ButtonX1NeueZeile.Size = New System.Drawing.Size(136, 23)
        Me.ButtonX1NeueZeile.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1NeueZeile.TabIndex = 87
        Me.ButtonX1NeueZeile.Text = "Neue Zeile"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(18, 29)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(89, 13)
        Me.Label46.TabIndex = 88
        Me.Label46.Text = "Betriebsstättennr."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(18, 55)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(62, 13)
        Me.Label47.TabIndex = 89
        Me.Label47.Text = "Arztnummer"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(18, 81)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(96, 13)
        Me.Label48.TabIndex = 90
        Me.Label48.Text = "Verordnungsdatum"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(18, 107)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 13)
        Me.Label49.TabIndex = 91
        Me.Label49.Text = "Zuzahlungskennzeichen"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(18, 133)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(101, 13)
        Me.Label50.TabIndex = 92
        Me.Label50.Text = "Indikationsschlüssel"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(18, 159)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(124, 13)
        Me.Label51.TabIndex = 93
        Me.Label51.Text = "Verordnungsart Heilmittel"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(18, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(140, 13)
        Me.Label52.TabIndex = 94
        Me.Label52.Text = "Verordnungsbesonderheiten"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(18, 211)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(95, 13)
        Me.Label53.TabIndex = 95
        Me.Label53.Text = "Unfallkennzeichen"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(18, 237)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(94, 13)
        Me.Label54.TabIndex = 96
        Me.Label54.Text = "Kennzeichen BVG"
        '
        'TextBoxXBetrStaettenNr
        '
        Me.TextBoxXBetrStaettenNr.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXBetrStaettenNr.Border.Class = "TextBoxBorder"
        Me.TextBoxXBetrStaettenNr.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBetrStaettenNr.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBetrStaettenNr.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBetrStaettenNr.Location = New System.Drawing.Point(179, 27)
        Me.TextBoxXBetrStaettenNr.Name = "TextBoxXBetrStaettenNr"
        Me.TextBoxXBetrStaettenNr.PreventEnterBeep = True
        Me.TextBoxXBetrStaettenNr.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXBetrStaettenNr.TabIndex = 97
        '
        'TextBoxXArztnummer
        '
        Me.TextBoxXArztnummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXArztnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXArztnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXArztnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXArztnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXArztnummer.Location = New System.Drawing.Point(179, 53)
        Me.TextBoxXArztnummer.Name = "TextBoxXArztnummer"
        Me.TextBoxXArztnummer.PreventEnterBeep = True
        Me.TextBoxXArztnummer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXArztnummer.TabIndex = 98
        '
        'TextBoxXVerordnungsdatum
        '
        Me.TextBoxXVerordnungsdatum.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVerordnungsdatum.Border.Class = "TextBoxBorder"
        Me.TextBoxXVerordnungsdatum.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVerordnungsdatum.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVerordnungsdatum.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVerordnungsdatum.Location = New System.Drawing.Point(179, 79)
        Me.TextBoxXVerordnungsdatum.Name = "TextBoxXVerordnungsdatum"
        Me.TextBoxXVerordnungsdatum.PreventEnterBeep = True
        Me.TextBoxXVerordnungsdatum.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVerordnungsdatum.TabIndex = 99
        '
        'TextBoxXZuzahlkennzeichen
        '
        Me.TextBoxXZuzahlkennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXZuzahlkennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXZuzahlkennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXZuzahlkennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXZuzahlkennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXZuzahlkennzeichen.Location = New System.Drawing.Point(179, 105)
        Me.TextBoxXZuzahlkennzeichen.Name = "TextBoxXZuzahlkennzeichen"
        Me.TextBoxXZuzahlkennzeichen.PreventEnterBeep = True
        Me.TextBoxXZuzahlkennzeichen.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXZuzahlkennzeichen.TabIndex = 100
        '
        'TextBoxXIndikationsschlüssel
        '
        Me.TextBoxXIndikationsschlüssel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIndikationsschlüssel.Border.Class = "TextBoxBorder"
        Me.TextBoxXIndikationsschlüssel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIndikationsschlüssel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIndikationsschlüssel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIndikationsschlüssel.Location = New System.Drawing.Point(179, 131)
        Me.TextBoxXIndikationsschlüssel.Name = "TextBoxXIndikationsschlüssel"
        Me.TextBoxXIndikationsschlüssel.PreventEnterBeep = True
        Me.TextBoxXIndikationsschlüssel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXIndikationsschlüssel.TabIndex = 101
        '
        'TextBoxXVerordnungsartHeilmittel
        '
        Me.TextBoxXVerordnungsartHeilmittel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVerordnungsartHeilmittel.Border.Class = "TextBoxBorder"
        Me.TextBoxXVerordnungsartHeilmittel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVerordnungsartHeilmittel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVerordnungsartHeilmittel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVerordnungsartHeilmittel.Location = New System.Drawing.Point(179, 157)
        Me.TextBoxXVerordnungsartHeilmittel.Name = "TextBoxXVerordnungsartHeilmittel"
        Me.TextBoxXVerordnungsartHeilmittel.PreventEnterBeep = True
        Me.TextBoxXVerordnungsartHeilmittel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVerordnungsartHeilmittel.TabIndex = 102
        '
        'TextBoxXVerordnungsBesonderheiten
        '
        Me.TextBoxXVerordnungsBesonderheiten.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXVerordnungsBesonderheiten.Border.Class = "TextBoxBorder"
        Me.TextBoxXVerordnungsBesonderheiten.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVerordnungsBesonderheiten.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVerordnungsBesonderheiten.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVerordnungsBesonderheiten.Location = New System.Drawing.Point(179, 183)
        Me.TextBoxXVerordnungsBesonderheiten.Name = "TextBoxXVerordnungsBesonderheiten"
        Me.TextBoxXVerordnungsBesonderheiten.PreventEnterBeep = True
        Me.TextBoxXVerordnungsBesonderheiten.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVerordnungsBesonderheiten.TabIndex = 103
        '
        'TextBoxXUnfallkennzeichen
        '
        Me.TextBoxXUnfallkennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXUnfallkennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXUnfallkennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXUnfallkennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXUnfallkennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXUnfallkennzeichen.Location = New System.Drawing.Point(179, 209)
        Me.TextBoxXUnfallkennzeichen.Name = "TextBoxXUnfallkennzeichen"
        Me.TextBoxXUnfallkennzeichen.PreventEnterBeep = True
        Me.TextBoxXUnfallkennzeichen.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXUnfallkennzeichen.TabIndex = 104
        '
        'TextBoxXKennzeichenBVG
        '
        Me.TextBoxXKennzeichenBVG.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXKennzeichenBVG.Border.Class = "TextBoxBorder"
        Me.TextBoxXKennzeichenBVG.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXKennzeichenBVG.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXKennzeichenBVG.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXKennzeichenBVG.Location = New System.Drawing.Point(179, 235)
        Me.TextBoxXKennzeichenBVG.Name = "TextBoxXKennzeichenBVG"
        Me.TextBoxXKennzeichenBVG.PreventEnterBeep = True
        Me.TextBoxXKennzeichenBVG.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXKennzeichenBVG.TabIndex = 105
        '
        'TextBoxXZuzahlungPauschal
        '
        Me.TextBoxXZuzahlungPauschal.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXZuzahlungPauschal.Border.Class = "TextBoxBorder"
        Me.TextBoxXZuzahlungPauschal.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXZuzahlungPauschal.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXZuzahlungPauschal.Enabled = False
        Me.TextBoxXZuzahlungPauschal.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXZuzahlungPauschal.Location = New System.Drawing.Point(634, 632)
        Me.TextBoxXZuzahlungPauschal.Name = "TextBoxXZuzahlungPauschal"
        Me.TextBoxXZuzahlungPauschal.PreventEnterBeep = True
        Me.TextBoxXZuzahlungPauschal.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXZuzahlungPauschal.TabIndex = 106
        '
        'TextBoxX_MWS_Betrag
        '
        Me.TextBoxX_MWS_Betrag.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX_MWS_Betrag.Border.Class = "TextBoxBorder"
        Me.TextBoxX_MWS_Betrag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_MWS_Betrag.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX_MWS_Betrag.Enabled = False
        Me.TextBoxX_MWS_Betrag.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX_MWS_Betrag.Location = New System.Drawing.Point(933, 578)
        Me.TextBoxX_MWS_Betrag.Name = "TextBoxX_MWS_Betrag"
        Me.TextBoxX_MWS_Betrag.PreventEnterBeep = True
        Me.TextBoxX_MWS_Betrag.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxX_MWS_Betrag.TabIndex = 112
        '
        'TextBoxX_MWS_Kennzeichen
        '
        Me.TextBoxX_MWS_Kennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX_MWS_Kennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxX_MWS_Kennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX_MWS_Kennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX_MWS_Kennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX_MWS_Kennzeichen.Location = New System.Drawing.Point(933, 552)
        Me.TextBoxX_MWS_Kennzeichen.Name = "TextBoxX_MWS_Kennzeichen"
        Me.TextBoxX_MWS_Kennzeichen.PreventEnterBeep = True
        Me.TextBoxX_MWS_Kennzeichen.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxX_MWS_Kennzeichen.TabIndex = 111
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(760, 580)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(114, 13)
        Me.Label55.TabIndex = 109
        Me.Label55.Text = "Betrag Mehrwertsteuer"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(760, 554)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(145, 13)
        Me.Label56.TabIndex = 108
        Me.Label56.Text = "Kennzeichen Mehrwertsteuer"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1194, 39)
        Me.ToolStrip1.TabIndex = 113
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.document9
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(169, 36)
        Me.ToolStripButton1.Text = "Stammdaten Abrechner"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.done
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(160, 36)
        Me.ToolStripButton2.Text = "Abrechnung erzeugen"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(152, 546)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(136, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 114
        Me.ButtonX1.Text = "Zeile löschen"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxXHausbesuch)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBoxXTherapiebericht)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextBoxXBehandlungsbeginn)
        Me.GroupBox1.Controls.Add(Me.TextBoxXBetrStaettenNr)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.TextBoxXKennzeichenBVG)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.TextBoxXUnfallkennzeichen)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.TextBoxXVerordnungsBesonderheiten)
        Me.GroupBox1.Controls.Add(Me.TextBoxXArztnummer)
        Me.GroupBox1.Controls.Add(Me.TextBoxXVerordnungsartHeilmittel)
        Me.GroupBox1.Controls.Add(Me.TextBoxXVerordnungsdatum)
        Me.GroupBox1.Controls.Add(Me.TextBoxXIndikationsschlüssel)
        Me.GroupBox1.Controls.Add(Me.TextBoxXZuzahlkennzeichen)
        Me.GroupBox1.Location = New System.Drawing.Point(856, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(300, 339)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersichertennummer)
        Me.GroupBox2.Controls.Add(Me.TextBoxXFreifeld)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersichertenstatus)
        Me.GroupBox2.Controls.Add(Me.Label36)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersName)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersPLZ)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersStrasse)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersGebDatum)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersVorname)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersOrt)
        Me.GroupBox2.Controls.Add(Me.TextBoxXVersLaenderKennzeichen)
        Me.GroupBox2.Location = New System.Drawing.Point(593, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(257, 300)
        Me.GroupBox2.TabIndex = 116
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBoxXEmpfaenger)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBoxXTestindikator)
        Me.GroupBox3.Controls.Add(Me.TextBoxXAnwendungsRef)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.TextBoxXDatenaustReferenz)
        Me.GroupBox3.Controls.Add(Me.TextBoxXAnwendungsreferenz)
        Me.GroupBox3.Controls.Add(Me.TextBoxXUhrzeit)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.TextBoxXDatum)
        Me.GroupBox3.Controls.Add(Me.TextBoxXDatenaustauschreferenz)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBoxXVerarbKennzeichen)
        Me.GroupBox3.Controls.Add(Me.TextBoxXIKKasse)
        Me.GroupBox3.Controls.Add(Me.TextBoxXIKKostentraeger)
        Me.GroupBox3.Controls.Add(Me.TextBoxXSammelrechnung)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.TextBoxXBelegnummer)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.TextBoxXVersorgungsform)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.TextBoxXSammelRgNummer)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.TextBoxXRGArt)
        Me.GroupBox3.Controls.Add(Me.TextBoxXRGDatum)
        Me.GroupBox3.Controls.Add(Me.TextBoxXEinzelRGNummer)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 48)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(577, 299)
        Me.GroupBox3.TabIndex = 117
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'ButtonXBerechnen
        '
        Me.ButtonXBerechnen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXBerechnen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXBerechnen.Location = New System.Drawing.Point(294, 546)
        Me.ButtonXBerechnen.Name = "ButtonXBerechnen"
        Me.ButtonXBerechnen.Size = New System.Drawing.Size(136, 23)
        Me.ButtonXBerechnen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXBerechnen.TabIndex = 118
        Me.ButtonXBerechnen.Text = "Berechnen"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(461, 634)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "pauschaler Zuzahlbetrag"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Behandlungsbeginn"
        '
        'TextBoxXHausbesuch
        '
        Me.TextBoxXHausbesuch.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXHausbesuch.Border.Class = "TextBoxBorder"
        Me.TextBoxXHausbesuch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHausbesuch.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHausbesuch.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHausbesuch.Location = New System.Drawing.Point(179, 313)
        Me.TextBoxXHausbesuch.Name = "TextBoxXHausbesuch"
        Me.TextBoxXHausbesuch.PreventEnterBeep = True
        Me.TextBoxXHausbesuch.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXHausbesuch.TabIndex = 111
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 289)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "Therapiebericht"
        '
        'TextBoxXTherapiebericht
        '
        Me.TextBoxXTherapiebericht.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTherapiebericht.Border.Class = "TextBoxBorder"
        Me.TextBoxXTherapiebericht.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTherapiebericht.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTherapiebericht.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTherapiebericht.Location = New System.Drawing.Point(179, 287)
        Me.TextBoxXTherapiebericht.Name = "TextBoxXTherapiebericht"
        Me.TextBoxXTherapiebericht.PreventEnterBeep = True
        Me.TextBoxXTherapiebericht.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXTherapiebericht.TabIndex = 110
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 315)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "Hausbesuch"
        '
        'TextBoxXBehandlungsbeginn
        '
        Me.TextBoxXBehandlungsbeginn.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXBehandlungsbeginn.Border.Class = "TextBoxBorder"
        Me.TextBoxXBehandlungsbeginn.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBehandlungsbeginn.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBehandlungsbeginn.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBehandlungsbeginn.Location = New System.Drawing.Point(179, 261)
        Me.TextBoxXBehandlungsbeginn.Name = "TextBoxXBehandlungsbeginn"
        Me.TextBoxXBehandlungsbeginn.PreventEnterBeep = True
        Me.TextBoxXBehandlungsbeginn.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXBehandlungsbeginn.TabIndex = 109
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1194, 661)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonXBerechnen)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBoxX_MWS_Betrag)
        Me.Controls.Add(Me.TextBoxX_MWS_Kennzeichen)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBoxXZuzahlungPauschal)
        Me.Controls.Add(Me.ButtonX1NeueZeile)
        Me.Controls.Add(Me.ButtonXTest)
        Me.Controls.Add(Me.ButtonXErzeugen)
        Me.Controls.Add(Me.DataGridViewX1)
        Me.Controls.Add(Me.TextBoxXDiagText)
        Me.Controls.Add(Me.TextBoxXDiagSchluessel)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBoxXGesRechnung)
        Me.Controls.Add(Me.TextBoxXGesGesetzlZuzahlg)
        Me.Controls.Add(Me.TextBoxXProzZuzahlung)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FormMain"
        Me.Text = "Einzelrechnung nach $302"
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents TextBoxXTestindikator As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXAnwendungsRef As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXDatenaustReferenz As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXUhrzeit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXDatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXEmpfaenger As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBoxXVerarbKennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXIKKasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXIKKostentraeger As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXSammelrechnung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBoxXSammelRgNummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRGArt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRGDatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXEinzelRGNummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents TextBoxXProzZuzahlung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXGesGesetzlZuzahlg As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXGesRechnung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBoxXVersichertennummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersorgungsform As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXBelegnummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXFreifeld As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersichertenstatus As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents TextBoxXVersName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersPLZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersGebDatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersOrt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVersLaenderKennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBoxXDiagSchluessel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXDiagText As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ButtonXErzeugen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXTest As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxXDatenaustauschreferenz As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents TextBoxXAnwendungsreferenz As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1NeueZeile As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents TextBoxXBetrStaettenNr As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXArztnummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVerordnungsdatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXZuzahlkennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXIndikationsschlüssel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVerordnungsartHeilmittel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXVerordnungsBesonderheiten As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXUnfallkennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXKennzeichenBVG As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXZuzahlungPauschal As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_MWS_Betrag As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_MWS_Kennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ButtonXBerechnen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ColumnAbrCode As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTarifkennzeichen As DataGridViewTextBoxColumn
    Friend WithEvents ColumnLeistung As DataGridViewTextBoxColumn
    Friend WithEvents ColumnMenge As DataGridViewTextBoxColumn
    Friend WithEvents ColumnEinzelbetrag As DataGridViewTextBoxColumn
    Friend WithEvents Brutto As DevComponents.DotNetBar.Controls.DataGridViewCheckBoxXColumn
    Friend WithEvents MwSt As DataGridViewTextBoxColumn
    Friend WithEvents ColumnDatum As DataGridViewTextBoxColumn
    Friend WithEvents ColumnZuzahlung As DataGridViewTextBoxColumn
    Friend WithEvents ColumnKm As DataGridViewTextBoxColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxXHausbesuch As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label6 As Label
    Friend WithEvents TextBoxXTherapiebericht As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As Label
    Friend WithEvents TextBoxXBehandlungsbeginn As DevComponents.DotNetBar.Controls.TextBoxX
End Class
