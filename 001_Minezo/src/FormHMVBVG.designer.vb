Partial Class FormHMVBVG
    Inherits DevComponents.DotNetBar.Office2007Form
    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LabelBehandlungsbeginn As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim SuperGridBorderColor1 As DevComponents.DotNetBar.SuperGrid.Style.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHMVBVG))
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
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
        Me.GridColumn33 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.IKUnfallvers = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Bemerkung = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.ButtonXGenehmigung = New DevComponents.DotNetBar.ButtonX()
        Me.SuperGridControlTermine = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.IDX = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Termin = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Mittarbeiter = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Status = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Zuzahlung = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Button = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.wahrgenommen = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.ComboBoxExEigentuemer = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBoxEPreis1 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxZuzahlHausbesuch2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxGPreisHausbesuch2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxEPreisHausbesuch2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxZuzahlHausbesuch = New DevComponents.Editors.DoubleInput()
        Me.TextBoxGPreisHausbesuch = New DevComponents.Editors.DoubleInput()
        Me.TextBoxBeschrHausbesuch2 = New System.Windows.Forms.TextBox()
        Me.TextBoxEPreisHausbesuch = New DevComponents.Editors.DoubleInput()
        Me.TextBoxBeschrHausbesuch = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBoxZuzahlg2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxGPreis2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxEPreis2 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxZuzahlg1 = New DevComponents.Editors.DoubleInput()
        Me.TextBoxGPreis1 = New DevComponents.Editors.DoubleInput()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBoxHeilmittelBeschreibung2 = New System.Windows.Forms.TextBox()
        Me.TextBoxHeilmittelBeschreibung1 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PictureBoxHMDelete4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHMDelete3 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHMDelete2 = New System.Windows.Forms.PictureBox()
        Me.TextBoxMengeHausbesuch2 = New System.Windows.Forms.TextBox()
        Me.TextBoxLeistungHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMengeHausbesuch = New System.Windows.Forms.TextBox()
        Me.TextBoxLeistungHausbesuch = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBoxLeistung2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxLeistung1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxHeilmittelMenge2 = New System.Windows.Forms.TextBox()
        Me.TextBoxHeilmittelAnzahlWoche2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxHeilmittelMenge1 = New System.Windows.Forms.TextBox()
        Me.TextBoxHeilmittelAnzahlWoche1 = New System.Windows.Forms.TextBox()
        Me.GroupPanelDiagnose = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.TextBoxBehandlungsbegin = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.TextBoxRezeptDatum = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.UcArztSelector1 = New UCArztSelector()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBoxXBelegnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXRechnungsnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBoxPatientArzt = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.DateTimeInputUnfalltag = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox_Kasse = New System.Windows.Forms.TextBox()
        Me.CheckBoxGebPflichtig = New System.Windows.Forms.CheckBox()
        Me.TextBoxKasseIK = New System.Windows.Forms.TextBox()
        Me.TextBox_VersNr = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CheckBoxGebFrei = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox_Status = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxXSelectBG = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.UcPatientSelector1 = New UCPatientSelector()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBoxDiagnose = New System.Windows.Forms.TextBox()
        Me.TextBox_GebDatum = New System.Windows.Forms.TextBox()
        Me.TextBoxBemerkung = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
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
        Me.ToolStripButtonBedrucken = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonHMVCheck = New System.Windows.Forms.ToolStripButton()
        Me.SuperValidatorCheckPatient = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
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
        Me.RequiredFieldValidator13 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator12 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter5 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator10 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator11 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator19 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator20 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator18 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidatorCheckMengeHausbesuch = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator9 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter6 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorVerwAufwand = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter7 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator22 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidatorCheckMengeHausbesuch2 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator8 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter8 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.TextbstTableAdapter1 = New TX_Text_Control_Words_Express.DataSet1TableAdapters.textbstTableAdapter()
        Me.BenutzerTableAdapter = New Minezo.DataSet1TableAdapters.BenutzerTableAdapter()
        Me.DataSetUCPatientenSelector1 = New DataSetUCPatientenSelector()
        LabelBehandlungsbeginn = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBarCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanelHeilmittel.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TextBoxEPreis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreisHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreisHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreisHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreisHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxEPreis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxZuzahlg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxGPreis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHMDelete2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPanelDiagnose.SuspendLayout()
        CType(Me.TextBoxBehandlungsbegin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBoxRezeptDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPatientArzt.SuspendLayout()
        CType(Me.DateTimeInputUnfalltag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetUCPatientenSelector1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelBehandlungsbeginn
        '
        LabelBehandlungsbeginn.AutoSize = True
        LabelBehandlungsbeginn.ForeColor = System.Drawing.Color.Black
        LabelBehandlungsbeginn.Location = New System.Drawing.Point(5, 2)
        LabelBehandlungsbeginn.Name = "BehandlungsbeginLabel"
        LabelBehandlungsbeginn.Size = New System.Drawing.Size(95, 13)
        LabelBehandlungsbeginn.TabIndex = 47
        LabelBehandlungsbeginn.Text = "Behandlungsbegin"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(4, 146)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(49, 13)
        Label2.TabIndex = 175
        Label2.Text = "Unfalltag"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CollapsibleSplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SplitterHMV18", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 28)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label59)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ButtonXGenehmigung)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.SuperGridControlTermine)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label58)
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
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupPanelDiagnose)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label39)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label56)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXBelegnummer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXRechnungsnummer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupBoxPatientArzt)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1584, 1017)
        Me.CollapsibleSplitContainer1.SplitterDistance = My.MySettings.Default.SplitterHMV18
        Me.CollapsibleSplitContainer1.SplitterWidth = __iHMVTyp
        Me.CollapsibleSplitContainer1.TabIndex = 0
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.FilterUseExtendedCustomDialog = True
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.ActiveRowIndicatorStyle = DevComponents.DotNetBar.SuperGrid.ActiveRowIndicatorStyle.MarkerAndDataCells
        Me.SuperGridControl1.PrimaryGrid.AllowEdit = False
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn33)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.IKUnfallvers)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Bemerkung)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.CaptionStyles.Default.RowHeaderStyle.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.RowHeaderStyle.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.RowHeaderStyle.TextAlignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.EnableColumnFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableRowFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.Size = New System.Drawing.Size(1584, 65)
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
        Me.GridColumn6.DefaultNewRowCellValue = False
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn6.HeaderText = "Soziale_Einrichtung"
        Me.GridColumn6.Name = "Soziale_Einrichtung"
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Arztbericht"
        Me.GridColumn7.DefaultNewRowCellValue = False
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
        Me.GridColumn13.DefaultNewRowCellValue = False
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
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "auserhalbRegelfall"
        Me.GridColumn23.DefaultNewRowCellValue = False
        Me.GridColumn23.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn23.HeaderText = "auserhalb Regelfall"
        Me.GridColumn23.Name = "auserhalbRegelfall"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Gruppentherapie"
        Me.GridColumn24.DefaultNewRowCellValue = False
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn24.HeaderText = "Gruppentherapie"
        Me.GridColumn24.Name = "Gruppentherapie"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Unfall"
        Me.GridColumn25.DefaultNewRowCellValue = False
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn25.HeaderText = "Unfall"
        Me.GridColumn25.Name = "Unfall"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "BVG"
        Me.GridColumn26.DefaultNewRowCellValue = False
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
        Me.GridColumn28.DefaultNewRowCellValue = __HMVTyp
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
        'GridColumn33
        '
        Me.GridColumn33.Name = "Zuzahlungsbefreit"
        '
        'IKUnfallvers
        '
        Me.IKUnfallvers.HeaderText = "Unfallversicherungsträger"
        Me.IKUnfallvers.Name = "IKUnfallversicherung"
        '
        'Bemerkung
        '
        Me.Bemerkung.HeaderText = "Unfallbetrieb"
        Me.Bemerkung.Name = "Bemerkung"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(135, 24)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(286, 24)
        Me.Label59.TabIndex = 149
        Me.Label59.Text = "von Leistungen der Ergotherapie"
        '
        'ButtonXGenehmigung
        '
        Me.ButtonXGenehmigung.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXGenehmigung.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXGenehmigung.Location = New System.Drawing.Point(827, 384)
        Me.ButtonXGenehmigung.Name = "ButtonXGenehmigung"
        Me.ButtonXGenehmigung.Size = New System.Drawing.Size(313, 23)
        Me.ButtonXGenehmigung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXGenehmigung.TabIndex = 148
        Me.ButtonXGenehmigung.Text = "Genehmigung"
        '
        'SuperGridControlTermine
        '
        Me.SuperGridControlTermine.BackColor = System.Drawing.Color.White
        Me.SuperGridControlTermine.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        SuperGridBorderColor1.Bottom = System.Drawing.Color.Red
        SuperGridBorderColor1.Left = System.Drawing.Color.Red
        SuperGridBorderColor1.Right = System.Drawing.Color.Red
        SuperGridBorderColor1.Top = System.Drawing.Color.Red
        Me.SuperGridControlTermine.DefaultVisualStyles.GridPanelStyle.BorderColor = SuperGridBorderColor1
        Me.SuperGridControlTermine.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlTermine.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlTermine.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlTermine.Location = New System.Drawing.Point(827, 539)
        Me.SuperGridControlTermine.Name = "SuperGridControlTermine"
        '
        '
        '
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.IDX)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Termin)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Mittarbeiter)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Status)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Zuzahlung)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Button)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.wahrgenommen)
        Me.SuperGridControlTermine.PrimaryGrid.GridLines = DevComponents.DotNetBar.SuperGrid.GridLines.None
        Me.SuperGridControlTermine.PrimaryGrid.RowHeaderIndexOffset = 1
        Me.SuperGridControlTermine.PrimaryGrid.ShowRowDirtyMarker = False
        Me.SuperGridControlTermine.Size = New System.Drawing.Size(618, 321)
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
        Me.Termin.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.Termin.HeaderText = "Termin"
        Me.Termin.Name = "Termin"
        Me.Termin.SortCycle = DevComponents.DotNetBar.SuperGrid.SortCycle.AscDesc
        '
        'Mittarbeiter
        '
        Me.Mittarbeiter.AllowEdit = False
        Me.Mittarbeiter.HeaderText = "Mittarbeiter"
        Me.Mittarbeiter.Name = "Mittarbeiter"
        '
        'Status
        '
        Me.Status.AllowEdit = False
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        '
        'Zuzahlung
        '
        Me.Zuzahlung.AllowEdit = False
        Me.Zuzahlung.HeaderText = "Zuzahlung"
        Me.Zuzahlung.Name = "Zuzahlung"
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
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.Location = New System.Drawing.Point(824, 246)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(260, 13)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "Eigentümer (Abrechnender Mandant ) der Verordnung"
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
        Me.ComboBoxExEigentuemer.Location = New System.Drawing.Point(827, 262)
        Me.ComboBoxExEigentuemer.Name = "ComboBoxExEigentuemer"
        Me.ComboBoxExEigentuemer.Size = New System.Drawing.Size(313, __iHMVTyp)
        Me.ComboBoxExEigentuemer.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExEigentuemer.TabIndex = 0
        Me.SuperValidatorSave.SetValidator1(Me.ComboBoxExEigentuemer, Me.RequiredFieldValidator16)
        Me.ComboBoxExEigentuemer.ValueMember = "lfdnr"
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBoxBarCode
        '
        Me.PictureBoxBarCode.Location = New System.Drawing.Point(827, 80)
        Me.PictureBoxBarCode.Name = "PictureBoxBarCode"
        Me.PictureBoxBarCode.Size = New System.Drawing.Size(288, 61)
        Me.PictureBoxBarCode.TabIndex = 142
        Me.PictureBoxBarCode.TabStop = False
        '
        'CheckBoxselbstzahler
        '
        Me.CheckBoxselbstzahler.AutoSize = True
        Me.CheckBoxselbstzahler.Location = New System.Drawing.Point(827, 194)
        Me.CheckBoxselbstzahler.Name = "CheckBoxselbstzahler"
        Me.CheckBoxselbstzahler.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxselbstzahler.TabIndex = 140
        Me.CheckBoxselbstzahler.Text = "Selbstzahler"
        Me.CheckBoxselbstzahler.UseVisualStyleBackColor = True
        '
        'CheckBoxabgerechnet
        '
        Me.CheckBoxabgerechnet.AutoSize = True
        Me.CheckBoxabgerechnet.Location = New System.Drawing.Point(827, 170)
        Me.CheckBoxabgerechnet.Name = "CheckBoxabgerechnet"
        Me.CheckBoxabgerechnet.Size = New System.Drawing.Size(120, 17)
        Me.CheckBoxabgerechnet.TabIndex = 139
        Me.CheckBoxabgerechnet.Text = "bereits abgerechnet"
        Me.CheckBoxabgerechnet.UseVisualStyleBackColor = True
        '
        'CheckBoxFreigeben
        '
        Me.CheckBoxFreigeben.AutoSize = True
        Me.CheckBoxFreigeben.Location = New System.Drawing.Point(827, 147)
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
        Me.LabelVerordnungNr.Location = New System.Drawing.Point(823, __iHMVTyp)
        Me.LabelVerordnungNr.Name = "LabelVerordnungNr"
        Me.LabelVerordnungNr.Size = New System.Drawing.Size(0, 24)
        Me.LabelVerordnungNr.TabIndex = 136
        '
        'ButtonArztberichtAnlegen
        '
        Me.ButtonArztberichtAnlegen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonArztberichtAnlegen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonArztberichtAnlegen.Location = New System.Drawing.Point(827, 333)
        Me.ButtonArztberichtAnlegen.Name = "ButtonArztberichtAnlegen"
        Me.ButtonArztberichtAnlegen.Size = New System.Drawing.Size(313, 23)
        Me.ButtonArztberichtAnlegen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonArztberichtAnlegen.TabIndex = 134
        Me.ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
        '
        'LabelArztbericht
        '
        Me.LabelArztbericht.AutoSize = True
        Me.LabelArztbericht.ForeColor = System.Drawing.Color.Red
        Me.LabelArztbericht.Location = New System.Drawing.Point(824, 291)
        Me.LabelArztbericht.Name = "LabelArztbericht"
        Me.LabelArztbericht.Size = New System.Drawing.Size(81, 13)
        Me.LabelArztbericht.TabIndex = 133
        Me.LabelArztbericht.Text = "Therapiebericht"
        '
        'TextBoxArztbericht
        '
        '
        '
        '
        Me.TextBoxArztbericht.BackColor = System.Drawing.Color.White
        Me.TextBoxArztbericht.Border.Class = "TextBoxBorder"
        Me.TextBoxArztbericht.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArztbericht.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxArztbericht.Enabled = False
        Me.TextBoxArztbericht.ForeColor = System.Drawing.Color.Black
        Me.TextBoxArztbericht.Location = New System.Drawing.Point(827, 307)
        Me.TextBoxArztbericht.Name = "TextBoxArztbericht"
        Me.TextBoxArztbericht.PreventEnterBeep = True
        Me.TextBoxArztbericht.Size = New System.Drawing.Size(313, __iHMVTyp)
        Me.TextBoxArztbericht.TabIndex = 132
        Me.TextBoxArztbericht.WatermarkText = "Therapiebericht"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(824, 521)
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
        Me.GroupPanelHeilmittel.Controls.Add(Me.GroupBox1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label68)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label67)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label13)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label32)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label7)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label65)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label33)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label66)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label36)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label63)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label64)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label61)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label62)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label60)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete4)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete3)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label25)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistung2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistung1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelMenge2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelAnzahlWoche2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label11)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelMenge1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelAnzahlWoche1)
        '
        '
        '
        Me.GroupPanelHeilmittel.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanelHeilmittel.Location = New System.Drawing.Point(12, 414)
        Me.GroupPanelHeilmittel.Name = "GroupPanelHeilmittel"
        Me.GroupPanelHeilmittel.Size = New System.Drawing.Size(749, 329)
        '
        '
        '
        Me.GroupPanelHeilmittel.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelHeilmittel.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelHeilmittel.Style.BackColorGradientAngle = 90
        Me.GroupPanelHeilmittel.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
        Me.GroupPanelHeilmittel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderBottomWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderColor = System.Drawing.Color.Black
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.Label77)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.Label79)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label73)
        Me.GroupBox1.Controls.Add(Me.Label74)
        Me.GroupBox1.Controls.Add(Me.Label75)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label69)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.TextBoxEPreis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.TextBoxGPreisHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.TextBoxEPreisHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlHausbesuch)
        Me.GroupBox1.Controls.Add(Me.TextBoxGPreisHausbesuch)
        Me.GroupBox1.Controls.Add(Me.TextBoxBeschrHausbesuch2)
        Me.GroupBox1.Controls.Add(Me.TextBoxEPreisHausbesuch)
        Me.GroupBox1.Controls.Add(Me.TextBoxBeschrHausbesuch)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlg2)
        Me.GroupBox1.Controls.Add(Me.TextBoxGPreis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxEPreis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxZuzahlg1)
        Me.GroupBox1.Controls.Add(Me.TextBoxGPreis1)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelBeschreibung2)
        Me.GroupBox1.Controls.Add(Me.TextBoxHeilmittelBeschreibung1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(738, 163)
        Me.GroupBox1.TabIndex = 172
        Me.GroupBox1.TabStop = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(556, 120)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(48, 13)
        Me.Label76.TabIndex = 171
        Me.Label76.Text = "Zuzahlg."
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(556, 81)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(65, 13)
        Me.Label77.TabIndex = 170
        Me.Label77.Text = "Gesamtpreis"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(556, 42)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(57, 13)
        Me.Label78.TabIndex = 169
        Me.Label78.Text = "Einzelpreis"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(556, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(72, 13)
        Me.Label79.TabIndex = 168
        Me.Label79.Text = "Beschreibung"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(371, 120)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(48, 13)
        Me.Label72.TabIndex = 167
        Me.Label72.Text = "Zuzahlg."
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(371, 81)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(65, 13)
        Me.Label73.TabIndex = 166
        Me.Label73.Text = "Gesamtpreis"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(371, 42)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(57, 13)
        Me.Label74.TabIndex = 165
        Me.Label74.Text = "Einzelpreis"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(371, 3)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(72, 13)
        Me.Label75.TabIndex = 164
        Me.Label75.Text = "Beschreibung"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(186, 120)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 163
        Me.Label27.Text = "Zuzahlg."
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(186, 81)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(65, 13)
        Me.Label69.TabIndex = 162
        Me.Label69.Text = "Gesamtpreis"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(186, 42)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(57, 13)
        Me.Label70.TabIndex = 161
        Me.Label70.Text = "Einzelpreis"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(186, 3)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 160
        Me.Label71.Text = "Beschreibung"
        '
        'TextBoxEPreis1
        '
        '
        '
        '
        Me.TextBoxEPreis1.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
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
        Me.TextBoxEPreis1.Location = New System.Drawing.Point(2, 58)
        Me.TextBoxEPreis1.Name = "TextBoxEPreis1"
        Me.TextBoxEPreis1.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxEPreis1.TabIndex = 148
        '
        'TextBoxZuzahlHausbesuch2
        '
        '
        '
        '
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlHausbesuch2.Increment = 1.0R
        Me.TextBoxZuzahlHausbesuch2.Location = New System.Drawing.Point(557, 136)
        Me.TextBoxZuzahlHausbesuch2.Name = "TextBoxZuzahlHausbesuch2"
        Me.TextBoxZuzahlHausbesuch2.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxZuzahlHausbesuch2.TabIndex = 78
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
        Me.TextBoxGPreisHausbesuch2.Location = New System.Drawing.Point(557, 97)
        Me.TextBoxGPreisHausbesuch2.Name = "TextBoxGPreisHausbesuch2"
        Me.TextBoxGPreisHausbesuch2.Size = New System.Drawing.Size(58, __iHMVTyp)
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
        Me.TextBoxEPreisHausbesuch2.Location = New System.Drawing.Point(557, 58)
        Me.TextBoxEPreisHausbesuch2.Name = "TextBoxEPreisHausbesuch2"
        Me.TextBoxEPreisHausbesuch2.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxEPreisHausbesuch2.TabIndex = 76
        '
        'TextBoxZuzahlHausbesuch
        '
        '
        '
        '
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlHausbesuch.Increment = 1.0R
        Me.TextBoxZuzahlHausbesuch.Location = New System.Drawing.Point(372, 136)
        Me.TextBoxZuzahlHausbesuch.Name = "TextBoxZuzahlHausbesuch"
        Me.TextBoxZuzahlHausbesuch.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxZuzahlHausbesuch.TabIndex = 72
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
        Me.TextBoxGPreisHausbesuch.Location = New System.Drawing.Point(374, 97)
        Me.TextBoxGPreisHausbesuch.Name = "TextBoxGPreisHausbesuch"
        Me.TextBoxGPreisHausbesuch.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxGPreisHausbesuch.TabIndex = 71
        '
        'TextBoxBeschrHausbesuch2
        '
        Me.TextBoxBeschrHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrHausbesuch2.Location = New System.Drawing.Point(557, 19)
        Me.TextBoxBeschrHausbesuch2.Name = "TextBoxBeschrHausbesuch2"
        Me.TextBoxBeschrHausbesuch2.Size = New System.Drawing.Size(175, __iHMVTyp)
        Me.TextBoxBeschrHausbesuch2.TabIndex = 74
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
        Me.TextBoxEPreisHausbesuch.Location = New System.Drawing.Point(372, 58)
        Me.TextBoxEPreisHausbesuch.Name = "TextBoxEPreisHausbesuch"
        Me.TextBoxEPreisHausbesuch.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxEPreisHausbesuch.TabIndex = 70
        '
        'TextBoxBeschrHausbesuch
        '
        Me.TextBoxBeschrHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrHausbesuch.Location = New System.Drawing.Point(372, 19)
        Me.TextBoxBeschrHausbesuch.Name = "TextBoxBeschrHausbesuch"
        Me.TextBoxBeschrHausbesuch.Size = New System.Drawing.Size(175, __iHMVTyp)
        Me.TextBoxBeschrHausbesuch.TabIndex = 66
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(2, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 63
        Me.Label30.Text = "Zuzahlg."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(2, 81)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 13)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "Gesamtpreis"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(2, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Einzelpreis"
        '
        'TextBoxZuzahlg2
        '
        '
        '
        '
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlg2.Increment = 1.0R
        Me.TextBoxZuzahlg2.Location = New System.Drawing.Point(187, 136)
        Me.TextBoxZuzahlg2.Name = "TextBoxZuzahlg2"
        Me.TextBoxZuzahlg2.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxZuzahlg2.TabIndex = 60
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
        Me.TextBoxGPreis2.Location = New System.Drawing.Point(187, 97)
        Me.TextBoxGPreis2.Name = "TextBoxGPreis2"
        Me.TextBoxGPreis2.Size = New System.Drawing.Size(58, __iHMVTyp)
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
        Me.TextBoxEPreis2.Location = New System.Drawing.Point(187, 58)
        Me.TextBoxEPreis2.Name = "TextBoxEPreis2"
        Me.TextBoxEPreis2.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxEPreis2.TabIndex = 58
        '
        'TextBoxZuzahlg1
        '
        '
        '
        '
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlg1.Increment = 1.0R
        Me.TextBoxZuzahlg1.Location = New System.Drawing.Point(2, 136)
        Me.TextBoxZuzahlg1.Name = "TextBoxZuzahlg1"
        Me.TextBoxZuzahlg1.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxZuzahlg1.TabIndex = 57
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
        Me.TextBoxGPreis1.Location = New System.Drawing.Point(2, 97)
        Me.TextBoxGPreis1.Name = "TextBoxGPreis1"
        Me.TextBoxGPreis1.Size = New System.Drawing.Size(58, __iHMVTyp)
        Me.TextBoxGPreis1.TabIndex = 56
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(2, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 13)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "Beschreibung"
        '
        'TextBoxHeilmittelBeschreibung2
        '
        Me.TextBoxHeilmittelBeschreibung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelBeschreibung2.Location = New System.Drawing.Point(187, 19)
        Me.TextBoxHeilmittelBeschreibung2.Name = "TextBoxHeilmittelBeschreibung2"
        Me.TextBoxHeilmittelBeschreibung2.Size = New System.Drawing.Size(175, __iHMVTyp)
        Me.TextBoxHeilmittelBeschreibung2.TabIndex = 6
        '
        'TextBoxHeilmittelBeschreibung1
        '
        Me.TextBoxHeilmittelBeschreibung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelBeschreibung1.Location = New System.Drawing.Point(2, 19)
        Me.TextBoxHeilmittelBeschreibung1.Name = "TextBoxHeilmittelBeschreibung1"
        Me.TextBoxHeilmittelBeschreibung1.Size = New System.Drawing.Size(175, __iHMVTyp)
        Me.TextBoxHeilmittelBeschreibung1.TabIndex = 2
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(188, 106)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(146, 13)
        Me.Label68.TabIndex = 159
        Me.Label68.Text = "Behandlungstage pro Woche"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(373, 106)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(146, 13)
        Me.Label67.TabIndex = 158
        Me.Label67.Text = "Behandlungstage pro Woche"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(558, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(146, 13)
        Me.Label13.TabIndex = 157
        Me.Label13.Text = "Behandlungstage pro Woche"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(3, 106)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(146, 13)
        Me.Label32.TabIndex = 156
        Me.Label32.Text = "Behandlungstage pro Woche"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(558, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 149
        Me.Label7.Text = "Leistungsziffer"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(558, 64)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(62, 13)
        Me.Label65.TabIndex = 155
        Me.Label65.Text = "insgesammt"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(373, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(74, 13)
        Me.Label33.TabIndex = 150
        Me.Label33.Text = "Leistungsziffer"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(558, 51)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(129, 13)
        Me.Label66.TabIndex = 154
        Me.Label66.Text = "Anzahl der Behandlungen"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(188, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 13)
        Me.Label36.TabIndex = 151
        Me.Label36.Text = "Leistungsziffer"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(373, 64)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(62, 13)
        Me.Label63.TabIndex = 153
        Me.Label63.Text = "insgesammt"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(373, 51)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(129, 13)
        Me.Label64.TabIndex = 152
        Me.Label64.Text = "Anzahl der Behandlungen"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(188, 64)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(62, 13)
        Me.Label61.TabIndex = 151
        Me.Label61.Text = "insgesammt"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(188, 51)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(129, 13)
        Me.Label62.TabIndex = 150
        Me.Label62.Text = "Anzahl der Behandlungen"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(4, 64)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(62, 13)
        Me.Label60.TabIndex = 149
        Me.Label60.Text = "insgesammt"
        '
        'PictureBoxHMDelete4
        '
        Me.PictureBoxHMDelete4.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete4.Location = New System.Drawing.Point(654, 27)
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
        Me.PictureBoxHMDelete3.Location = New System.Drawing.Point(469, 27)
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
        Me.PictureBoxHMDelete2.Location = New System.Drawing.Point(284, 27)
        Me.PictureBoxHMDelete2.Name = "PictureBoxHMDelete2"
        Me.PictureBoxHMDelete2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete2.TabIndex = 144
        Me.PictureBoxHMDelete2.TabStop = False
        Me.PictureBoxHMDelete2.Tag = "1"
        '
        'TextBoxMengeHausbesuch2
        '
        Me.TextBoxMengeHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeHausbesuch2.Location = New System.Drawing.Point(561, 83)
        Me.TextBoxMengeHausbesuch2.Name = "TextBoxMengeHausbesuch2"
        Me.TextBoxMengeHausbesuch2.Size = New System.Drawing.Size(41, __iHMVTyp)
        Me.TextBoxMengeHausbesuch2.TabIndex = 10
        Me.TextBoxMengeHausbesuch2.Tag = "3"
        Me.SuperValidatorCheckMengeHausbesuch2.SetValidator1(Me.TextBoxMengeHausbesuch2, Me.RequiredFieldValidator8)
        '
        'TextBoxLeistungHausbesuch2
        '
        '
        '
        '
        Me.TextBoxLeistungHausbesuch2.BackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungHausbesuch2.ButtonCustom.Visible = True
        Me.TextBoxLeistungHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungHausbesuch2.Location = New System.Drawing.Point(561, 23)
        Me.TextBoxLeistungHausbesuch2.Name = "TextBoxLeistungHausbesuch2"
        Me.TextBoxLeistungHausbesuch2.PreventEnterBeep = True
        Me.TextBoxLeistungHausbesuch2.Size = New System.Drawing.Size(87, __iHMVTyp)
        Me.TextBoxLeistungHausbesuch2.TabIndex = 11
        '
        'TextBoxMengeHausbesuch
        '
        Me.TextBoxMengeHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeHausbesuch.Location = New System.Drawing.Point(376, 83)
        Me.TextBoxMengeHausbesuch.Name = "TextBoxMengeHausbesuch"
        Me.TextBoxMengeHausbesuch.Size = New System.Drawing.Size(41, __iHMVTyp)
        Me.TextBoxMengeHausbesuch.TabIndex = 8
        Me.TextBoxMengeHausbesuch.Tag = "2"
        Me.SuperValidatorCheckMengeHausbesuch.SetValidator1(Me.TextBoxMengeHausbesuch, Me.RequiredFieldValidator9)
        '
        'TextBoxLeistungHausbesuch
        '
        '
        '
        '
        Me.TextBoxLeistungHausbesuch.BackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungHausbesuch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungHausbesuch.ButtonCustom.Visible = True
        Me.TextBoxLeistungHausbesuch.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungHausbesuch.Location = New System.Drawing.Point(376, 23)
        Me.TextBoxLeistungHausbesuch.Name = "TextBoxLeistungHausbesuch"
        Me.TextBoxLeistungHausbesuch.PreventEnterBeep = True
        Me.TextBoxLeistungHausbesuch.Size = New System.Drawing.Size(87, __iHMVTyp)
        Me.TextBoxLeistungHausbesuch.TabIndex = 9
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(4, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 13)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Leistungsziffer"
        '
        'TextBoxLeistung2
        '
        '
        '
        '
        Me.TextBoxLeistung2.BackColor = System.Drawing.Color.White
        Me.TextBoxLeistung2.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistung2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistung2.ButtonCustom.Visible = True
        Me.TextBoxLeistung2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistung2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistung2.Location = New System.Drawing.Point(191, 23)
        Me.TextBoxLeistung2.Name = "TextBoxLeistung2"
        Me.TextBoxLeistung2.PreventEnterBeep = True
        Me.TextBoxLeistung2.Size = New System.Drawing.Size(87, __iHMVTyp)
        Me.TextBoxLeistung2.TabIndex = 5
        '
        'TextBoxLeistung1
        '
        '
        '
        '
        Me.TextBoxLeistung1.BackColor = System.Drawing.Color.White
        Me.TextBoxLeistung1.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistung1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistung1.ButtonCustom.Visible = True
        Me.TextBoxLeistung1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistung1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistung1.Location = New System.Drawing.Point(6, 23)
        Me.TextBoxLeistung1.Name = "TextBoxLeistung1"
        Me.TextBoxLeistung1.PreventEnterBeep = True
        Me.TextBoxLeistung1.Size = New System.Drawing.Size(87, __iHMVTyp)
        Me.TextBoxLeistung1.TabIndex = 1
        '
        'TextBoxHeilmittelMenge2
        '
        Me.TextBoxHeilmittelMenge2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelMenge2.Location = New System.Drawing.Point(191, 83)
        Me.TextBoxHeilmittelMenge2.Name = "TextBoxHeilmittelMenge2"
        Me.TextBoxHeilmittelMenge2.Size = New System.Drawing.Size(41, __iHMVTyp)
        Me.TextBoxHeilmittelMenge2.TabIndex = 4
        Me.TextBoxHeilmittelMenge2.Tag = "1"
        Me.SuperValidatorCheckHMMenge2.SetValidator1(Me.TextBoxHeilmittelMenge2, Me.RequiredFieldValidator21)
        '
        'TextBoxHeilmittelAnzahlWoche2
        '
        Me.TextBoxHeilmittelAnzahlWoche2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelAnzahlWoche2.Location = New System.Drawing.Point(191, 122)
        Me.TextBoxHeilmittelAnzahlWoche2.Name = "TextBoxHeilmittelAnzahlWoche2"
        Me.TextBoxHeilmittelAnzahlWoche2.Size = New System.Drawing.Size(59, __iHMVTyp)
        Me.TextBoxHeilmittelAnzahlWoche2.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(4, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(129, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Anzahl der Behandlungen"
        '
        'TextBoxHeilmittelMenge1
        '
        Me.TextBoxHeilmittelMenge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelMenge1.Location = New System.Drawing.Point(6, 83)
        Me.TextBoxHeilmittelMenge1.Name = "TextBoxHeilmittelMenge1"
        Me.TextBoxHeilmittelMenge1.Size = New System.Drawing.Size(41, __iHMVTyp)
        Me.TextBoxHeilmittelMenge1.TabIndex = 0
        Me.TextBoxHeilmittelMenge1.Tag = "0"
        Me.SuperValidatorCheckHMMenge1.SetValidator1(Me.TextBoxHeilmittelMenge1, Me.RequiredFieldValidator7)
        Me.SuperValidatorSave.SetValidator2(Me.TextBoxHeilmittelMenge1, Me.RequiredFieldValidator14)
        '
        'TextBoxHeilmittelAnzahlWoche1
        '
        Me.TextBoxHeilmittelAnzahlWoche1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelAnzahlWoche1.Location = New System.Drawing.Point(6, 122)
        Me.TextBoxHeilmittelAnzahlWoche1.Name = "TextBoxHeilmittelAnzahlWoche1"
        Me.TextBoxHeilmittelAnzahlWoche1.Size = New System.Drawing.Size(59, __iHMVTyp)
        Me.TextBoxHeilmittelAnzahlWoche1.TabIndex = 3
        '
        'GroupPanelDiagnose
        '
        Me.GroupPanelDiagnose.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanelDiagnose.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanelDiagnose.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxBehandlungsbegin)
        Me.GroupPanelDiagnose.Controls.Add(LabelBehandlungsbeginn)
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxRezeptDatum)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label12)
        Me.GroupPanelDiagnose.Controls.Add(Me.UcArztSelector1)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label9)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label10)
        '
        '
        '
        Me.GroupPanelDiagnose.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanelDiagnose.Location = New System.Drawing.Point(12, 749)
        Me.GroupPanelDiagnose.Name = "GroupPanelDiagnose"
        Me.GroupPanelDiagnose.Size = New System.Drawing.Size(749, 111)
        '
        '
        '
        Me.GroupPanelDiagnose.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelDiagnose.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelDiagnose.Style.BackColorGradientAngle = 90
        Me.GroupPanelDiagnose.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
        Me.GroupPanelDiagnose.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderBottomWidth = 1
        Me.GroupPanelDiagnose.Style.BorderColor = System.Drawing.Color.Black
        Me.GroupPanelDiagnose.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderLeftWidth = 1
        Me.GroupPanelDiagnose.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderRightWidth = 1
        Me.GroupPanelDiagnose.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderTopWidth = 1
        Me.GroupPanelDiagnose.Style.CornerDiameter = 4
        Me.GroupPanelDiagnose.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelDiagnose.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanelDiagnose.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanelDiagnose.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanelDiagnose.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanelDiagnose.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelDiagnose.TabIndex = 127
        '
        'TextBoxBehandlungsbegin
        '
        '
        '
        '
        Me.TextBoxBehandlungsbegin.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TextBoxBehandlungsbegin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxBehandlungsbegin.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.TextBoxBehandlungsbegin.ButtonDropDown.Visible = True
        Me.TextBoxBehandlungsbegin.IsPopupCalendarOpen = False
        Me.TextBoxBehandlungsbegin.Location = New System.Drawing.Point(7, 21)
        '
        '
        '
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
        Me.TextBoxBehandlungsbegin.Size = New System.Drawing.Size(122, __iHMVTyp)
        Me.TextBoxBehandlungsbegin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TextBoxBehandlungsbegin.TabIndex = 1
        '
        'TextBoxRezeptDatum
        '
        '
        '
        '
        Me.TextBoxRezeptDatum.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.TextBoxRezeptDatum.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxRezeptDatum.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.TextBoxRezeptDatum.ButtonDropDown.Visible = True
        Me.TextBoxRezeptDatum.IsPopupCalendarOpen = False
        Me.TextBoxRezeptDatum.Location = New System.Drawing.Point(563, 21)
        '
        '
        '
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
        Me.TextBoxRezeptDatum.Size = New System.Drawing.Size(122, __iHMVTyp)
        Me.TextBoxRezeptDatum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.TextBoxRezeptDatum.TabIndex = 2
        Me.SuperValidatorSave.SetValidator1(Me.TextBoxRezeptDatum, Me.RequiredFieldValidator15)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(562, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Datum"
        '
        'UcArztSelector1
        '
        Me.UcArztSelector1.BackColor = System.Drawing.SystemColors.Window
        Me.UcArztSelector1.BetrstaettenNr = Nothing
        Me.UcArztSelector1.Location = New System.Drawing.Point(250, 17)
        Me.UcArztSelector1.Nachname = Nothing
        Me.UcArztSelector1.Name = "UcArztSelector1"
        Me.UcArztSelector1.Size = New System.Drawing.Size(224, 24)
        Me.UcArztSelector1.TabIndex = 149
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(250, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Beh. Arzt"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(406, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Betriebst.Nr.:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(824, 461)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 13)
        Me.Label39.TabIndex = 126
        Me.Label39.Text = "Belegnummer"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(824, 422)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 13)
        Me.Label56.TabIndex = 125
        Me.Label56.Text = "Rechnungsnummer"
        '
        'TextBoxXBelegnummer
        '
        '
        '
        '
        Me.TextBoxXBelegnummer.BackColor = System.Drawing.Color.White
        Me.TextBoxXBelegnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXBelegnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBelegnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBelegnummer.Enabled = False
        Me.TextBoxXBelegnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBelegnummer.Location = New System.Drawing.Point(827, 477)
        Me.TextBoxXBelegnummer.Name = "TextBoxXBelegnummer"
        Me.TextBoxXBelegnummer.PreventEnterBeep = True
        Me.TextBoxXBelegnummer.Size = New System.Drawing.Size(387, __iHMVTyp)
        Me.TextBoxXBelegnummer.TabIndex = 108
        Me.TextBoxXBelegnummer.WatermarkText = "Wird erzeugt"
        '
        'TextBoxXRechnungsnummer
        '
        '
        '
        '
        Me.TextBoxXRechnungsnummer.BackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungsnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungsnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungsnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungsnummer.Enabled = False
        Me.TextBoxXRechnungsnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungsnummer.Location = New System.Drawing.Point(827, 438)
        Me.TextBoxXRechnungsnummer.Name = "TextBoxXRechnungsnummer"
        Me.TextBoxXRechnungsnummer.PreventEnterBeep = True
        Me.TextBoxXRechnungsnummer.Size = New System.Drawing.Size(387, __iHMVTyp)
        Me.TextBoxXRechnungsnummer.TabIndex = 107
        Me.TextBoxXRechnungsnummer.WatermarkText = "Wird erzeugt"
        '
        'GroupBoxPatientArzt
        '
        Me.GroupBoxPatientArzt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupBoxPatientArzt.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPatientArzt.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupBoxPatientArzt.Controls.Add(Me.DateTimeInputUnfalltag)
        Me.GroupBoxPatientArzt.Controls.Add(Label2)
        Me.GroupBoxPatientArzt.Controls.Add(Me.GroupBox2)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxXSelectBG)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label57)
        Me.GroupBoxPatientArzt.Controls.Add(Me.UcPatientSelector1)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label4)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label16)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label8)
        Me.GroupBoxPatientArzt.Controls.Add(Me.Label22)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxDiagnose)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_GebDatum)
        Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxBemerkung)
        '
        '
        '
        Me.GroupBoxPatientArzt.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupBoxPatientArzt.Location = New System.Drawing.Point(12, 51)
        Me.GroupBoxPatientArzt.Name = "GroupBoxPatientArzt"
        Me.GroupBoxPatientArzt.Size = New System.Drawing.Size(749, 356)
        '
        '
        '
        Me.GroupBoxPatientArzt.Style.BackColor = System.Drawing.Color.White
        Me.GroupBoxPatientArzt.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupBoxPatientArzt.Style.BackColorGradientAngle = 90
        Me.GroupBoxPatientArzt.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
        Me.GroupBoxPatientArzt.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupBoxPatientArzt.Style.BorderBottomWidth = 1
        Me.GroupBoxPatientArzt.Style.BorderColor = System.Drawing.Color.Black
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
        'DateTimeInputUnfalltag
        '
        '
        '
        '
        Me.DateTimeInputUnfalltag.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputUnfalltag.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputUnfalltag.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputUnfalltag.ButtonDropDown.Visible = True
        Me.DateTimeInputUnfalltag.IsPopupCalendarOpen = False
        Me.DateTimeInputUnfalltag.Location = New System.Drawing.Point(6, 165)
        '
        '
        '
        '
        '
        '
        Me.DateTimeInputUnfalltag.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInputUnfalltag.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputUnfalltag.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputUnfalltag.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputUnfalltag.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputUnfalltag.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
        Me.DateTimeInputUnfalltag.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputUnfalltag.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputUnfalltag.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInputUnfalltag.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputUnfalltag.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputUnfalltag.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputUnfalltag.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputUnfalltag.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputUnfalltag.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputUnfalltag.Name = "DateTimeInputUnfalltag"
        Me.DateTimeInputUnfalltag.Size = New System.Drawing.Size(122, __iHMVTyp)
        Me.DateTimeInputUnfalltag.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInputUnfalltag.TabIndex = 174
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TextBox_Kasse)
        Me.GroupBox2.Controls.Add(Me.CheckBoxGebPflichtig)
        Me.GroupBox2.Controls.Add(Me.TextBoxKasseIK)
        Me.GroupBox2.Controls.Add(Me.TextBox_VersNr)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.CheckBoxGebFrei)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TextBox_Status)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 239)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(441, 106)
        Me.GroupBox2.TabIndex = 173
        Me.GroupBox2.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Gainsboro
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 9)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 13)
        Me.Label23.TabIndex = 150
        Me.Label23.Text = "Krankenkasse"
        '
        'TextBox_Kasse
        '
        Me.TextBox_Kasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Kasse.Location = New System.Drawing.Point(6, 25)
        Me.TextBox_Kasse.Name = "TextBox_Kasse"
        Me.TextBox_Kasse.ReadOnly = True
        Me.TextBox_Kasse.Size = New System.Drawing.Size(315, __iHMVTyp)
        Me.TextBox_Kasse.TabIndex = 7
        '
        'CheckBoxGebPflichtig
        '
        Me.CheckBoxGebPflichtig.AutoSize = True
        Me.CheckBoxGebPflichtig.Location = New System.Drawing.Point(411, 68)
        Me.CheckBoxGebPflichtig.Name = "CheckBoxGebPflichtig"
        Me.CheckBoxGebPflichtig.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGebPflichtig.TabIndex = 52
        Me.CheckBoxGebPflichtig.UseVisualStyleBackColor = True
        '
        'TextBoxKasseIK
        '
        Me.TextBoxKasseIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxKasseIK.Location = New System.Drawing.Point(6, 64)
        Me.TextBoxKasseIK.Name = "TextBoxKasseIK"
        Me.TextBoxKasseIK.ReadOnly = True
        Me.TextBoxKasseIK.Size = New System.Drawing.Size(119, __iHMVTyp)
        Me.TextBoxKasseIK.TabIndex = 45
        '
        'TextBox_VersNr
        '
        Me.TextBox_VersNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_VersNr.Location = New System.Drawing.Point(131, 64)
        Me.TextBox_VersNr.Name = "TextBox_VersNr"
        Me.TextBox_VersNr.ReadOnly = True
        Me.TextBox_VersNr.Size = New System.Drawing.Size(100, __iHMVTyp)
        Me.TextBox_VersNr.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gainsboro
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(128, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Versicherten-Nr:"
        '
        'CheckBoxGebFrei
        '
        Me.CheckBoxGebFrei.AutoSize = True
        Me.CheckBoxGebFrei.Location = New System.Drawing.Point(411, 29)
        Me.CheckBoxGebFrei.Name = "CheckBoxGebFrei"
        Me.CheckBoxGebFrei.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxGebFrei.TabIndex = 51
        Me.CheckBoxGebFrei.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Gainsboro
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(234, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Status"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(337, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "Geb.Frei"
        '
        'TextBox_Status
        '
        Me.TextBox_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Status.Location = New System.Drawing.Point(237, 64)
        Me.TextBox_Status.Name = "TextBox_Status"
        Me.TextBox_Status.ReadOnly = True
        Me.TextBox_Status.Size = New System.Drawing.Size(85, __iHMVTyp)
        Me.TextBox_Status.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Kassen-Nr."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(337, 68)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 13)
        Me.Label21.TabIndex = 48
        Me.Label21.Text = "Geb.Pflichtig"
        '
        'TextBoxXSelectBG
        '
        '
        '
        '
        Me.TextBoxXSelectBG.BackColor = System.Drawing.Color.White
        Me.TextBoxXSelectBG.Border.Class = "TextBoxBorder"
        Me.TextBoxXSelectBG.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXSelectBG.ButtonCustom.Visible = True
        Me.TextBoxXSelectBG.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXSelectBG.FocusHighlightEnabled = True
        Me.TextBoxXSelectBG.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXSelectBG.Location = New System.Drawing.Point(6, 30)
        Me.TextBoxXSelectBG.Name = "TextBoxXSelectBG"
        Me.TextBoxXSelectBG.PreventEnterBeep = True
        Me.TextBoxXSelectBG.Size = New System.Drawing.Size(382, __iHMVTyp)
        Me.TextBoxXSelectBG.TabIndex = 152
        Me.TextBoxXSelectBG.WatermarkText = "Unfallversicherungsträger --->"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(4, 98)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(722, 13)
        Me.Label57.TabIndex = 151
        Me.Label57.Text = "Unfallbetrieb (Bezeichnung bzw. Name und Anschrift des Arbeitgebers, der Kindert" & _
    "ageseinrichtung, der Schule oder Hochschule, des Pflegebedürftigen)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'UcPatientSelector1
        '
        Me.UcPatientSelector1.BackColor = System.Drawing.SystemColors.Window
        Me.UcPatientSelector1.Location = New System.Drawing.Point(6, 69)
        Me.UcPatientSelector1.Nachname = Nothing
        Me.UcPatientSelector1.Name = "UcPatientSelector1"
        Me.UcPatientSelector1.Size = New System.Drawing.Size(323, 32)
        Me.UcPatientSelector1.TabIndex = 149
        Me.UcPatientSelector1.Vorname = Nothing
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(331, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Geb.-Datum:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(293, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Diagnose:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(4, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(127, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Unfallversicherungsträger"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(4, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(165, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Name, Vorname des Versicherten"
        '
        'TextBoxDiagnose
        '
        Me.TextBoxDiagnose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDiagnose.Location = New System.Drawing.Point(296, 156)
        Me.TextBoxDiagnose.MaxLength = 200
        Me.TextBoxDiagnose.Multiline = True
        Me.TextBoxDiagnose.Name = "TextBoxDiagnose"
        Me.TextBoxDiagnose.Size = New System.Drawing.Size(430, 51)
        Me.TextBoxDiagnose.TabIndex = 1
        Me.SuperValidatorSave.SetValidator1(Me.TextBoxDiagnose, Me.RequiredFieldValidator12)
        '
        'TextBox_GebDatum
        '
        Me.TextBox_GebDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_GebDatum.Location = New System.Drawing.Point(334, 72)
        Me.TextBox_GebDatum.Name = "TextBox_GebDatum"
        Me.TextBox_GebDatum.ReadOnly = True
        Me.TextBox_GebDatum.Size = New System.Drawing.Size(158, __iHMVTyp)
        Me.TextBox_GebDatum.TabIndex = 3
        '
        'TextBoxBemerkung
        '
        Me.TextBoxBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBemerkung.Location = New System.Drawing.Point(6, 113)
        Me.TextBoxBemerkung.MaxLength = 200
        Me.TextBoxBemerkung.Name = "TextBoxBemerkung"
        Me.TextBoxBemerkung.Size = New System.Drawing.Size(719, __iHMVTyp)
        Me.TextBoxBemerkung.TabIndex = 150
        Me.SuperValidatorSave.SetValidator1(Me.TextBoxBemerkung, Me.RequiredFieldValidator13)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 24)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Verordnung"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonErster, Me.ToolStripButtonVorheriger, Me.ToolStripSeparator2, Me.ToolStripTextBoxCount, Me.ToolStripLabelGesamt, Me.ToolStripSeparator3, Me.ToolStripButtonNaechster, Me.ToolStripButtonLetzter, Me.ToolStripSeparator1, Me.ToolStripButtonNeueVerordnung1, Me.ToolStripButtonSpeichern1, Me.ToolStripButtonBearbeiten1, Me.ToolStripButtonBearbeitenAbbrechen1, Me.ToolStripButtonLoeschen1, Me.ToolStripButtonBedrucken, Me.ToolStripButtonReload, Me.ToolStripButtonHMVCheck})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1584, 25)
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
        Me.ToolStripButtonBedrucken.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BarcodeToolStripMenuItem})
        Me.ToolStripButtonBedrucken.Image = My.Resources.Resources.printer70
        Me.ToolStripButtonBedrucken.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBedrucken.Name = "ToolStripButtonBedrucken"
        Me.ToolStripButtonBedrucken.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripButtonBedrucken.Text = "Rezept bedrucken"
        '
        'BarcodeToolStripMenuItem
        '
        Me.BarcodeToolStripMenuItem.Name = "BarcodeToolStripMenuItem"
        Me.BarcodeToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.BarcodeToolStripMenuItem.Text = "Barcode"
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripButtonReload.Text = "Neu laden"
        '
        'ToolStripButtonHMVCheck
        '
        Me.ToolStripButtonHMVCheck.Image = My.Resources.Resources.check_box
        Me.ToolStripButtonHMVCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHMVCheck.Name = "ToolStripButtonHMVCheck"
        Me.ToolStripButtonHMVCheck.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripButtonHMVCheck.Text = "Verordnung prüfen"
        '
        'SuperValidatorCheckPatient
        '
        Me.SuperValidatorCheckPatient.ContainerControl = Me
        Me.SuperValidatorCheckPatient.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidatorCheckPatient.Highlighter = Me.Highlighter1
        Me.SuperValidatorCheckPatient.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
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
        'RequiredFieldValidator13
        '
        Me.RequiredFieldValidator13.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator13.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator12
        '
        Me.RequiredFieldValidator12.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator12.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'RequiredFieldValidator19
        '
        Me.RequiredFieldValidator19.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator19.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'RequiredFieldValidator22
        '
        Me.RequiredFieldValidator22.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator22.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'DataSetUCPatientenSelector1
        '
        Me.DataSetUCPatientenSelector1.DataSetName = "DataSetUCPatientenSelector"
        Me.DataSetUCPatientenSelector1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormHMVBVG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1584, 1045)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormHMVBVG"
        Me.Tag = "FormHMVBGV"
        Me.Text = "HMV DGUV"
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.PerformLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBarCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanelHeilmittel.ResumeLayout(False)
        Me.GroupPanelHeilmittel.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TextBoxEPreis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreisHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreisHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreisHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreisHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxEPreis2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxZuzahlg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxGPreis1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHMDelete2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPanelDiagnose.ResumeLayout(False)
        Me.GroupPanelDiagnose.PerformLayout()
        CType(Me.TextBoxBehandlungsbegin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBoxRezeptDatum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPatientArzt.ResumeLayout(False)
        Me.GroupBoxPatientArzt.PerformLayout()
        CType(Me.DateTimeInputUnfalltag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetUCPatientenSelector1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
