<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxIK = New System.Windows.Forms.TextBox()
        Me.TextBoxBezeichnung = New System.Windows.Forms.TextBox()
        Me.TextBoxIKKarte = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxVArbeitsgebiet = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxVPLZ = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxVOrt = New System.Windows.Forms.TextBox()
        Me.TextBoxVPostfachNr = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxVIK = New System.Windows.Forms.TextBox()
        Me.TextBoxVStrasse = New System.Windows.Forms.TextBox()
        Me.TextBoxVBezeichnung = New System.Windows.Forms.TextBox()
        Me.TextBoxVTelefon = New System.Windows.Forms.TextBox()
        Me.TextBoxVFax = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxVEmail = New System.Windows.Forms.TextBox()
        Me.TextBoxVAnsprechp = New System.Windows.Forms.TextBox()
        Me.TextBoxVPLZPostfach = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxPArbeitsgebiet = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBoxPPLZOrt = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBoxPOrt = New System.Windows.Forms.TextBox()
        Me.TextBoxPPostfachnr = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBoxPIK = New System.Windows.Forms.TextBox()
        Me.TextBoxPStrasse = New System.Windows.Forms.TextBox()
        Me.TextBoxPBezeichnung = New System.Windows.Forms.TextBox()
        Me.TextBoxPTelefon = New System.Windows.Forms.TextBox()
        Me.TextBoxPFax = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBoxPMail = New System.Windows.Forms.TextBox()
        Me.TextBoxPAnsprech = New System.Windows.Forms.TextBox()
        Me.TextBoxPPLZPostfach = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBoxVerweisKostentraeger = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxArbeitsgebiet = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxAnsprechpartner = New System.Windows.Forms.TextBox()
        Me.TextBoxTelefon = New System.Windows.Forms.TextBox()
        Me.TextBoxOrt = New System.Windows.Forms.TextBox()
        Me.TextBoxPLZOrt = New System.Windows.Forms.TextBox()
        Me.TextBoxStrasse = New System.Windows.Forms.TextBox()
        Me.TextBoxPostfachNr = New System.Windows.Forms.TextBox()
        Me.TextBoxPLZPostfach = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBoxBundesland = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboBoxKVBezirk = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.TextBoxXLEGruppe = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator5 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(983, 54)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(57, 51)
        Me.ToolStripButton1.Text = "Beenden"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 51)
        Me.ToolStripButton2.Text = "Hilfe"
        Me.ToolStripButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.card_chip_gold
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(175, 51)
        Me.ToolStripButton3.Text = "Elektronische Gesundheitskarte"
        Me.ToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(171, 51)
        Me.ToolStripButton4.Text = "In die Datenbank übernehmen"
        Me.ToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'TextBoxIK
        '
        Me.TextBoxIK.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIK.Location = New System.Drawing.Point(180, 31)
        Me.TextBoxIK.Name = "TextBoxIK"
        Me.TextBoxIK.ReadOnly = True
        Me.TextBoxIK.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxIK.TabIndex = 1
        '
        'TextBoxBezeichnung
        '
        Me.TextBoxBezeichnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBezeichnung.Location = New System.Drawing.Point(180, 57)
        Me.TextBoxBezeichnung.Name = "TextBoxBezeichnung"
        Me.TextBoxBezeichnung.ReadOnly = True
        Me.TextBoxBezeichnung.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxBezeichnung.TabIndex = 2
        '
        'TextBoxIKKarte
        '
        Me.TextBoxIKKarte.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxIKKarte.Border.Class = "TextBoxBorder"
        Me.TextBoxIKKarte.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxIKKarte.ButtonCustom.Visible = True
        Me.TextBoxIKKarte.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "LastIKUsed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxIKKarte.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxIKKarte.FocusHighlightEnabled = True
        Me.TextBoxIKKarte.ForeColor = System.Drawing.Color.Black
        Me.TextBoxIKKarte.Location = New System.Drawing.Point(20, 53)
        Me.TextBoxIKKarte.Name = "TextBoxIKKarte"
        Me.TextBoxIKKarte.PreventEnterBeep = True
        Me.TextBoxIKKarte.Size = New System.Drawing.Size(281, 20)
        Me.TextBoxIKKarte.TabIndex = 4
        Me.TextBoxIKKarte.Text = My.MySettings.Default.LastIKUsed
        Me.SuperValidator1.SetValidator1(Me.TextBoxIKKarte, Me.RequiredFieldValidator4)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(479, 69)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(451, 362)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.TextBoxVArbeitsgebiet)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.TextBoxVPLZ)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.TextBoxVOrt)
        Me.TabPage1.Controls.Add(Me.TextBoxVPostfachNr)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.TextBoxVIK)
        Me.TabPage1.Controls.Add(Me.TextBoxVStrasse)
        Me.TabPage1.Controls.Add(Me.TextBoxVBezeichnung)
        Me.TabPage1.Controls.Add(Me.TextBoxVTelefon)
        Me.TabPage1.Controls.Add(Me.TextBoxVFax)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.TextBoxVEmail)
        Me.TabPage1.Controls.Add(Me.TextBoxVAnsprechp)
        Me.TabPage1.Controls.Add(Me.TextBoxVPLZPostfach)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(443, 336)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Datenanahmestelle"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(28, 252)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Arbeitsgebiet"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(28, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Postfachnummer"
        '
        'TextBoxVArbeitsgebiet
        '
        Me.TextBoxVArbeitsgebiet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVArbeitsgebiet.Location = New System.Drawing.Point(182, 250)
        Me.TextBoxVArbeitsgebiet.Name = "TextBoxVArbeitsgebiet"
        Me.TextBoxVArbeitsgebiet.ReadOnly = True
        Me.TextBoxVArbeitsgebiet.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVArbeitsgebiet.TabIndex = 20
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(28, 175)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Ort"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(28, 304)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(27, 13)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Fax"
        '
        'TextBoxVPLZ
        '
        Me.TextBoxVPLZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVPLZ.Location = New System.Drawing.Point(182, 146)
        Me.TextBoxVPLZ.Name = "TextBoxVPLZ"
        Me.TextBoxVPLZ.ReadOnly = True
        Me.TextBoxVPLZ.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVPLZ.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(28, 278)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "EMail"
        '
        'TextBoxVOrt
        '
        Me.TextBoxVOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVOrt.Location = New System.Drawing.Point(182, 172)
        Me.TextBoxVOrt.Name = "TextBoxVOrt"
        Me.TextBoxVOrt.ReadOnly = True
        Me.TextBoxVOrt.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVOrt.TabIndex = 29
        '
        'TextBoxVPostfachNr
        '
        Me.TextBoxVPostfachNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVPostfachNr.Location = New System.Drawing.Point(182, 94)
        Me.TextBoxVPostfachNr.Name = "TextBoxVPostfachNr"
        Me.TextBoxVPostfachNr.ReadOnly = True
        Me.TextBoxVPostfachNr.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVPostfachNr.TabIndex = 32
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(28, 149)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(55, 13)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "PLZ- Ort"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(28, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Bezeichnung"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(28, 201)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Telefon"
        '
        'TextBoxVIK
        '
        Me.TextBoxVIK.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxVIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVIK.Location = New System.Drawing.Point(182, 16)
        Me.TextBoxVIK.Name = "TextBoxVIK"
        Me.TextBoxVIK.ReadOnly = True
        Me.TextBoxVIK.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVIK.TabIndex = 24
        '
        'TextBoxVStrasse
        '
        Me.TextBoxVStrasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVStrasse.Location = New System.Drawing.Point(182, 120)
        Me.TextBoxVStrasse.Name = "TextBoxVStrasse"
        Me.TextBoxVStrasse.ReadOnly = True
        Me.TextBoxVStrasse.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVStrasse.TabIndex = 31
        '
        'TextBoxVBezeichnung
        '
        Me.TextBoxVBezeichnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVBezeichnung.Location = New System.Drawing.Point(182, 42)
        Me.TextBoxVBezeichnung.Name = "TextBoxVBezeichnung"
        Me.TextBoxVBezeichnung.ReadOnly = True
        Me.TextBoxVBezeichnung.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVBezeichnung.TabIndex = 34
        '
        'TextBoxVTelefon
        '
        Me.TextBoxVTelefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVTelefon.Location = New System.Drawing.Point(182, 198)
        Me.TextBoxVTelefon.Name = "TextBoxVTelefon"
        Me.TextBoxVTelefon.ReadOnly = True
        Me.TextBoxVTelefon.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVTelefon.TabIndex = 28
        '
        'TextBoxVFax
        '
        Me.TextBoxVFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVFax.Location = New System.Drawing.Point(182, 302)
        Me.TextBoxVFax.Name = "TextBoxVFax"
        Me.TextBoxVFax.ReadOnly = True
        Me.TextBoxVFax.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVFax.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(28, 123)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(49, 13)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Strasse"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(28, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "PLZ- Postfach"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(28, 227)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "Ansprechpartner"
        '
        'TextBoxVEmail
        '
        Me.TextBoxVEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVEmail.Location = New System.Drawing.Point(182, 276)
        Me.TextBoxVEmail.Name = "TextBoxVEmail"
        Me.TextBoxVEmail.ReadOnly = True
        Me.TextBoxVEmail.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVEmail.TabIndex = 26
        '
        'TextBoxVAnsprechp
        '
        Me.TextBoxVAnsprechp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVAnsprechp.Location = New System.Drawing.Point(182, 224)
        Me.TextBoxVAnsprechp.Name = "TextBoxVAnsprechp"
        Me.TextBoxVAnsprechp.ReadOnly = True
        Me.TextBoxVAnsprechp.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVAnsprechp.TabIndex = 27
        '
        'TextBoxVPLZPostfach
        '
        Me.TextBoxVPLZPostfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVPLZPostfach.Location = New System.Drawing.Point(182, 68)
        Me.TextBoxVPLZPostfach.Name = "TextBoxVPLZPostfach"
        Me.TextBoxVPLZPostfach.ReadOnly = True
        Me.TextBoxVPLZPostfach.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxVPLZPostfach.TabIndex = 33
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(28, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(148, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Institutskennzeichen (IK)"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.TextBoxPArbeitsgebiet)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.TextBoxPPLZOrt)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.TextBoxPOrt)
        Me.TabPage2.Controls.Add(Me.TextBoxPPostfachnr)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.TextBoxPIK)
        Me.TabPage2.Controls.Add(Me.TextBoxPStrasse)
        Me.TabPage2.Controls.Add(Me.TextBoxPBezeichnung)
        Me.TabPage2.Controls.Add(Me.TextBoxPTelefon)
        Me.TabPage2.Controls.Add(Me.TextBoxPFax)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.TextBoxPMail)
        Me.TabPage2.Controls.Add(Me.TextBoxPAnsprech)
        Me.TabPage2.Controls.Add(Me.TextBoxPPLZPostfach)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(443, 336)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Papierannahmestellen"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(32, 251)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(81, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Arbeitsgebiet"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(32, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 13)
        Me.Label29.TabIndex = 46
        Me.Label29.Text = "Postfachnummer"
        '
        'TextBoxPArbeitsgebiet
        '
        Me.TextBoxPArbeitsgebiet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPArbeitsgebiet.Location = New System.Drawing.Point(186, 249)
        Me.TextBoxPArbeitsgebiet.Name = "TextBoxPArbeitsgebiet"
        Me.TextBoxPArbeitsgebiet.ReadOnly = True
        Me.TextBoxPArbeitsgebiet.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPArbeitsgebiet.TabIndex = 40
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(32, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 13)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "Ort"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(32, 303)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 13)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Fax"
        '
        'TextBoxPPLZOrt
        '
        Me.TextBoxPPLZOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPPLZOrt.Location = New System.Drawing.Point(186, 145)
        Me.TextBoxPPLZOrt.Name = "TextBoxPPLZOrt"
        Me.TextBoxPPLZOrt.ReadOnly = True
        Me.TextBoxPPLZOrt.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPPLZOrt.TabIndex = 54
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(32, 277)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 59
        Me.Label32.Text = "EMail"
        '
        'TextBoxPOrt
        '
        Me.TextBoxPOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPOrt.Location = New System.Drawing.Point(186, 171)
        Me.TextBoxPOrt.Name = "TextBoxPOrt"
        Me.TextBoxPOrt.ReadOnly = True
        Me.TextBoxPOrt.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPOrt.TabIndex = 53
        '
        'TextBoxPPostfachnr
        '
        Me.TextBoxPPostfachnr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPPostfachnr.Location = New System.Drawing.Point(186, 93)
        Me.TextBoxPPostfachnr.Name = "TextBoxPPostfachnr"
        Me.TextBoxPPostfachnr.ReadOnly = True
        Me.TextBoxPPostfachnr.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPPostfachnr.TabIndex = 56
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(32, 148)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 13)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "PLZ- Ort"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(32, 44)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 51
        Me.Label34.Text = "Bezeichnung"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(32, 200)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 41
        Me.Label35.Text = "Telefon"
        '
        'TextBoxPIK
        '
        Me.TextBoxPIK.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPIK.Location = New System.Drawing.Point(186, 15)
        Me.TextBoxPIK.Name = "TextBoxPIK"
        Me.TextBoxPIK.ReadOnly = True
        Me.TextBoxPIK.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPIK.TabIndex = 44
        '
        'TextBoxPStrasse
        '
        Me.TextBoxPStrasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPStrasse.Location = New System.Drawing.Point(186, 119)
        Me.TextBoxPStrasse.Name = "TextBoxPStrasse"
        Me.TextBoxPStrasse.ReadOnly = True
        Me.TextBoxPStrasse.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPStrasse.TabIndex = 55
        '
        'TextBoxPBezeichnung
        '
        Me.TextBoxPBezeichnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPBezeichnung.Location = New System.Drawing.Point(186, 41)
        Me.TextBoxPBezeichnung.Name = "TextBoxPBezeichnung"
        Me.TextBoxPBezeichnung.ReadOnly = True
        Me.TextBoxPBezeichnung.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPBezeichnung.TabIndex = 58
        '
        'TextBoxPTelefon
        '
        Me.TextBoxPTelefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPTelefon.Location = New System.Drawing.Point(186, 197)
        Me.TextBoxPTelefon.Name = "TextBoxPTelefon"
        Me.TextBoxPTelefon.ReadOnly = True
        Me.TextBoxPTelefon.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPTelefon.TabIndex = 52
        '
        'TextBoxPFax
        '
        Me.TextBoxPFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPFax.Location = New System.Drawing.Point(186, 301)
        Me.TextBoxPFax.Name = "TextBoxPFax"
        Me.TextBoxPFax.ReadOnly = True
        Me.TextBoxPFax.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPFax.TabIndex = 47
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(32, 122)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(49, 13)
        Me.Label36.TabIndex = 45
        Me.Label36.Text = "Strasse"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(32, 70)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 13)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "PLZ- Postfach"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(32, 226)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 13)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "Ansprechpartner"
        '
        'TextBoxPMail
        '
        Me.TextBoxPMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPMail.Location = New System.Drawing.Point(186, 275)
        Me.TextBoxPMail.Name = "TextBoxPMail"
        Me.TextBoxPMail.ReadOnly = True
        Me.TextBoxPMail.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPMail.TabIndex = 49
        '
        'TextBoxPAnsprech
        '
        Me.TextBoxPAnsprech.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPAnsprech.Location = New System.Drawing.Point(186, 223)
        Me.TextBoxPAnsprech.Name = "TextBoxPAnsprech"
        Me.TextBoxPAnsprech.ReadOnly = True
        Me.TextBoxPAnsprech.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPAnsprech.TabIndex = 50
        '
        'TextBoxPPLZPostfach
        '
        Me.TextBoxPPLZPostfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPPLZPostfach.Location = New System.Drawing.Point(186, 67)
        Me.TextBoxPPLZPostfach.Name = "TextBoxPPLZPostfach"
        Me.TextBoxPPLZPostfach.ReadOnly = True
        Me.TextBoxPPLZPostfach.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPPLZPostfach.TabIndex = 57
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(32, 18)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(148, 13)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "Institutskennzeichen (IK)"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(351, 301)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 23)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(15, 306)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(158, 13)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "Verknüpft mit Kostenträger"
        '
        'TextBoxVerweisKostentraeger
        '
        Me.TextBoxVerweisKostentraeger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxVerweisKostentraeger.Location = New System.Drawing.Point(180, 303)
        Me.TextBoxVerweisKostentraeger.Name = "TextBoxVerweisKostentraeger"
        Me.TextBoxVerweisKostentraeger.ReadOnly = True
        Me.TextBoxVerweisKostentraeger.Size = New System.Drawing.Size(165, 20)
        Me.TextBoxVerweisKostentraeger.TabIndex = 39
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 268)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Arbeitsgebiet"
        '
        'TextBoxArbeitsgebiet
        '
        Me.TextBoxArbeitsgebiet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxArbeitsgebiet.Location = New System.Drawing.Point(180, 265)
        Me.TextBoxArbeitsgebiet.Name = "TextBoxArbeitsgebiet"
        Me.TextBoxArbeitsgebiet.ReadOnly = True
        Me.TextBoxArbeitsgebiet.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxArbeitsgebiet.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Bezeichnung"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "PLZ- Postfach"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Postfachnummer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Strasse"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "PLZ- Ort"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 190)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Ort"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Telefon"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Ansprechpartner"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Institutskennzeichen (IK)"
        '
        'TextBoxAnsprechpartner
        '
        Me.TextBoxAnsprechpartner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAnsprechpartner.Location = New System.Drawing.Point(180, 239)
        Me.TextBoxAnsprechpartner.Name = "TextBoxAnsprechpartner"
        Me.TextBoxAnsprechpartner.ReadOnly = True
        Me.TextBoxAnsprechpartner.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxAnsprechpartner.TabIndex = 9
        '
        'TextBoxTelefon
        '
        Me.TextBoxTelefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTelefon.Location = New System.Drawing.Point(180, 213)
        Me.TextBoxTelefon.Name = "TextBoxTelefon"
        Me.TextBoxTelefon.ReadOnly = True
        Me.TextBoxTelefon.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxTelefon.TabIndex = 8
        '
        'TextBoxOrt
        '
        Me.TextBoxOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxOrt.Location = New System.Drawing.Point(180, 187)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.ReadOnly = True
        Me.TextBoxOrt.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxOrt.TabIndex = 7
        '
        'TextBoxPLZOrt
        '
        Me.TextBoxPLZOrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPLZOrt.Location = New System.Drawing.Point(180, 161)
        Me.TextBoxPLZOrt.Name = "TextBoxPLZOrt"
        Me.TextBoxPLZOrt.ReadOnly = True
        Me.TextBoxPLZOrt.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPLZOrt.TabIndex = 6
        '
        'TextBoxStrasse
        '
        Me.TextBoxStrasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStrasse.Location = New System.Drawing.Point(180, 135)
        Me.TextBoxStrasse.Name = "TextBoxStrasse"
        Me.TextBoxStrasse.ReadOnly = True
        Me.TextBoxStrasse.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxStrasse.TabIndex = 5
        '
        'TextBoxPostfachNr
        '
        Me.TextBoxPostfachNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPostfachNr.Location = New System.Drawing.Point(180, 109)
        Me.TextBoxPostfachNr.Name = "TextBoxPostfachNr"
        Me.TextBoxPostfachNr.ReadOnly = True
        Me.TextBoxPostfachNr.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPostfachNr.TabIndex = 4
        '
        'TextBoxPLZPostfach
        '
        Me.TextBoxPLZPostfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPLZPostfach.Location = New System.Drawing.Point(180, 83)
        Me.TextBoxPLZPostfach.Name = "TextBoxPLZPostfach"
        Me.TextBoxPLZPostfach.ReadOnly = True
        Me.TextBoxPLZPostfach.Size = New System.Drawing.Size(221, 20)
        Me.TextBoxPLZPostfach.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 164)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(255, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Suche starten"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "KV-Bezirk"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(17, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(73, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Bundesland"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(17, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(156, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Leistungserbringer Gruppe"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "IK der Versichertenkarte"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxXLEGruppe)
        Me.GroupBox1.Controls.Add(Me.ComboBoxBundesland)
        Me.GroupBox1.Controls.Add(Me.ComboBoxKVBezirk)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBoxIKKarte)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(31, 437)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(899, 212)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kostenträger suchen für"
        '
        'ComboBoxBundesland
        '
        Me.ComboBoxBundesland.DisplayMember = "Text"
        Me.ComboBoxBundesland.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxBundesland.FocusHighlightEnabled = True
        Me.ComboBoxBundesland.FormattingEnabled = True
        Me.ComboBoxBundesland.ItemHeight = 14
        Me.ComboBoxBundesland.Location = New System.Drawing.Point(180, 105)
        Me.ComboBoxBundesland.Name = "ComboBoxBundesland"
        Me.ComboBoxBundesland.Size = New System.Drawing.Size(398, 20)
        Me.ComboBoxBundesland.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxBundesland.TabIndex = 25
        Me.SuperValidator1.SetValidator1(Me.ComboBoxBundesland, Me.RequiredFieldValidator3)
        '
        'ComboBoxKVBezirk
        '
        Me.ComboBoxKVBezirk.DisplayMember = "Text"
        Me.ComboBoxKVBezirk.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxKVBezirk.FocusHighlightEnabled = True
        Me.ComboBoxKVBezirk.FormattingEnabled = True
        Me.ComboBoxKVBezirk.ItemHeight = 14
        Me.ComboBoxKVBezirk.Location = New System.Drawing.Point(180, 79)
        Me.ComboBoxKVBezirk.Name = "ComboBoxKVBezirk"
        Me.ComboBoxKVBezirk.Size = New System.Drawing.Size(398, 20)
        Me.ComboBoxKVBezirk.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxKVBezirk.TabIndex = 23
        Me.SuperValidator1.SetValidator1(Me.ComboBoxKVBezirk, Me.RequiredFieldValidator2)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.TextBoxPostfachNr)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.TextBoxBezeichnung)
        Me.GroupBox3.Controls.Add(Me.TextBoxVerweisKostentraeger)
        Me.GroupBox3.Controls.Add(Me.TextBoxIK)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.TextBoxPLZPostfach)
        Me.GroupBox3.Controls.Add(Me.TextBoxArbeitsgebiet)
        Me.GroupBox3.Controls.Add(Me.TextBoxStrasse)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TextBoxPLZOrt)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.TextBoxOrt)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBoxTelefon)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBoxAnsprechpartner)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(31, 63)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(428, 352)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Krankenkasse"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'TextBoxXLEGruppe
        '
        Me.TextBoxXLEGruppe.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXLEGruppe.Border.Class = "TextBoxBorder"
        Me.TextBoxXLEGruppe.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXLEGruppe.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXLEGruppe.FocusHighlightEnabled = True
        Me.TextBoxXLEGruppe.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXLEGruppe.Location = New System.Drawing.Point(179, 134)
        Me.TextBoxXLEGruppe.Name = "TextBoxXLEGruppe"
        Me.TextBoxXLEGruppe.PreventEnterBeep = True
        Me.TextBoxXLEGruppe.Size = New System.Drawing.Size(96, 20)
        Me.TextBoxXLEGruppe.TabIndex = 26
        Me.SuperValidator1.SetValidator1(Me.TextBoxXLEGruppe, Me.RequiredFieldValidator5)
        '
        'RequiredFieldValidator5
        '
        Me.RequiredFieldValidator5.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator5.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(983, 661)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMain"
        Me.Text = "Kostenträgerdatei Visualisieren"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxIK As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIKKarte As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxAnsprechpartner As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTelefon As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOrt As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPLZOrt As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStrasse As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPostfachNr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPLZPostfach As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxVIK As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVFax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVEmail As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVAnsprechp As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVTelefon As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVOrt As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVPLZ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVStrasse As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVPostfachNr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVPLZPostfach As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVBezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBoxArbeitsgebiet As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVArbeitsgebiet As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxBundesland As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxKVBezirk As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextBoxVerweisKostentraeger As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPArbeitsgebiet As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPPLZOrt As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPOrt As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPPostfachnr As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPIK As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPStrasse As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPBezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPTelefon As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPFax As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPMail As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPAnsprech As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPPLZPostfach As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents TextBoxXLEGruppe As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RequiredFieldValidator5 As DevComponents.DotNetBar.Validator.RequiredFieldValidator

End Class
