Partial Class FormHMVBarverkauf
    Inherits DevComponents.DotNetBar.Office2007Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GruppentherapieLabel As System.Windows.Forms.Label
        Dim BehandlungsbeginLabel As System.Windows.Forms.Label
        Dim AuserhalbRegelfallLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHMVBarverkauf))
        Dim BorderColor1 As DevComponents.DotNetBar.SuperGrid.Style.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonErster = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonVorheriger = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBoxCount = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabelGesamt = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNaechster = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonLetzter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonNeueVerordnung1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSpeichern1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBearbeiten1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBearbeitenAbbrechen1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonLoeschen1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBedrucken = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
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
        Me.GridColumn29 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn30 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn31 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn32 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperGridControlTermine = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.IDX = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Termin = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Mittarbeiter = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn33 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Zuzahlung = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Button = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.wahrgenommen = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBoxXIKLeistungserbringer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxBVG = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.CheckBoxUnfall = New System.Windows.Forms.CheckBox()
        Me.TextBoxHeilmittelPos1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxZuzahlgVerwaltung = New DevComponents.Editors.DoubleInput()
        Me.CheckBoxGebPflichtig = New System.Windows.Forms.CheckBox()
        Me.TextBoxXFaktorWegegeld = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxGebFrei = New System.Windows.Forms.CheckBox()
        Me.TextBoxFaktorH2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxFaktorH1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxZuzahlHausbesuch2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxXWegegeld = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxHeilmittelPos2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxGesZuzahlg = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBoxZuzahlHausbesuch = New DevComponents.Editors.DoubleInput()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupPanelVerordnung = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxBehandlungsbegin = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBoxFahrtkostenMenge = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBoxFahrtkostenSchluessel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxEntfernung = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CheckBoxArztbericht = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CheckBoxHausbesuch = New System.Windows.Forms.CheckBox()
        Me.ComboBoxErstFolgeVerordnung = New System.Windows.Forms.ComboBox()
        Me.CheckBoxGruppentherapie = New System.Windows.Forms.CheckBox()
        Me.ArztberichtLabel = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBoxAusserhalbRegelfall = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBoxXBelegnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxZuzahlg2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxXfaktorHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungsnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxZuzahlg1 = New DevComponents.Editors.DoubleInput()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBoxHeilmittelPos3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBoxXHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBoxXFaktorHausbesuch1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXKm = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxHeilmittelAnzahlWoche2 = New System.Windows.Forms.TextBox()
        Me.TextBoxXHausbesuch1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxHeilmittelAnzahlWoche1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxExEigentuemer = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New Minezo.DataSet1()
        Me.PictureBoxBarCode = New System.Windows.Forms.PictureBox()
        Me.CheckBoxselbstzahler = New System.Windows.Forms.CheckBox()
        Me.CheckBoxabgerechnet = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFreigeben = New System.Windows.Forms.CheckBox()
        Me.LabelVerordnungNr = New System.Windows.Forms.Label()
        Me.ButtonArztberichtAnlegen = New DevComponents.DotNetBar.ButtonX()
        Me.LabelArztbericht = New System.Windows.Forms.Label()
        Me.TextBoxArztbericht = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupPanelHeilmittel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxEPreis1 = New DevComponents.Editors.DoubleInput()
        Me.PictureBoxHMDelete5 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHMDelete4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHMDelete3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHMDelete2 = New System.Windows.Forms.PictureBox()
        Me.TextBoxGPreisVerwaltung = New DevComponents.Editors.DoubleInput()
        Me.TextBoxEPreisVerwaltung = New DevComponents.Editors.DoubleInput()
        Me.TextBoxMengeVerwaltung = New System.Windows.Forms.TextBox()
        Me.TextBoxBeschrVerwaltung = New System.Windows.Forms.TextBox()
        Me.TextBoxLeistungVerwaltung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBoxGPreisHausbesuch2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxEPreisHausbesuch2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxMengeHausbesuch2 = New System.Windows.Forms.TextBox()
        Me.TextBoxBeschrHausbesuch2 = New System.Windows.Forms.TextBox()
        Me.TextBoxLeistungHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxGPreisHausbesuch = New DevComponents.Editors.DoubleInput()
        Me.TextBoxEPreisHausbesuch = New DevComponents.Editors.DoubleInput()
        Me.TextBoxMengeHausbesuch = New System.Windows.Forms.TextBox()
        Me.TextBoxBeschrHausbesuch = New System.Windows.Forms.TextBox()
        Me.TextBoxLeistungHausbesuch = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBoxGPreis2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxEPreis2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxGPreis1 = New DevComponents.Editors.DoubleInput()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBoxLeistung2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxLeistung1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxHeilmittelBeschreibung2 = New System.Windows.Forms.TextBox()
        Me.TextBoxHeilmittelMenge2 = New System.Windows.Forms.TextBox()
        Me.TextBoxHeilmittelBeschreibung1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxHeilmittelMenge1 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextBoxXGesBrutto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBoxPatientArzt = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxExVergSatz = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VerguetungssaetzeFuerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MinezoDataSet = New Minezo.MinezoDataSet()
        Me.TextBoxRezeptDatum = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.TextBoxPatientVorname = New System.Windows.Forms.TextBox()
        Me.TextBox_Kasse = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_GebDatum = New System.Windows.Forms.TextBox()
        Me.TextBoxXPatientName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuperValidatorCheckPatient = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator5 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidatorCheckArzt = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidatorCheckHMMenge1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator7 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter3 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorCheckHMMenge2 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator21 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter4 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorSave = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator16 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator14 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator15 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter5 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator10 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator11 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator12 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator13 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator20 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator18 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidatorCheckMengeHausbesuch = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator9 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter6 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorVerwAufwand = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator22 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter7 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorCheckMengeHausbesuch2 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator8 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter8 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.TextbstTableAdapter1 = New TX_Text_Control_Words_Express.DataSet1TableAdapters.textbstTableAdapter()
        Me.BenutzerTableAdapter = New Minezo.DataSet1TableAdapters.BenutzerTableAdapter()
        Me.Verguetungssaetze_FuerTableAdapter = New Minezo.MinezoDataSetTableAdapters.Verguetungssaetze_FuerTableAdapter()
        Me.GridColumn34 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn35 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn36 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        GruppentherapieLabel = New System.Windows.Forms.Label()
        BehandlungsbeginLabel = New System.Windows.Forms.Label()
        AuserhalbRegelfallLabel = New System.Windows.Forms.Label()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TextBoxZuzahlgVerwaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanelVerordnung.SuspendLayout()
        CType(Me.TextBoxBehandlungsbegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBarCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanelHeilmittel.SuspendLayout()
        CType(Me.TextBoxEPreis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreisVerwaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreisVerwaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreisHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreisHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreisHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreisHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreis1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPatientArzt.SuspendLayout()
        CType(Me.VerguetungssaetzeFuerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinezoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxRezeptDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GruppentherapieLabel
        '
        GruppentherapieLabel.AutoSize = True
        GruppentherapieLabel.ForeColor = System.Drawing.Color.Red
        GruppentherapieLabel.Location = New System.Drawing.Point(12, 67)
        GruppentherapieLabel.Name = "GruppentherapieLabel"
        GruppentherapieLabel.Size = New System.Drawing.Size(89, 13)
        GruppentherapieLabel.TabIndex = 48
        GruppentherapieLabel.Text = "Gruppentherapie:"
        '
        'BehandlungsbeginLabel
        '
        BehandlungsbeginLabel.AutoSize = True
        BehandlungsbeginLabel.ForeColor = System.Drawing.Color.Red
        BehandlungsbeginLabel.Location = New System.Drawing.Point(175, 22)
        BehandlungsbeginLabel.Name = "BehandlungsbeginLabel"
        BehandlungsbeginLabel.Size = New System.Drawing.Size(95, 13)
        BehandlungsbeginLabel.TabIndex = 47
        BehandlungsbeginLabel.Text = "Behandlungsbegin"
        '
        'AuserhalbRegelfallLabel
        '
        AuserhalbRegelfallLabel.AutoSize = True
        AuserhalbRegelfallLabel.ForeColor = System.Drawing.Color.Red
        AuserhalbRegelfallLabel.Location = New System.Drawing.Point(12, 87)
        AuserhalbRegelfallLabel.Name = "AuserhalbRegelfallLabel"
        AuserhalbRegelfallLabel.Size = New System.Drawing.Size(100, 13)
        AuserhalbRegelfallLabel.TabIndex = 46
        AuserhalbRegelfallLabel.Text = "auserhalb Regelfall:"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.ToolStrip1)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel2.BackColor = System.Drawing.Color.Bisque
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.SuperGridControlTermine)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label58)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ComboBoxExEigentuemer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.PictureBoxBarCode)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.CheckBoxselbstzahler)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.CheckBoxabgerechnet)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.CheckBoxFreigeben)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LabelVerordnungNr)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ButtonArztberichtAnlegen)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LabelArztbericht)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxArztbericht)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label31)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupPanelHeilmittel)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label42)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXGesBrutto)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupBoxPatientArzt)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label36)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1747, 749)
        Me.CollapsibleSplitContainer1.SplitterDistance = 122
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonErster, Me.ToolStripButtonVorheriger, Me.ToolStripSeparator2, Me.ToolStripTextBoxCount, Me.ToolStripLabelGesamt, Me.ToolStripSeparator3, Me.ToolStripButtonNaechster, Me.ToolStripButtonLetzter, Me.ToolStripSeparator1, Me.ToolStripButtonNeueVerordnung1, Me.ToolStripButtonSpeichern1, Me.ToolStripButtonBearbeiten1, Me.ToolStripButtonBearbeitenAbbrechen1, Me.ToolStripButtonLoeschen1, Me.ToolStripButtonBedrucken, Me.ToolStripButtonReload})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1747, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonErster
        '
        Me.ToolStripButtonErster.Image = My.Resources.Resources.beginning1
        Me.ToolStripButtonErster.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonErster.Name = "ToolStripButtonErster"
        Me.ToolStripButtonErster.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripButtonErster.Text = "Erster"
        '
        'ToolStripButtonVorheriger
        '
        Me.ToolStripButtonVorheriger.Image = My.Resources.Resources.controls1
        Me.ToolStripButtonVorheriger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonVorheriger.Name = "ToolStripButtonVorheriger"
        Me.ToolStripButtonVorheriger.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripButtonVorheriger.Text = "vorheriger"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBoxCount
        '
        Me.ToolStripTextBoxCount.Enabled = False
        Me.ToolStripTextBoxCount.Name = "ToolStripTextBoxCount"
        Me.ToolStripTextBoxCount.Size = New System.Drawing.Size(50, 25)
        '
        'ToolStripLabelGesamt
        '
        Me.ToolStripLabelGesamt.Name = "ToolStripLabelGesamt"
        Me.ToolStripLabelGesamt.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripLabelGesamt.Text = "von {0}"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonNaechster
        '
        Me.ToolStripButtonNaechster.Image = My.Resources.Resources.controls2
        Me.ToolStripButtonNaechster.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNaechster.Name = "ToolStripButtonNaechster"
        Me.ToolStripButtonNaechster.Size = New System.Drawing.Size(72, 22)
        Me.ToolStripButtonNaechster.Text = "nächster"
        '
        'ToolStripButtonLetzter
        '
        Me.ToolStripButtonLetzter.Image = My.Resources.Resources.beginning2
        Me.ToolStripButtonLetzter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLetzter.Name = "ToolStripButtonLetzter"
        Me.ToolStripButtonLetzter.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripButtonLetzter.Text = "Letzter"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonNeueVerordnung1
        '
        Me.ToolStripButtonNeueVerordnung1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripButtonNeueVerordnung1.Image = My.Resources.Resources.addition2
        Me.ToolStripButtonNeueVerordnung1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNeueVerordnung1.Name = "ToolStripButtonNeueVerordnung1"
        Me.ToolStripButtonNeueVerordnung1.Size = New System.Drawing.Size(120, 22)
        Me.ToolStripButtonNeueVerordnung1.Text = "Neue Verordnung"
        '
        'ToolStripButtonSpeichern1
        '
        Me.ToolStripButtonSpeichern1.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripButtonSpeichern1.Image = My.Resources.Resources.done
        Me.ToolStripButtonSpeichern1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSpeichern1.Name = "ToolStripButtonSpeichern1"
        Me.ToolStripButtonSpeichern1.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripButtonSpeichern1.Text = "speichern"
        '
        'ToolStripButtonBearbeiten1
        '
        Me.ToolStripButtonBearbeiten1.Image = My.Resources.Resources.edit26
        Me.ToolStripButtonBearbeiten1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBearbeiten1.Name = "ToolStripButtonBearbeiten1"
        Me.ToolStripButtonBearbeiten1.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripButtonBearbeiten1.Text = "Verordnung bearbeiten"
        '
        'ToolStripButtonBearbeitenAbbrechen1
        '
        Me.ToolStripButtonBearbeitenAbbrechen1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonBearbeitenAbbrechen1.Image = CType(resources.GetObject("ToolStripButtonBearbeitenAbbrechen1.Image"), System.Drawing.Image)
        Me.ToolStripButtonBearbeitenAbbrechen1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBearbeitenAbbrechen1.Name = "ToolStripButtonBearbeitenAbbrechen1"
        Me.ToolStripButtonBearbeitenAbbrechen1.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripButtonBearbeitenAbbrechen1.Text = "Bearbeiten abbrechen"
        '
        'ToolStripButtonLoeschen1
        '
        Me.ToolStripButtonLoeschen1.Enabled = False
        Me.ToolStripButtonLoeschen1.ForeColor = System.Drawing.Color.Crimson
        Me.ToolStripButtonLoeschen1.Image = My.Resources.Resources.close47
        Me.ToolStripButtonLoeschen1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLoeschen1.Name = "ToolStripButtonLoeschen1"
        Me.ToolStripButtonLoeschen1.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripButtonLoeschen1.Text = "Verordnung löschen"
        '
        'ToolStripButtonBedrucken
        '
        Me.ToolStripButtonBedrucken.Image = My.Resources.Resources.printer70
        Me.ToolStripButtonBedrucken.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBedrucken.Name = "ToolStripButtonBedrucken"
        Me.ToolStripButtonBedrucken.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripButtonBedrucken.Text = "Rezept bedrucken"
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripButtonReload.Text = "Neu laden"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.FilterUseExtendedCustomDialog = True
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 28)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn29)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn30)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn31)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn32)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn34)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn35)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn36)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.CaptionStyles.Default.RowHeaderStyle.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.RowHeaderStyle.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.RowHeaderStyle.TextAlignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.EnableColumnFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableRowFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.Size = New System.Drawing.Size(1747, 94)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.HeaderText = "Nr."
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Patient"
        Me.GridColumn2.HeaderText = "Patient"
        Me.GridColumn2.Name = "Patient"
        Me.GridColumn2.Visible = False
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Arzt"
        Me.GridColumn3.HeaderText = "Arzt"
        Me.GridColumn3.Name = "Arzt"
        Me.GridColumn3.Visible = False
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "Rezept_Datum"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn4.HeaderText = "Datum"
        Me.GridColumn4.Name = "Rezept_Datum"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "Rezept_Link"
        Me.GridColumn5.HeaderText = "Rezept"
        Me.GridColumn5.Name = "Rezept_Link"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Soziale_Einrichtung"
        Me.GridColumn6.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn6.HeaderText = "Soziale_Einrichtung"
        Me.GridColumn6.Name = "Soziale_Einrichtung"
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Arztbericht"
        Me.GridColumn7.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn7.HeaderText = "Arztbericht"
        Me.GridColumn7.Name = "Arztbericht"
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Arztbericht_Link"
        Me.GridColumn8.HeaderText = "Arztbericht"
        Me.GridColumn8.Name = "Arztbericht_Link"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Indikationsschluessel"
        Me.GridColumn9.HeaderText = "Indikationsschluessel"
        Me.GridColumn9.Name = "Indikationsschluessel"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "ICD"
        Me.GridColumn10.HeaderText = "ICD10"
        Me.GridColumn10.Name = "ICD"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Diagnose"
        Me.GridColumn11.HeaderText = "Diagnose"
        Me.GridColumn11.Name = "Diagnose"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Anzahl"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn12.HeaderText = "Anzahl"
        Me.GridColumn12.Name = "Anzahl"
        Me.GridColumn12.Visible = False
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Hausbesuch"
        Me.GridColumn13.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn13.HeaderText = "Hausbesuch"
        Me.GridColumn13.Name = "Hausbesuch"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Entfernung"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn14.HeaderText = "Entfernung"
        Me.GridColumn14.Name = "Entfernung"
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Erstverordnung"
        Me.GridColumn15.HeaderText = "Erstverordnung"
        Me.GridColumn15.Name = "Erstverordnung"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Befund"
        Me.GridColumn16.HeaderText = "Befund"
        Me.GridColumn16.Name = "Befund"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Behandl_1_Schl"
        Me.GridColumn17.HeaderText = "Behandl_1_Schl"
        Me.GridColumn17.Name = "Behandl_1_Schl"
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Behandl_2_Schl"
        Me.GridColumn18.HeaderText = "Behandl_2_Schl"
        Me.GridColumn18.Name = "Behandl_2_Schl"
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Hausbesuch_Schl"
        Me.GridColumn19.HeaderText = "Hausbesuch_Schl"
        Me.GridColumn19.Name = "Hausbesuch_Schl"
        Me.GridColumn19.Visible = False
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "freigegeben"
        Me.GridColumn20.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn20.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn20.HeaderText = "freigegeben"
        Me.GridColumn20.Name = "freigegeben"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "abgerechnet"
        Me.GridColumn21.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn21.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn21.HeaderText = "abgerechnet"
        Me.GridColumn21.Name = "abgerechnet"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "selbstzahler"
        Me.GridColumn22.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn22.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn22.HeaderText = "selbstzahler"
        Me.GridColumn22.Name = "selbstzahler"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "auserhalbRegelfall"
        Me.GridColumn23.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn23.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn23.HeaderText = "auserhalb Regelfall"
        Me.GridColumn23.Name = "auserhalbRegelfall"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Gruppentherapie"
        Me.GridColumn24.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn24.HeaderText = "Gruppentherapie"
        Me.GridColumn24.Name = "Gruppentherapie"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Unfall"
        Me.GridColumn25.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn25.HeaderText = "Unfall"
        Me.GridColumn25.Name = "Unfall"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "BVG"
        Me.GridColumn26.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn26.HeaderText = "BVG"
        Me.GridColumn26.Name = "BVG"
        Me.GridColumn26.Visible = False
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "Behandlungsbegin"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn27.HeaderText = "Behandlungsbegin"
        Me.GridColumn27.Name = "Behandlungsbegin"
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "HMVTyp"
        Me.GridColumn28.DefaultNewRowCellValue = CType(18, Object)
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn28.HeaderText = "HMVTyp"
        Me.GridColumn28.Name = "HMVTyp"
        Me.GridColumn28.Visible = False
        '
        'GridColumn29
        '
        Me.GridColumn29.DisplayIndex = 2
        Me.GridColumn29.HeaderText = "Vorname"
        Me.GridColumn29.Name = "Patient_Vorname"
        '
        'GridColumn30
        '
        Me.GridColumn30.DisplayIndex = 3
        Me.GridColumn30.HeaderText = "Name"
        Me.GridColumn30.Name = "Patient_Nachname"
        '
        'GridColumn31
        '
        Me.GridColumn31.DisplayIndex = 4
        Me.GridColumn31.HeaderText = "Mittarbeiter"
        Me.GridColumn31.Name = "Therapeut"
        '
        'GridColumn32
        '
        Me.GridColumn32.HeaderText = "Eigentuemer"
        Me.GridColumn32.Name = "Eigentuemer"
        Me.GridColumn32.Visible = False
        '
        'SuperGridControlTermine
        '
        Me.SuperGridControlTermine.BackColor = System.Drawing.Color.White
        Me.SuperGridControlTermine.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        BorderColor1.Bottom = System.Drawing.Color.DarkGoldenrod
        BorderColor1.Left = System.Drawing.Color.DarkGoldenrod
        BorderColor1.Right = System.Drawing.Color.DarkGoldenrod
        BorderColor1.Top = System.Drawing.Color.DarkGoldenrod
        Me.SuperGridControlTermine.DefaultVisualStyles.GridPanelStyle.BorderColor = BorderColor1
        '
        '
        '
        Me.SuperGridControlTermine.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlTermine.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlTermine.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlTermine.Location = New System.Drawing.Point(827, 262)
        Me.SuperGridControlTermine.Name = "SuperGridControlTermine"
        '
        '
        '
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.IDX)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Termin)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Mittarbeiter)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.GridColumn33)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Zuzahlung)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Button)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.wahrgenommen)
        Me.SuperGridControlTermine.PrimaryGrid.GridLines = DevComponents.DotNetBar.SuperGrid.GridLines.None
        Me.SuperGridControlTermine.PrimaryGrid.RowHeaderIndexOffset = 1
        Me.SuperGridControlTermine.PrimaryGrid.ShowRowDirtyMarker = False
        Me.SuperGridControlTermine.Size = New System.Drawing.Size(532, 321)
        Me.SuperGridControlTermine.TabIndex = 147
        Me.SuperGridControlTermine.Text = "SuperGridControl2"
        '
        'IDX
        '
        Me.IDX.AllowEdit = False
        Me.IDX.HeaderText = "IDX"
        Me.IDX.Name = "IDX"
        Me.IDX.Visible = False
        '
        'Termin
        '
        Me.Termin.AllowEdit = False
        Me.Termin.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.Termin.Name = "Termin"
        '
        'Mittarbeiter
        '
        Me.Mittarbeiter.AllowEdit = False
        Me.Mittarbeiter.HeaderText = "Mittarbeiter"
        Me.Mittarbeiter.Name = "Mittarbeiter"
        '
        'GridColumn33
        '
        Me.GridColumn33.AllowEdit = False
        Me.GridColumn33.HeaderText = "Status"
        Me.GridColumn33.Name = "Status"
        '
        'Zuzahlung
        '
        Me.Zuzahlung.HeaderText = "Zuzahlung"
        Me.Zuzahlung.Name = "Zuzahlung"
        Me.Zuzahlung.Visible = False
        '
        'Button
        '
        Me.Button.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.Button.HeaderText = "festlegen"
        Me.Button.Name = "Button"
        '
        'wahrgenommen
        '
        Me.wahrgenommen.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.wahrgenommen.HeaderText = "W"
        Me.wahrgenommen.Name = "wahrgenommen"
        Me.wahrgenommen.Width = 40
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label58.Location = New System.Drawing.Point(445, 139)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(260, 13)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "Eigentümer (Abrechnender Mandant ) der Verordnung"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxXIKLeistungserbringer)
        Me.GroupBox1.Controls.Add(Me.CheckBoxBVG)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.CheckBoxUnfall)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelPos1)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlgVerwaltung)
        Me.GroupBox1.Controls.Add(Me.CheckBoxGebPflichtig)
        Me.GroupBox1.Controls.Add(Me.TextBoxXFaktorWegegeld)
        Me.GroupBox1.Controls.Add(Me.CheckBoxGebFrei)
        Me.GroupBox1.Controls.Add(Me.TextBoxFaktorH2)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.TextBoxFaktorH1)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.TextBoxXWegegeld)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelPos2)
        Me.GroupBox1.Controls.Add(Me.TextBoxGesZuzahlg)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlHausbesuch)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label46)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label47)
        Me.GroupBox1.Controls.Add(Me.GroupPanelVerordnung)
        Me.GroupBox1.Controls.Add(Me.Label56)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label48)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.TextBoxXBelegnummer)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlg2)
        Me.GroupBox1.Controls.Add(Me.TextBoxXfaktorHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.TextBoxXRechnungsnummer)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlg1)
        Me.GroupBox1.Controls.Add(Me.Label49)
        Me.GroupBox1.Controls.Add(Me.Label55)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelPos3)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.Label51)
        Me.GroupBox1.Controls.Add(Me.Label53)
        Me.GroupBox1.Controls.Add(Me.TextBoxXHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.TextBoxXFaktorHausbesuch1)
        Me.GroupBox1.Controls.Add(Me.TextBoxXKm)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelAnzahlWoche2)
        Me.GroupBox1.Controls.Add(Me.TextBoxXHausbesuch1)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelAnzahlWoche1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.GroupBox1.Location = New System.Drawing.Point(1313, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(475, 748)
        Me.GroupBox1.TabIndex = 143
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'TextBoxXIKLeistungserbringer
        '
        Me.TextBoxXIKLeistungserbringer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIKLeistungserbringer.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKLeistungserbringer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIKLeistungserbringer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIKLeistungserbringer.Enabled = False
        Me.TextBoxXIKLeistungserbringer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIKLeistungserbringer.Location = New System.Drawing.Point(6, 31)
        Me.TextBoxXIKLeistungserbringer.Name = "TextBoxXIKLeistungserbringer"
        Me.TextBoxXIKLeistungserbringer.PreventEnterBeep = True
        Me.TextBoxXIKLeistungserbringer.Size = New System.Drawing.Size(128, 20)
        Me.TextBoxXIKLeistungserbringer.TabIndex = 93
        '
        'CheckBoxBVG
        '
        Me.CheckBoxBVG.AutoSize = True
        Me.CheckBoxBVG.Location = New System.Drawing.Point(416, 163)
        Me.CheckBoxBVG.Name = "CheckBoxBVG"
        Me.CheckBoxBVG.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxBVG.TabIndex = 54
        Me.CheckBoxBVG.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(3, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(131, 13)
        Me.Label40.TabIndex = 109
        Me.Label40.Text = "IK des Leistungserbringers"
        '
        'CheckBoxUnfall
        '
        Me.CheckBoxUnfall.AutoSize = True
        Me.CheckBoxUnfall.Location = New System.Drawing.Point(416, 118)
        Me.CheckBoxUnfall.Name = "CheckBoxUnfall"
        Me.CheckBoxUnfall.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxUnfall.TabIndex = 53
        Me.CheckBoxUnfall.UseVisualStyleBackColor = True
        '
        'TextBoxHeilmittelPos1
        '
        Me.TextBoxHeilmittelPos1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxHeilmittelPos1.Border.Class = "TextBoxBorder"
        Me.TextBoxHeilmittelPos1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxHeilmittelPos1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxHeilmittelPos1.Enabled = False
        Me.TextBoxHeilmittelPos1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxHeilmittelPos1.Location = New System.Drawing.Point(6, 116)
        Me.TextBoxHeilmittelPos1.Name = "TextBoxHeilmittelPos1"
        Me.TextBoxHeilmittelPos1.PreventEnterBeep = True
        Me.TextBoxHeilmittelPos1.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxHeilmittelPos1.TabIndex = 103
        '
        'TextBoxZuzahlgVerwaltung
        '
        '
        '
        '
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlgVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlgVerwaltung.Increment = 1.0R
        Me.TextBoxZuzahlgVerwaltung.Location = New System.Drawing.Point(373, 602)
        Me.TextBoxZuzahlgVerwaltung.Name = "TextBoxZuzahlgVerwaltung"
        Me.TextBoxZuzahlgVerwaltung.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlgVerwaltung.TabIndex = 85
        '
        'CheckBoxGebPflichtig
        '
        Me.CheckBoxGebPflichtig.AutoSize = True
        Me.CheckBoxGebPflichtig.Enabled = False
        Me.CheckBoxGebPflichtig.Location = New System.Drawing.Point(416, 72)
        Me.CheckBoxGebPflichtig.Name = "CheckBoxGebPflichtig"
        Me.CheckBoxGebPflichtig.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGebPflichtig.TabIndex = 52
        Me.CheckBoxGebPflichtig.UseVisualStyleBackColor = True
        '
        'TextBoxXFaktorWegegeld
        '
        Me.TextBoxXFaktorWegegeld.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFaktorWegegeld.Border.Class = "TextBoxBorder"
        Me.TextBoxXFaktorWegegeld.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFaktorWegegeld.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFaktorWegegeld.Enabled = False
        Me.TextBoxXFaktorWegegeld.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFaktorWegegeld.Location = New System.Drawing.Point(128, 194)
        Me.TextBoxXFaktorWegegeld.Name = "TextBoxXFaktorWegegeld"
        Me.TextBoxXFaktorWegegeld.PreventEnterBeep = True
        Me.TextBoxXFaktorWegegeld.Size = New System.Drawing.Size(34, 20)
        Me.TextBoxXFaktorWegegeld.TabIndex = 98
        '
        'CheckBoxGebFrei
        '
        Me.CheckBoxGebFrei.AutoSize = True
        Me.CheckBoxGebFrei.Enabled = False
        Me.CheckBoxGebFrei.Location = New System.Drawing.Point(416, 31)
        Me.CheckBoxGebFrei.Name = "CheckBoxGebFrei"
        Me.CheckBoxGebFrei.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGebFrei.TabIndex = 51
        Me.CheckBoxGebFrei.UseVisualStyleBackColor = True
        '
        'TextBoxFaktorH2
        '
        Me.TextBoxFaktorH2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFaktorH2.Border.Class = "TextBoxBorder"
        Me.TextBoxFaktorH2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFaktorH2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFaktorH2.Enabled = False
        Me.TextBoxFaktorH2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFaktorH2.Location = New System.Drawing.Point(127, 155)
        Me.TextBoxFaktorH2.Name = "TextBoxFaktorH2"
        Me.TextBoxFaktorH2.PreventEnterBeep = True
        Me.TextBoxFaktorH2.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxFaktorH2.TabIndex = 99
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(402, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 13)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "BVG"
        '
        'TextBoxFaktorH1
        '
        Me.TextBoxFaktorH1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFaktorH1.Border.Class = "TextBoxBorder"
        Me.TextBoxFaktorH1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFaktorH1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFaktorH1.Enabled = False
        Me.TextBoxFaktorH1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFaktorH1.Location = New System.Drawing.Point(127, 116)
        Me.TextBoxFaktorH1.Name = "TextBoxFaktorH1"
        Me.TextBoxFaktorH1.PreventEnterBeep = True
        Me.TextBoxFaktorH1.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxFaktorH1.TabIndex = 100
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(402, 95)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 13)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Unfall"
        '
        'TextBoxZuzahlHausbesuch2
        '
        '
        '
        '
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlHausbesuch2.Increment = 1.0R
        Me.TextBoxZuzahlHausbesuch2.Location = New System.Drawing.Point(373, 564)
        Me.TextBoxZuzahlHausbesuch2.Name = "TextBoxZuzahlHausbesuch2"
        Me.TextBoxZuzahlHausbesuch2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlHausbesuch2.TabIndex = 78
        '
        'TextBoxXWegegeld
        '
        Me.TextBoxXWegegeld.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXWegegeld.Border.Class = "TextBoxBorder"
        Me.TextBoxXWegegeld.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXWegegeld.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXWegegeld.Enabled = False
        Me.TextBoxXWegegeld.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXWegegeld.Location = New System.Drawing.Point(6, 194)
        Me.TextBoxXWegegeld.Name = "TextBoxXWegegeld"
        Me.TextBoxXWegegeld.PreventEnterBeep = True
        Me.TextBoxXWegegeld.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxXWegegeld.TabIndex = 101
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(402, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 13)
        Me.Label21.TabIndex = 48
        Me.Label21.Text = "Geb.Pflichtig"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(402, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Geb.Frei"
        '
        'TextBoxHeilmittelPos2
        '
        Me.TextBoxHeilmittelPos2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxHeilmittelPos2.Border.Class = "TextBoxBorder"
        Me.TextBoxHeilmittelPos2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxHeilmittelPos2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxHeilmittelPos2.Enabled = False
        Me.TextBoxHeilmittelPos2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxHeilmittelPos2.Location = New System.Drawing.Point(6, 155)
        Me.TextBoxHeilmittelPos2.Name = "TextBoxHeilmittelPos2"
        Me.TextBoxHeilmittelPos2.PreventEnterBeep = True
        Me.TextBoxHeilmittelPos2.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxHeilmittelPos2.TabIndex = 102
        '
        'TextBoxGesZuzahlg
        '
        Me.TextBoxGesZuzahlg.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxGesZuzahlg.Border.Class = "TextBoxBorder"
        Me.TextBoxGesZuzahlg.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGesZuzahlg.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxGesZuzahlg.Enabled = False
        Me.TextBoxGesZuzahlg.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGesZuzahlg.Location = New System.Drawing.Point(6, 77)
        Me.TextBoxGesZuzahlg.Name = "TextBoxGesZuzahlg"
        Me.TextBoxGesZuzahlg.PreventEnterBeep = True
        Me.TextBoxGesZuzahlg.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxGesZuzahlg.TabIndex = 105
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(3, 61)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 13)
        Me.Label41.TabIndex = 110
        Me.Label41.Text = "Gesamt Zuzahlung"
        '
        'TextBoxZuzahlHausbesuch
        '
        '
        '
        '
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlHausbesuch.Increment = 1.0R
        Me.TextBoxZuzahlHausbesuch.Location = New System.Drawing.Point(373, 537)
        Me.TextBoxZuzahlHausbesuch.Name = "TextBoxZuzahlHausbesuch"
        Me.TextBoxZuzahlHausbesuch.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlHausbesuch.TabIndex = 72
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(3, 100)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 13)
        Me.Label43.TabIndex = 112
        Me.Label43.Text = "Heilmittel Pos.Nr"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(3, 139)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(84, 13)
        Me.Label45.TabIndex = 113
        Me.Label45.Text = "Heilmittel Pos.Nr"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(3, 178)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(109, 13)
        Me.Label46.TabIndex = 114
        Me.Label46.Text = "Wegegeld Pauschale"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(5, 305)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 13)
        Me.Label39.TabIndex = 126
        Me.Label39.Text = "Belegnummer"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(125, 103)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 13)
        Me.Label47.TabIndex = 115
        Me.Label47.Text = "Faktor"
        '
        'GroupPanelVerordnung
        '
        Me.GroupPanelVerordnung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanelVerordnung.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanelVerordnung.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxBehandlungsbegin)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label37)
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxFahrtkostenMenge)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label38)
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxFahrtkostenSchluessel)
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxEntfernung)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label34)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxArztbericht)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label17)
        Me.GroupPanelVerordnung.Controls.Add(GruppentherapieLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxHausbesuch)
        Me.GroupPanelVerordnung.Controls.Add(Me.ComboBoxErstFolgeVerordnung)
        Me.GroupPanelVerordnung.Controls.Add(BehandlungsbeginLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxGruppentherapie)
        Me.GroupPanelVerordnung.Controls.Add(Me.ArztberichtLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label19)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label2)
        Me.GroupPanelVerordnung.Controls.Add(AuserhalbRegelfallLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxAusserhalbRegelfall)
        Me.GroupPanelVerordnung.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanelVerordnung.Location = New System.Drawing.Point(10, 351)
        Me.GroupPanelVerordnung.Name = "GroupPanelVerordnung"
        Me.GroupPanelVerordnung.Size = New System.Drawing.Size(345, 185)
        '
        '
        '
        Me.GroupPanelVerordnung.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelVerordnung.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelVerordnung.Style.BackColorGradientAngle = 90
        Me.GroupPanelVerordnung.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Linear
        Me.GroupPanelVerordnung.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelVerordnung.Style.BorderBottomWidth = 1
        Me.GroupPanelVerordnung.Style.BorderColor = System.Drawing.Color.Red
        Me.GroupPanelVerordnung.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelVerordnung.Style.BorderLeftWidth = 1
        Me.GroupPanelVerordnung.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelVerordnung.Style.BorderRightWidth = 1
        Me.GroupPanelVerordnung.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelVerordnung.Style.BorderTopWidth = 1
        Me.GroupPanelVerordnung.Style.CornerDiameter = 4
        Me.GroupPanelVerordnung.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelVerordnung.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanelVerordnung.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanelVerordnung.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanelVerordnung.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanelVerordnung.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelVerordnung.TabIndex = 92
        '
        'TextBoxBehandlungsbegin
        '
        '
        '
        '
        Me.TextBoxBehandlungsbegin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TextBoxBehandlungsbegin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxBehandlungsbegin.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.TextBoxBehandlungsbegin.ButtonDropDown.Visible = True
        Me.TextBoxBehandlungsbegin.IsPopupCalendarOpen = False
        Me.TextBoxBehandlungsbegin.Location = New System.Drawing.Point(177, 38)
        '
        '
        '
        Me.TextBoxBehandlungsbegin.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.TextBoxBehandlungsbegin.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxBehandlungsbegin.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.TextBoxBehandlungsbegin.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxBehandlungsbegin.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
        Me.TextBoxBehandlungsbegin.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.TextBoxBehandlungsbegin.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.TextBoxBehandlungsbegin.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxBehandlungsbegin.MonthCalendar.TodayButtonVisible = True
        Me.TextBoxBehandlungsbegin.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.TextBoxBehandlungsbegin.Name = "TextBoxBehandlungsbegin"
        Me.TextBoxBehandlungsbegin.Size = New System.Drawing.Size(122, 20)
        Me.TextBoxBehandlungsbegin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TextBoxBehandlungsbegin.TabIndex = 142
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(175, 89)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 74
        Me.Label37.Text = "Menge"
        '
        'TextBoxFahrtkostenMenge
        '
        Me.TextBoxFahrtkostenMenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFahrtkostenMenge.Location = New System.Drawing.Point(178, 105)
        Me.TextBoxFahrtkostenMenge.Name = "TextBoxFahrtkostenMenge"
        Me.TextBoxFahrtkostenMenge.Size = New System.Drawing.Size(50, 20)
        Me.TextBoxFahrtkostenMenge.TabIndex = 73
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(175, 131)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 13)
        Me.Label38.TabIndex = 72
        Me.Label38.Text = "Schlüssel"
        '
        'TextBoxFahrtkostenSchluessel
        '
        Me.TextBoxFahrtkostenSchluessel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFahrtkostenSchluessel.Border.Class = "TextBoxBorder"
        Me.TextBoxFahrtkostenSchluessel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFahrtkostenSchluessel.ButtonCustom.Visible = True
        Me.TextBoxFahrtkostenSchluessel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFahrtkostenSchluessel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFahrtkostenSchluessel.Location = New System.Drawing.Point(178, 147)
        Me.TextBoxFahrtkostenSchluessel.MaxLength = 5
        Me.TextBoxFahrtkostenSchluessel.Name = "TextBoxFahrtkostenSchluessel"
        Me.TextBoxFahrtkostenSchluessel.PreventEnterBeep = True
        Me.TextBoxFahrtkostenSchluessel.Size = New System.Drawing.Size(121, 20)
        Me.TextBoxFahrtkostenSchluessel.TabIndex = 71
        '
        'TextBoxEntfernung
        '
        Me.TextBoxEntfernung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEntfernung.Location = New System.Drawing.Point(234, 106)
        Me.TextBoxEntfernung.Name = "TextBoxEntfernung"
        Me.TextBoxEntfernung.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxEntfernung.TabIndex = 70
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Red
        Me.Label34.Location = New System.Drawing.Point(231, 90)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(59, 13)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "Entfernung"
        '
        'CheckBoxArztbericht
        '
        Me.CheckBoxArztbericht.Location = New System.Drawing.Point(141, 102)
        Me.CheckBoxArztbericht.Name = "CheckBoxArztbericht"
        Me.CheckBoxArztbericht.Size = New System.Drawing.Size(26, 24)
        Me.CheckBoxArztbericht.TabIndex = 50
        Me.CheckBoxArztbericht.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(175, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Hausbesuch"
        '
        'CheckBoxHausbesuch
        '
        Me.CheckBoxHausbesuch.Location = New System.Drawing.Point(274, 64)
        Me.CheckBoxHausbesuch.Name = "CheckBoxHausbesuch"
        Me.CheckBoxHausbesuch.Size = New System.Drawing.Size(25, 24)
        Me.CheckBoxHausbesuch.TabIndex = 21
        Me.CheckBoxHausbesuch.UseVisualStyleBackColor = True
        '
        'ComboBoxErstFolgeVerordnung
        '
        Me.ComboBoxErstFolgeVerordnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxErstFolgeVerordnung.FormattingEnabled = True
        Me.ComboBoxErstFolgeVerordnung.Items.AddRange(New Object() {"Erstverordnung", "Folgeverordnung"})
        Me.ComboBoxErstFolgeVerordnung.Location = New System.Drawing.Point(6, 38)
        Me.ComboBoxErstFolgeVerordnung.Name = "ComboBoxErstFolgeVerordnung"
        Me.ComboBoxErstFolgeVerordnung.Size = New System.Drawing.Size(152, 21)
        Me.ComboBoxErstFolgeVerordnung.TabIndex = 16
        '
        'CheckBoxGruppentherapie
        '
        Me.CheckBoxGruppentherapie.Location = New System.Drawing.Point(141, 62)
        Me.CheckBoxGruppentherapie.Name = "CheckBoxGruppentherapie"
        Me.CheckBoxGruppentherapie.Size = New System.Drawing.Size(17, 24)
        Me.CheckBoxGruppentherapie.TabIndex = 49
        Me.CheckBoxGruppentherapie.UseVisualStyleBackColor = True
        '
        'ArztberichtLabel
        '
        Me.ArztberichtLabel.AutoSize = True
        Me.ArztberichtLabel.ForeColor = System.Drawing.Color.Red
        Me.ArztberichtLabel.Location = New System.Drawing.Point(12, 107)
        Me.ArztberichtLabel.Name = "ArztberichtLabel"
        Me.ArztberichtLabel.Size = New System.Drawing.Size(60, 13)
        Me.ArztberichtLabel.TabIndex = 40
        Me.ArztberichtLabel.Text = "Arztbericht:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(3, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Erst./Folgeverordnung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(290, 32)
        Me.Label2.TabIndex = 45
        Me.Label2.Text = "Verordnung nach Maßgabe des Katalogs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBoxAusserhalbRegelfall
        '
        Me.CheckBoxAusserhalbRegelfall.Location = New System.Drawing.Point(141, 82)
        Me.CheckBoxAusserhalbRegelfall.Name = "CheckBoxAusserhalbRegelfall"
        Me.CheckBoxAusserhalbRegelfall.Size = New System.Drawing.Size(23, 24)
        Me.CheckBoxAusserhalbRegelfall.TabIndex = 47
        Me.CheckBoxAusserhalbRegelfall.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(5, 266)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 13)
        Me.Label56.TabIndex = 125
        Me.Label56.Text = "Rechnungsnummer"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(374, 449)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 63
        Me.Label30.Text = "Zuzahlg."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(124, 139)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(37, 13)
        Me.Label48.TabIndex = 116
        Me.Label48.Text = "Faktor"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(333, 182)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 13)
        Me.Label50.TabIndex = 118
        Me.Label50.Text = "Km"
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
        Me.TextBoxXBelegnummer.Enabled = False
        Me.TextBoxXBelegnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBelegnummer.Location = New System.Drawing.Point(8, 321)
        Me.TextBoxXBelegnummer.Name = "TextBoxXBelegnummer"
        Me.TextBoxXBelegnummer.PreventEnterBeep = True
        Me.TextBoxXBelegnummer.Size = New System.Drawing.Size(387, 20)
        Me.TextBoxXBelegnummer.TabIndex = 108
        Me.TextBoxXBelegnummer.WatermarkText = "Wird erzeugt"
        '
        'TextBoxZuzahlg2
        '
        '
        '
        '
        Me.TextBoxZuzahlg2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlg2.Increment = 1.0R
        Me.TextBoxZuzahlg2.Location = New System.Drawing.Point(373, 498)
        Me.TextBoxZuzahlg2.Name = "TextBoxZuzahlg2"
        Me.TextBoxZuzahlg2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlg2.TabIndex = 60
        '
        'TextBoxXfaktorHausbesuch2
        '
        Me.TextBoxXfaktorHausbesuch2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXfaktorHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxXfaktorHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXfaktorHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXfaktorHausbesuch2.Enabled = False
        Me.TextBoxXfaktorHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXfaktorHausbesuch2.Location = New System.Drawing.Point(352, 243)
        Me.TextBoxXfaktorHausbesuch2.Name = "TextBoxXfaktorHausbesuch2"
        Me.TextBoxXfaktorHausbesuch2.PreventEnterBeep = True
        Me.TextBoxXfaktorHausbesuch2.Size = New System.Drawing.Size(43, 20)
        Me.TextBoxXfaktorHausbesuch2.TabIndex = 124
        '
        'TextBoxXRechnungsnummer
        '
        Me.TextBoxXRechnungsnummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungsnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungsnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungsnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungsnummer.Enabled = False
        Me.TextBoxXRechnungsnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungsnummer.Location = New System.Drawing.Point(8, 282)
        Me.TextBoxXRechnungsnummer.Name = "TextBoxXRechnungsnummer"
        Me.TextBoxXRechnungsnummer.PreventEnterBeep = True
        Me.TextBoxXRechnungsnummer.Size = New System.Drawing.Size(387, 20)
        Me.TextBoxXRechnungsnummer.TabIndex = 107
        Me.TextBoxXRechnungsnummer.WatermarkText = "Wird erzeugt"
        '
        'TextBoxZuzahlg1
        '
        '
        '
        '
        Me.TextBoxZuzahlg1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlg1.Increment = 1.0R
        Me.TextBoxZuzahlg1.Location = New System.Drawing.Point(373, 472)
        Me.TextBoxZuzahlg1.Name = "TextBoxZuzahlg1"
        Me.TextBoxZuzahlg1.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlg1.TabIndex = 57
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.Location = New System.Drawing.Point(125, 178)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 13)
        Me.Label49.TabIndex = 117
        Me.Label49.Text = "Faktor"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(349, 227)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(37, 13)
        Me.Label55.TabIndex = 123
        Me.Label55.Text = "Faktor"
        '
        'TextBoxHeilmittelPos3
        '
        Me.TextBoxHeilmittelPos3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxHeilmittelPos3.Border.Class = "TextBoxBorder"
        Me.TextBoxHeilmittelPos3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxHeilmittelPos3.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxHeilmittelPos3.Enabled = False
        Me.TextBoxHeilmittelPos3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxHeilmittelPos3.Location = New System.Drawing.Point(192, 77)
        Me.TextBoxHeilmittelPos3.Name = "TextBoxHeilmittelPos3"
        Me.TextBoxHeilmittelPos3.PreventEnterBeep = True
        Me.TextBoxHeilmittelPos3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxHeilmittelPos3.TabIndex = 96
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(369, 366)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 13)
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "pro Woche"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(243, 227)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 13)
        Me.Label54.TabIndex = 122
        Me.Label54.Text = "Hausbesuch"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(190, 61)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(84, 13)
        Me.Label51.TabIndex = 119
        Me.Label51.Text = "Heilmittel Pos.Nr"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(111, 227)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 13)
        Me.Label53.TabIndex = 121
        Me.Label53.Text = "Faktor"
        '
        'TextBoxXHausbesuch2
        '
        Me.TextBoxXHausbesuch2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxXHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHausbesuch2.Enabled = False
        Me.TextBoxXHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHausbesuch2.Location = New System.Drawing.Point(246, 243)
        Me.TextBoxXHausbesuch2.Name = "TextBoxXHausbesuch2"
        Me.TextBoxXHausbesuch2.PreventEnterBeep = True
        Me.TextBoxXHausbesuch2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXHausbesuch2.TabIndex = 94
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(5, 227)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 13)
        Me.Label52.TabIndex = 120
        Me.Label52.Text = "Hausbesuch"
        '
        'TextBoxXFaktorHausbesuch1
        '
        Me.TextBoxXFaktorHausbesuch1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFaktorHausbesuch1.Border.Class = "TextBoxBorder"
        Me.TextBoxXFaktorHausbesuch1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFaktorHausbesuch1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFaktorHausbesuch1.Enabled = False
        Me.TextBoxXFaktorHausbesuch1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFaktorHausbesuch1.Location = New System.Drawing.Point(114, 243)
        Me.TextBoxXFaktorHausbesuch1.Name = "TextBoxXFaktorHausbesuch1"
        Me.TextBoxXFaktorHausbesuch1.PreventEnterBeep = True
        Me.TextBoxXFaktorHausbesuch1.Size = New System.Drawing.Size(43, 20)
        Me.TextBoxXFaktorHausbesuch1.TabIndex = 95
        '
        'TextBoxXKm
        '
        Me.TextBoxXKm.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXKm.Border.Class = "TextBoxBorder"
        Me.TextBoxXKm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXKm.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXKm.Enabled = False
        Me.TextBoxXKm.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXKm.Location = New System.Drawing.Point(336, 198)
        Me.TextBoxXKm.Name = "TextBoxXKm"
        Me.TextBoxXKm.PreventEnterBeep = True
        Me.TextBoxXKm.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxXKm.TabIndex = 97
        '
        'TextBoxHeilmittelAnzahlWoche2
        '
        Me.TextBoxHeilmittelAnzahlWoche2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelAnzahlWoche2.Location = New System.Drawing.Point(372, 415)
        Me.TextBoxHeilmittelAnzahlWoche2.Name = "TextBoxHeilmittelAnzahlWoche2"
        Me.TextBoxHeilmittelAnzahlWoche2.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxHeilmittelAnzahlWoche2.TabIndex = 48
        '
        'TextBoxXHausbesuch1
        '
        Me.TextBoxXHausbesuch1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXHausbesuch1.Border.Class = "TextBoxBorder"
        Me.TextBoxXHausbesuch1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHausbesuch1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHausbesuch1.Enabled = False
        Me.TextBoxXHausbesuch1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHausbesuch1.Location = New System.Drawing.Point(8, 243)
        Me.TextBoxXHausbesuch1.Name = "TextBoxXHausbesuch1"
        Me.TextBoxXHausbesuch1.PreventEnterBeep = True
        Me.TextBoxXHausbesuch1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXHausbesuch1.TabIndex = 106
        '
        'TextBoxHeilmittelAnzahlWoche1
        '
        Me.TextBoxHeilmittelAnzahlWoche1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelAnzahlWoche1.Location = New System.Drawing.Point(372, 389)
        Me.TextBoxHeilmittelAnzahlWoche1.Name = "TextBoxHeilmittelAnzahlWoche1"
        Me.TextBoxHeilmittelAnzahlWoche1.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxHeilmittelAnzahlWoche1.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(369, 353)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Anzahl"
        '
        'ComboBoxExEigentuemer
        '
        Me.ComboBoxExEigentuemer.DataSource = Me.BenutzerBindingSource
        Me.ComboBoxExEigentuemer.DisplayMember = "Vorname"
        Me.ComboBoxExEigentuemer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExEigentuemer.DropDownColumns = "BerIK,Vorname"
        Me.ComboBoxExEigentuemer.DropDownColumnsHeaders = "IK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mandant"
        Me.ComboBoxExEigentuemer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExEigentuemer.FormattingEnabled = True
        Me.ComboBoxExEigentuemer.ItemHeight = 14
        Me.ComboBoxExEigentuemer.Location = New System.Drawing.Point(448, 160)
        Me.ComboBoxExEigentuemer.Name = "ComboBoxExEigentuemer"
        Me.ComboBoxExEigentuemer.Size = New System.Drawing.Size(313, 20)
        Me.ComboBoxExEigentuemer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExEigentuemer.TabIndex = 145
        Me.SuperValidatorSave.SetValidator1(Me.ComboBoxExEigentuemer, Me.RequiredFieldValidator16)
        Me.ComboBoxExEigentuemer.ValueMember = "lfdnr"
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataSource = Me.DataSet1BindingSource
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        '
        'DataSet1BindingSource
        '
        Me.DataSet1BindingSource.DataSource = Me.DataSet1
        Me.DataSet1BindingSource.Position = 0
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBoxBarCode
        '
        Me.PictureBoxBarCode.Location = New System.Drawing.Point(827, 84)
        Me.PictureBoxBarCode.Name = "PictureBoxBarCode"
        Me.PictureBoxBarCode.Size = New System.Drawing.Size(288, 61)
        Me.PictureBoxBarCode.TabIndex = 142
        Me.PictureBoxBarCode.TabStop = False
        '
        'CheckBoxselbstzahler
        '
        Me.CheckBoxselbstzahler.AutoSize = True
        Me.CheckBoxselbstzahler.Location = New System.Drawing.Point(827, 198)
        Me.CheckBoxselbstzahler.Name = "CheckBoxselbstzahler"
        Me.CheckBoxselbstzahler.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxselbstzahler.TabIndex = 140
        Me.CheckBoxselbstzahler.Text = "Selbstzahler"
        Me.CheckBoxselbstzahler.UseVisualStyleBackColor = True
        '
        'CheckBoxabgerechnet
        '
        Me.CheckBoxabgerechnet.AutoSize = True
        Me.CheckBoxabgerechnet.Location = New System.Drawing.Point(827, 174)
        Me.CheckBoxabgerechnet.Name = "CheckBoxabgerechnet"
        Me.CheckBoxabgerechnet.Size = New System.Drawing.Size(120, 17)
        Me.CheckBoxabgerechnet.TabIndex = 139
        Me.CheckBoxabgerechnet.Text = "bereits abgerechnet"
        Me.CheckBoxabgerechnet.UseVisualStyleBackColor = True
        '
        'CheckBoxFreigeben
        '
        Me.CheckBoxFreigeben.AutoSize = True
        Me.CheckBoxFreigeben.Location = New System.Drawing.Point(827, 151)
        Me.CheckBoxFreigeben.Name = "CheckBoxFreigeben"
        Me.CheckBoxFreigeben.Size = New System.Drawing.Size(148, 17)
        Me.CheckBoxFreigeben.TabIndex = 138
        Me.CheckBoxFreigeben.Text = "zur Abrechnung freigeben"
        Me.CheckBoxFreigeben.UseVisualStyleBackColor = True
        '
        'LabelVerordnungNr
        '
        Me.LabelVerordnungNr.AutoSize = True
        Me.LabelVerordnungNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerordnungNr.Location = New System.Drawing.Point(828, 42)
        Me.LabelVerordnungNr.Name = "LabelVerordnungNr"
        Me.LabelVerordnungNr.Size = New System.Drawing.Size(0, 24)
        Me.LabelVerordnungNr.TabIndex = 136
        '
        'ButtonArztberichtAnlegen
        '
        Me.ButtonArztberichtAnlegen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonArztberichtAnlegen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonArztberichtAnlegen.Location = New System.Drawing.Point(448, 228)
        Me.ButtonArztberichtAnlegen.Name = "ButtonArztberichtAnlegen"
        Me.ButtonArztberichtAnlegen.Size = New System.Drawing.Size(313, 23)
        Me.ButtonArztberichtAnlegen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonArztberichtAnlegen.TabIndex = 134
        Me.ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
        '
        'LabelArztbericht
        '
        Me.LabelArztbericht.AutoSize = True
        Me.LabelArztbericht.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.LabelArztbericht.Location = New System.Drawing.Point(445, 186)
        Me.LabelArztbericht.Name = "LabelArztbericht"
        Me.LabelArztbericht.Size = New System.Drawing.Size(81, 13)
        Me.LabelArztbericht.TabIndex = 133
        Me.LabelArztbericht.Text = "Therapiebericht"
        '
        'TextBoxArztbericht
        '
        Me.TextBoxArztbericht.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxArztbericht.Border.Class = "TextBoxBorder"
        Me.TextBoxArztbericht.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArztbericht.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxArztbericht.Enabled = False
        Me.TextBoxArztbericht.ForeColor = System.Drawing.Color.Black
        Me.TextBoxArztbericht.Location = New System.Drawing.Point(448, 202)
        Me.TextBoxArztbericht.Name = "TextBoxArztbericht"
        Me.TextBoxArztbericht.PreventEnterBeep = True
        Me.TextBoxArztbericht.Size = New System.Drawing.Size(313, 20)
        Me.TextBoxArztbericht.TabIndex = 132
        Me.TextBoxArztbericht.WatermarkText = "Therapiebericht"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label31.Location = New System.Drawing.Point(829, 241)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 13)
        Me.Label31.TabIndex = 130
        Me.Label31.Text = "Behandlungstermine"
        '
        'GroupPanelHeilmittel
        '
        Me.GroupPanelHeilmittel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanelHeilmittel.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanelHeilmittel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreis1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete5)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete4)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete3)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreisVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreisVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxBeschrVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label35)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreisHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreisHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxBeschrHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreisHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreisHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxBeschrHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label32)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label29)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label28)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreis2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreis2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreis1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label26)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label25)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistung2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistung1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelBeschreibung2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelMenge2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelBeschreibung1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label11)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelMenge1)
        Me.GroupPanelHeilmittel.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanelHeilmittel.Location = New System.Drawing.Point(12, 262)
        Me.GroupPanelHeilmittel.Name = "GroupPanelHeilmittel"
        Me.GroupPanelHeilmittel.Size = New System.Drawing.Size(749, 204)
        '
        '
        '
        Me.GroupPanelHeilmittel.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelHeilmittel.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelHeilmittel.Style.BackColorGradientAngle = 90
        Me.GroupPanelHeilmittel.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Linear
        Me.GroupPanelHeilmittel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderBottomWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderColor = System.Drawing.Color.Goldenrod
        Me.GroupPanelHeilmittel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderLeftWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderRightWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderTopWidth = 1
        Me.GroupPanelHeilmittel.Style.CornerDiameter = 4
        Me.GroupPanelHeilmittel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelHeilmittel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanelHeilmittel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanelHeilmittel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanelHeilmittel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanelHeilmittel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelHeilmittel.TabIndex = 128
        '
        'TextBoxEPreis1
        '
        '
        '
        '
        Me.TextBoxEPreis1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis1.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreis1.Increment = 1.0R
        Me.TextBoxEPreis1.Location = New System.Drawing.Point(587, 40)
        Me.TextBoxEPreis1.Name = "TextBoxEPreis1"
        Me.TextBoxEPreis1.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreis1.TabIndex = 148
        '
        'PictureBoxHMDelete5
        '
        Me.PictureBoxHMDelete5.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete5.Location = New System.Drawing.Point(721, 172)
        Me.PictureBoxHMDelete5.Name = "PictureBoxHMDelete5"
        Me.PictureBoxHMDelete5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete5.TabIndex = 147
        Me.PictureBoxHMDelete5.TabStop = False
        Me.PictureBoxHMDelete5.Tag = "4"
        '
        'PictureBoxHMDelete4
        '
        Me.PictureBoxHMDelete4.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete4.Location = New System.Drawing.Point(721, 133)
        Me.PictureBoxHMDelete4.Name = "PictureBoxHMDelete4"
        Me.PictureBoxHMDelete4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete4.TabIndex = 146
        Me.PictureBoxHMDelete4.TabStop = False
        Me.PictureBoxHMDelete4.Tag = "3"
        '
        'PictureBoxHMDelete3
        '
        Me.PictureBoxHMDelete3.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete3.Location = New System.Drawing.Point(721, 106)
        Me.PictureBoxHMDelete3.Name = "PictureBoxHMDelete3"
        Me.PictureBoxHMDelete3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete3.TabIndex = 145
        Me.PictureBoxHMDelete3.TabStop = False
        Me.PictureBoxHMDelete3.Tag = "2"
        '
        'PictureBoxHMDelete2
        '
        Me.PictureBoxHMDelete2.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete2.Location = New System.Drawing.Point(720, 67)
        Me.PictureBoxHMDelete2.Name = "PictureBoxHMDelete2"
        Me.PictureBoxHMDelete2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete2.TabIndex = 144
        Me.PictureBoxHMDelete2.TabStop = False
        Me.PictureBoxHMDelete2.Tag = "1"
        '
        'TextBoxGPreisVerwaltung
        '
        '
        '
        '
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreisVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreisVerwaltung.Increment = 1.0R
        Me.TextBoxGPreisVerwaltung.Location = New System.Drawing.Point(651, 170)
        Me.TextBoxGPreisVerwaltung.Name = "TextBoxGPreisVerwaltung"
        Me.TextBoxGPreisVerwaltung.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreisVerwaltung.TabIndex = 84
        '
        'TextBoxEPreisVerwaltung
        '
        '
        '
        '
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreisVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreisVerwaltung.Increment = 1.0R
        Me.TextBoxEPreisVerwaltung.Location = New System.Drawing.Point(587, 170)
        Me.TextBoxEPreisVerwaltung.Name = "TextBoxEPreisVerwaltung"
        Me.TextBoxEPreisVerwaltung.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreisVerwaltung.TabIndex = 83
        '
        'TextBoxMengeVerwaltung
        '
        Me.TextBoxMengeVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeVerwaltung.Location = New System.Drawing.Point(7, 169)
        Me.TextBoxMengeVerwaltung.Name = "TextBoxMengeVerwaltung"
        Me.TextBoxMengeVerwaltung.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxMengeVerwaltung.TabIndex = 82
        Me.TextBoxMengeVerwaltung.Tag = "4"
        Me.SuperValidatorVerwAufwand.SetValidator1(Me.TextBoxMengeVerwaltung, Me.RequiredFieldValidator22)
        '
        'TextBoxBeschrVerwaltung
        '
        Me.TextBoxBeschrVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrVerwaltung.Location = New System.Drawing.Point(145, 169)
        Me.TextBoxBeschrVerwaltung.Name = "TextBoxBeschrVerwaltung"
        Me.TextBoxBeschrVerwaltung.Size = New System.Drawing.Size(436, 20)
        Me.TextBoxBeschrVerwaltung.TabIndex = 81
        '
        'TextBoxLeistungVerwaltung
        '
        Me.TextBoxLeistungVerwaltung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistungVerwaltung.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungVerwaltung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungVerwaltung.ButtonCustom.Visible = True
        Me.TextBoxLeistungVerwaltung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungVerwaltung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungVerwaltung.Location = New System.Drawing.Point(52, 169)
        Me.TextBoxLeistungVerwaltung.Name = "TextBoxLeistungVerwaltung"
        Me.TextBoxLeistungVerwaltung.PreventEnterBeep = True
        Me.TextBoxLeistungVerwaltung.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistungVerwaltung.TabIndex = 80
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label35.Location = New System.Drawing.Point(49, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(164, 13)
        Me.Label35.TabIndex = 79
        Me.Label35.Text = "Verw. Aufwand/Weitere Leistung"
        '
        'TextBoxGPreisHausbesuch2
        '
        '
        '
        '
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreisHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreisHausbesuch2.Increment = 1.0R
        Me.TextBoxGPreisHausbesuch2.Location = New System.Drawing.Point(651, 132)
        Me.TextBoxGPreisHausbesuch2.Name = "TextBoxGPreisHausbesuch2"
        Me.TextBoxGPreisHausbesuch2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreisHausbesuch2.TabIndex = 77
        '
        'TextBoxEPreisHausbesuch2
        '
        '
        '
        '
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreisHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreisHausbesuch2.Increment = 1.0R
        Me.TextBoxEPreisHausbesuch2.Location = New System.Drawing.Point(587, 132)
        Me.TextBoxEPreisHausbesuch2.Name = "TextBoxEPreisHausbesuch2"
        Me.TextBoxEPreisHausbesuch2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreisHausbesuch2.TabIndex = 76
        '
        'TextBoxMengeHausbesuch2
        '
        Me.TextBoxMengeHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeHausbesuch2.Location = New System.Drawing.Point(7, 131)
        Me.TextBoxMengeHausbesuch2.Name = "TextBoxMengeHausbesuch2"
        Me.TextBoxMengeHausbesuch2.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxMengeHausbesuch2.TabIndex = 75
        Me.TextBoxMengeHausbesuch2.Tag = "3"
        Me.SuperValidatorCheckMengeHausbesuch2.SetValidator1(Me.TextBoxMengeHausbesuch2, Me.RequiredFieldValidator8)
        '
        'TextBoxBeschrHausbesuch2
        '
        Me.TextBoxBeschrHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrHausbesuch2.Location = New System.Drawing.Point(145, 131)
        Me.TextBoxBeschrHausbesuch2.Name = "TextBoxBeschrHausbesuch2"
        Me.TextBoxBeschrHausbesuch2.Size = New System.Drawing.Size(436, 20)
        Me.TextBoxBeschrHausbesuch2.TabIndex = 74
        '
        'TextBoxLeistungHausbesuch2
        '
        Me.TextBoxLeistungHausbesuch2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistungHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungHausbesuch2.ButtonCustom.Visible = True
        Me.TextBoxLeistungHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungHausbesuch2.Location = New System.Drawing.Point(52, 131)
        Me.TextBoxLeistungHausbesuch2.Name = "TextBoxLeistungHausbesuch2"
        Me.TextBoxLeistungHausbesuch2.PreventEnterBeep = True
        Me.TextBoxLeistungHausbesuch2.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistungHausbesuch2.TabIndex = 73
        '
        'TextBoxGPreisHausbesuch
        '
        '
        '
        '
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreisHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreisHausbesuch.Increment = 1.0R
        Me.TextBoxGPreisHausbesuch.Location = New System.Drawing.Point(651, 105)
        Me.TextBoxGPreisHausbesuch.Name = "TextBoxGPreisHausbesuch"
        Me.TextBoxGPreisHausbesuch.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreisHausbesuch.TabIndex = 71
        '
        'TextBoxEPreisHausbesuch
        '
        '
        '
        '
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreisHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreisHausbesuch.Increment = 1.0R
        Me.TextBoxEPreisHausbesuch.Location = New System.Drawing.Point(587, 105)
        Me.TextBoxEPreisHausbesuch.Name = "TextBoxEPreisHausbesuch"
        Me.TextBoxEPreisHausbesuch.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreisHausbesuch.TabIndex = 70
        '
        'TextBoxMengeHausbesuch
        '
        Me.TextBoxMengeHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeHausbesuch.Location = New System.Drawing.Point(7, 105)
        Me.TextBoxMengeHausbesuch.Name = "TextBoxMengeHausbesuch"
        Me.TextBoxMengeHausbesuch.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxMengeHausbesuch.TabIndex = 69
        Me.TextBoxMengeHausbesuch.Tag = "2"
        Me.SuperValidatorCheckMengeHausbesuch.SetValidator1(Me.TextBoxMengeHausbesuch, Me.RequiredFieldValidator9)
        '
        'TextBoxBeschrHausbesuch
        '
        Me.TextBoxBeschrHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrHausbesuch.Location = New System.Drawing.Point(145, 105)
        Me.TextBoxBeschrHausbesuch.Name = "TextBoxBeschrHausbesuch"
        Me.TextBoxBeschrHausbesuch.Size = New System.Drawing.Size(436, 20)
        Me.TextBoxBeschrHausbesuch.TabIndex = 66
        '
        'TextBoxLeistungHausbesuch
        '
        Me.TextBoxLeistungHausbesuch.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistungHausbesuch.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungHausbesuch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungHausbesuch.ButtonCustom.Visible = True
        Me.TextBoxLeistungHausbesuch.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungHausbesuch.Location = New System.Drawing.Point(52, 105)
        Me.TextBoxLeistungHausbesuch.Name = "TextBoxLeistungHausbesuch"
        Me.TextBoxLeistungHausbesuch.PreventEnterBeep = True
        Me.TextBoxLeistungHausbesuch.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistungHausbesuch.TabIndex = 65
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label32.Location = New System.Drawing.Point(49, 89)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(152, 13)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "Hausbesuch/Weitere Leistung"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label29.Location = New System.Drawing.Point(648, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 13)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "Gesamtpreis"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label28.Location = New System.Drawing.Point(584, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Einzelpreis"
        '
        'TextBoxGPreis2
        '
        '
        '
        '
        Me.TextBoxGPreis2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreis2.Increment = 1.0R
        Me.TextBoxGPreis2.Location = New System.Drawing.Point(651, 66)
        Me.TextBoxGPreis2.Name = "TextBoxGPreis2"
        Me.TextBoxGPreis2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreis2.TabIndex = 59
        '
        'TextBoxEPreis2
        '
        '
        '
        '
        Me.TextBoxEPreis2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreis2.Increment = 1.0R
        Me.TextBoxEPreis2.Location = New System.Drawing.Point(587, 66)
        Me.TextBoxEPreis2.Name = "TextBoxEPreis2"
        Me.TextBoxEPreis2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreis2.TabIndex = 58
        '
        'TextBoxGPreis1
        '
        '
        '
        '
        Me.TextBoxGPreis1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis1.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreis1.Increment = 1.0R
        Me.TextBoxGPreis1.Location = New System.Drawing.Point(651, 40)
        Me.TextBoxGPreis1.Name = "TextBoxGPreis1"
        Me.TextBoxGPreis1.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreis1.TabIndex = 56
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label26.Location = New System.Drawing.Point(142, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 13)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "Beschreibung"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label25.Location = New System.Drawing.Point(49, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Leistung"
        '
        'TextBoxLeistung2
        '
        Me.TextBoxLeistung2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistung2.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistung2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistung2.ButtonCustom.Visible = True
        Me.TextBoxLeistung2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistung2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistung2.Location = New System.Drawing.Point(52, 66)
        Me.TextBoxLeistung2.Name = "TextBoxLeistung2"
        Me.TextBoxLeistung2.PreventEnterBeep = True
        Me.TextBoxLeistung2.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistung2.TabIndex = 51
        '
        'TextBoxLeistung1
        '
        Me.TextBoxLeistung1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistung1.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistung1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistung1.ButtonCustom.Visible = True
        Me.TextBoxLeistung1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistung1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistung1.Location = New System.Drawing.Point(52, 40)
        Me.TextBoxLeistung1.Name = "TextBoxLeistung1"
        Me.TextBoxLeistung1.PreventEnterBeep = True
        Me.TextBoxLeistung1.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistung1.TabIndex = 50
        '
        'TextBoxHeilmittelBeschreibung2
        '
        Me.TextBoxHeilmittelBeschreibung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelBeschreibung2.Location = New System.Drawing.Point(145, 66)
        Me.TextBoxHeilmittelBeschreibung2.Name = "TextBoxHeilmittelBeschreibung2"
        Me.TextBoxHeilmittelBeschreibung2.Size = New System.Drawing.Size(436, 20)
        Me.TextBoxHeilmittelBeschreibung2.TabIndex = 49
        '
        'TextBoxHeilmittelMenge2
        '
        Me.TextBoxHeilmittelMenge2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelMenge2.Location = New System.Drawing.Point(7, 66)
        Me.TextBoxHeilmittelMenge2.Name = "TextBoxHeilmittelMenge2"
        Me.TextBoxHeilmittelMenge2.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxHeilmittelMenge2.TabIndex = 47
        Me.TextBoxHeilmittelMenge2.Tag = "1"
        Me.SuperValidatorCheckHMMenge2.SetValidator1(Me.TextBoxHeilmittelMenge2, Me.RequiredFieldValidator21)
        '
        'TextBoxHeilmittelBeschreibung1
        '
        Me.TextBoxHeilmittelBeschreibung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelBeschreibung1.Location = New System.Drawing.Point(145, 40)
        Me.TextBoxHeilmittelBeschreibung1.Name = "TextBoxHeilmittelBeschreibung1"
        Me.TextBoxHeilmittelBeschreibung1.Size = New System.Drawing.Size(436, 20)
        Me.TextBoxHeilmittelBeschreibung1.TabIndex = 46
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label11.Location = New System.Drawing.Point(4, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Menge"
        '
        'TextBoxHeilmittelMenge1
        '
        Me.TextBoxHeilmittelMenge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelMenge1.Location = New System.Drawing.Point(7, 40)
        Me.TextBoxHeilmittelMenge1.Name = "TextBoxHeilmittelMenge1"
        Me.TextBoxHeilmittelMenge1.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxHeilmittelMenge1.TabIndex = 1
        Me.TextBoxHeilmittelMenge1.Tag = "0"
        Me.SuperValidatorCheckHMMenge1.SetValidator1(Me.TextBoxHeilmittelMenge1, Me.RequiredFieldValidator7)
        Me.SuperValidatorSave.SetValidator2(Me.TextBoxHeilmittelMenge1, Me.RequiredFieldValidator14)
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label42.Location = New System.Drawing.Point(658, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 13)
        Me.Label42.TabIndex = 111
        Me.Label42.Text = "Gesamt Brutto"
        '
        'TextBoxXGesBrutto
        '
        Me.TextBoxXGesBrutto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXGesBrutto.Border.Class = "TextBoxBorder"
        Me.TextBoxXGesBrutto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXGesBrutto.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXGesBrutto.Enabled = False
        Me.TextBoxXGesBrutto.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXGesBrutto.Location = New System.Drawing.Point(661, 24)
        Me.TextBoxXGesBrutto.Name = "TextBoxXGesBrutto"
        Me.TextBoxXGesBrutto.PreventEnterBeep = True
        Me.TextBoxXGesBrutto.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXGesBrutto.TabIndex = 104
        '
        'GroupBoxPatientArzt
        '
        Me.GroupBoxPatientArzt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupBoxPatientArzt.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPatientArzt.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label1)
        Me.GroupBoxPatientArzt.Controls.Add(Me.ComboBoxExVergSatz)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxRezeptDatum)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxPatientVorname)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_Kasse)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label4)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label8)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label22)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_GebDatum)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxXPatientName)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label12)
        Me.GroupBoxPatientArzt.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupBoxPatientArzt.Location = New System.Drawing.Point(12, 15)
        Me.GroupBoxPatientArzt.Name = "GroupBoxPatientArzt"
        Me.GroupBoxPatientArzt.Size = New System.Drawing.Size(344, 241)
        '
        '
        '
        Me.GroupBoxPatientArzt.Style.BackColor = System.Drawing.Color.White
        Me.GroupBoxPatientArzt.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupBoxPatientArzt.Style.BackColorGradientAngle = 90
        Me.GroupBoxPatientArzt.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Linear
        Me.GroupBoxPatientArzt.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBoxPatientArzt.Style.BorderBottomWidth = 1
        Me.GroupBoxPatientArzt.Style.BorderColor = System.Drawing.Color.Goldenrod
        Me.GroupBoxPatientArzt.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBoxPatientArzt.Style.BorderLeftWidth = 1
        Me.GroupBoxPatientArzt.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBoxPatientArzt.Style.BorderRightWidth = 1
        Me.GroupBoxPatientArzt.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBoxPatientArzt.Style.BorderTopWidth = 1
        Me.GroupBoxPatientArzt.Style.CornerDiameter = 4
        Me.GroupBoxPatientArzt.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupBoxPatientArzt.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupBoxPatientArzt.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupBoxPatientArzt.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupBoxPatientArzt.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupBoxPatientArzt.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupBoxPatientArzt.TabIndex = 91
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label1.Location = New System.Drawing.Point(164, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 144
        Me.Label1.Text = "Preisliste"
        '
        'ComboBoxExVergSatz
        '
        Me.ComboBoxExVergSatz.DataSource = Me.VerguetungssaetzeFuerBindingSource
        Me.ComboBoxExVergSatz.DisplayMember = "Txt"
        Me.ComboBoxExVergSatz.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExVergSatz.FormattingEnabled = True
        Me.ComboBoxExVergSatz.ItemHeight = 14
        Me.ComboBoxExVergSatz.Location = New System.Drawing.Point(164, 208)
        Me.ComboBoxExVergSatz.Name = "ComboBoxExVergSatz"
        Me.ComboBoxExVergSatz.Size = New System.Drawing.Size(158, 20)
        Me.ComboBoxExVergSatz.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExVergSatz.TabIndex = 143
        Me.ComboBoxExVergSatz.ValueMember = "Idx"
        '
        'VerguetungssaetzeFuerBindingSource
        '
        Me.VerguetungssaetzeFuerBindingSource.DataMember = "Verguetungssaetze_Fuer"
        Me.VerguetungssaetzeFuerBindingSource.DataSource = Me.MinezoDataSet
        '
        'MinezoDataSet
        '
        Me.MinezoDataSet.DataSetName = "MinezoDataSet"
        Me.MinezoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBoxRezeptDatum
        '
        '
        '
        '
        Me.TextBoxRezeptDatum.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TextBoxRezeptDatum.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.TextBoxRezeptDatum.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.TextBoxRezeptDatum.ButtonDropDown.Visible = True
        Me.TextBoxRezeptDatum.IsPopupCalendarOpen = False
        Me.TextBoxRezeptDatum.Location = New System.Drawing.Point(237, 152)
        '
        '
        '
        Me.TextBoxRezeptDatum.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.TextBoxRezeptDatum.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxRezeptDatum.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.TextBoxRezeptDatum.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxRezeptDatum.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
        Me.TextBoxRezeptDatum.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.TextBoxRezeptDatum.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.TextBoxRezeptDatum.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxRezeptDatum.MonthCalendar.TodayButtonVisible = True
        Me.TextBoxRezeptDatum.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.TextBoxRezeptDatum.Name = "TextBoxRezeptDatum"
        Me.TextBoxRezeptDatum.Size = New System.Drawing.Size(85, 20)
        Me.TextBoxRezeptDatum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TextBoxRezeptDatum.TabIndex = 141
        Me.SuperValidatorSave.SetValidator1(Me.TextBoxRezeptDatum, Me.RequiredFieldValidator15)
        '
        'TextBoxPatientVorname
        '
        Me.TextBoxPatientVorname.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPatientVorname.Location = New System.Drawing.Point(167, 70)
        Me.TextBoxPatientVorname.Name = "TextBoxPatientVorname"
        Me.TextBoxPatientVorname.ReadOnly = True
        Me.TextBoxPatientVorname.Size = New System.Drawing.Size(155, 20)
        Me.TextBoxPatientVorname.TabIndex = 2
        '
        'TextBox_Kasse
        '
        Me.TextBox_Kasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Kasse.Location = New System.Drawing.Point(7, 31)
        Me.TextBox_Kasse.Name = "TextBox_Kasse"
        Me.TextBox_Kasse.ReadOnly = True
        Me.TextBox_Kasse.Size = New System.Drawing.Size(315, 20)
        Me.TextBox_Kasse.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label4.Location = New System.Drawing.Point(164, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Geb.-Datum:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label8.Location = New System.Drawing.Point(7, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Krankenkasse bzw. Kostenträger"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label22.Location = New System.Drawing.Point(4, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(151, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Name, Vorname des Patienten"
        '
        'TextBox_GebDatum
        '
        Me.TextBox_GebDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_GebDatum.Location = New System.Drawing.Point(167, 109)
        Me.TextBox_GebDatum.Name = "TextBox_GebDatum"
        Me.TextBox_GebDatum.ReadOnly = True
        Me.TextBox_GebDatum.Size = New System.Drawing.Size(155, 20)
        Me.TextBox_GebDatum.TabIndex = 3
        '
        'TextBoxXPatientName
        '
        Me.TextBoxXPatientName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatientName.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientName.ButtonCustom.Visible = True
        Me.TextBoxXPatientName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxXPatientName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatientName.Location = New System.Drawing.Point(7, 70)
        Me.TextBoxXPatientName.Name = "TextBoxXPatientName"
        Me.TextBoxXPatientName.PreventEnterBeep = True
        Me.TextBoxXPatientName.Size = New System.Drawing.Size(154, 20)
        Me.TextBoxXPatientName.TabIndex = 42
        Me.SuperValidatorCheckPatient.SetValidator1(Me.TextBoxXPatientName, Me.RequiredFieldValidator1)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label12.Location = New System.Drawing.Point(234, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Verkauf am:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label36.Location = New System.Drawing.Point(474, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(63, 16)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "Heilmittel"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label3.Location = New System.Drawing.Point(473, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 24)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Barverkauf"
        '
        'SuperValidatorCheckPatient
        '
        Me.SuperValidatorCheckPatient.ContainerControl = Me
        Me.SuperValidatorCheckPatient.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidatorCheckPatient.Highlighter = Me.Highlighter1
        Me.SuperValidatorCheckPatient.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator5
        '
        Me.RequiredFieldValidator5.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator5.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator6
        '
        Me.RequiredFieldValidator6.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator6.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'SuperValidatorCheckArzt
        '
        Me.SuperValidatorCheckArzt.ContainerControl = Me
        Me.SuperValidatorCheckArzt.ErrorProvider = Me.ErrorProvider2
        Me.SuperValidatorCheckArzt.Highlighter = Me.Highlighter2
        Me.SuperValidatorCheckArzt.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider2.ContainerControl = Me
        '
        'Highlighter2
        '
        Me.Highlighter2.ContainerControl = Me
        Me.Highlighter2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'SuperValidatorCheckHMMenge1
        '
        Me.SuperValidatorCheckHMMenge1.ContainerControl = Me
        Me.SuperValidatorCheckHMMenge1.ErrorProvider = Me.ErrorProvider3
        Me.SuperValidatorCheckHMMenge1.Highlighter = Me.Highlighter3
        Me.SuperValidatorCheckHMMenge1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator7
        '
        Me.RequiredFieldValidator7.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator7.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider3
        '
        Me.ErrorProvider3.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider3.ContainerControl = Me
        '
        'Highlighter3
        '
        Me.Highlighter3.ContainerControl = Me
        Me.Highlighter3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperValidatorCheckHMMenge2
        '
        Me.SuperValidatorCheckHMMenge2.ContainerControl = Me
        Me.SuperValidatorCheckHMMenge2.ErrorProvider = Me.ErrorProvider4
        Me.SuperValidatorCheckHMMenge2.Highlighter = Me.Highlighter4
        Me.SuperValidatorCheckHMMenge2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator21
        '
        Me.RequiredFieldValidator21.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator21.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider4
        '
        Me.ErrorProvider4.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider4.ContainerControl = Me
        '
        'Highlighter4
        '
        Me.Highlighter4.ContainerControl = Me
        Me.Highlighter4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperValidatorSave
        '
        Me.SuperValidatorSave.ContainerControl = Me
        Me.SuperValidatorSave.ErrorProvider = Me.ErrorProvider5
        Me.SuperValidatorSave.Highlighter = Me.Highlighter5
        Me.SuperValidatorSave.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator16
        '
        Me.RequiredFieldValidator16.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator16.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator14
        '
        Me.RequiredFieldValidator14.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator14.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator15
        '
        Me.RequiredFieldValidator15.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator15.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider5
        '
        Me.ErrorProvider5.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider5.ContainerControl = Me
        '
        'Highlighter5
        '
        Me.Highlighter5.ContainerControl = Me
        Me.Highlighter5.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator10
        '
        Me.RequiredFieldValidator10.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator10.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator11
        '
        Me.RequiredFieldValidator11.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator11.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator12
        '
        Me.RequiredFieldValidator12.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator12.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator13
        '
        Me.RequiredFieldValidator13.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator13.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator20
        '
        Me.RequiredFieldValidator20.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator20.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator18
        '
        Me.RequiredFieldValidator18.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator18.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'SuperValidatorCheckMengeHausbesuch
        '
        Me.SuperValidatorCheckMengeHausbesuch.ContainerControl = Me
        Me.SuperValidatorCheckMengeHausbesuch.ErrorProvider = Me.ErrorProvider6
        Me.SuperValidatorCheckMengeHausbesuch.Highlighter = Me.Highlighter6
        Me.SuperValidatorCheckMengeHausbesuch.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator9
        '
        Me.RequiredFieldValidator9.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator9.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider6
        '
        Me.ErrorProvider6.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider6.ContainerControl = Me
        '
        'Highlighter6
        '
        Me.Highlighter6.ContainerControl = Me
        Me.Highlighter6.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperValidatorVerwAufwand
        '
        Me.SuperValidatorVerwAufwand.ContainerControl = Me
        Me.SuperValidatorVerwAufwand.ErrorProvider = Me.ErrorProvider7
        Me.SuperValidatorVerwAufwand.Highlighter = Me.Highlighter7
        Me.SuperValidatorVerwAufwand.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator22
        '
        Me.RequiredFieldValidator22.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator22.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider7
        '
        Me.ErrorProvider7.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider7.ContainerControl = Me
        '
        'Highlighter7
        '
        Me.Highlighter7.ContainerControl = Me
        Me.Highlighter7.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperValidatorCheckMengeHausbesuch2
        '
        Me.SuperValidatorCheckMengeHausbesuch2.ContainerControl = Me
        Me.SuperValidatorCheckMengeHausbesuch2.ErrorProvider = Me.ErrorProvider8
        Me.SuperValidatorCheckMengeHausbesuch2.Highlighter = Me.Highlighter8
        Me.SuperValidatorCheckMengeHausbesuch2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator8
        '
        Me.RequiredFieldValidator8.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator8.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider8
        '
        Me.ErrorProvider8.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider8.ContainerControl = Me
        '
        'Highlighter8
        '
        Me.Highlighter8.ContainerControl = Me
        Me.Highlighter8.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'TextbstTableAdapter1
        '
        Me.TextbstTableAdapter1.ClearBeforeFill = True
        '
        'BenutzerTableAdapter
        '
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        '
        'Verguetungssaetze_FuerTableAdapter
        '
        Me.Verguetungssaetze_FuerTableAdapter.ClearBeforeFill = True
        '
        'GridColumn34
        '
        Me.GridColumn34.Name = "Zuzahlungsbefreit"
        '
        'GridColumn35
        '
        Me.GridColumn35.Name = "IKUnfallversicherung"
        '
        'GridColumn36
        '
        Me.GridColumn36.Name = "Bemerkung"
        '
        'FormHMVBarverkauf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1747, 749)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormHMVBarverkauf"
        Me.Tag = "FormHMVBarverkauf"
        Me.Text = "Barverkauf"
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel1.PerformLayout()
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.PerformLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TextBoxZuzahlgVerwaltung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanelVerordnung.ResumeLayout(False)
        Me.GroupPanelVerordnung.PerformLayout()
        CType(Me.TextBoxBehandlungsbegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBarCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanelHeilmittel.ResumeLayout(False)
        Me.GroupPanelHeilmittel.PerformLayout()
        CType(Me.TextBoxEPreis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreisVerwaltung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreisVerwaltung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreisHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreisHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreisHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreisHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreis1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPatientArzt.ResumeLayout(False)
        Me.GroupBoxPatientArzt.PerformLayout()
        CType(Me.VerguetungssaetzeFuerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinezoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxRezeptDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
