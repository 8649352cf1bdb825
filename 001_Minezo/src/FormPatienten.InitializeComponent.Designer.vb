Partial Class FormPatienten
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Satz_NrLabel As System.Windows.Forms.Label
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim GeborenLabel As System.Windows.Forms.Label
        Dim StraßeLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim FreiLabel As System.Windows.Forms.Label
        Dim KasseLabel As System.Windows.Forms.Label
        Dim MitgliedsnrLabel As System.Windows.Forms.Label
        Dim Rg_EmpfLabel As System.Windows.Forms.Label
        Dim Anrede_2Label As System.Windows.Forms.Label
        Dim Nachname_2Label As System.Windows.Forms.Label
        Dim Vorname_2Label As System.Windows.Forms.Label
        Dim Straße_2Label As System.Windows.Forms.Label
        Dim PLZ_2Label As System.Windows.Forms.Label
        Dim Ort_2Label As System.Windows.Forms.Label
        Dim AngehoerLabel As System.Windows.Forms.Label
        Dim Ost_WestLabel As System.Windows.Forms.Label
        Dim befreit_abLabel As System.Windows.Forms.Label
        Dim HandyLabel As System.Windows.Forms.Label
        Dim EMailLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim Telefon_2Label As System.Windows.Forms.Label
        Dim Handy_2Label As System.Windows.Forms.Label
        Dim EMail_2Label As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim GeschlechtLabel As System.Windows.Forms.Label
        Dim TherapeutLabel As System.Windows.Forms.Label
        Dim PrivatpatientLabel As System.Windows.Forms.Label
        Dim AnschreibenLabel As System.Windows.Forms.Label
        Dim Anschreiben_2Label As System.Windows.Forms.Label
        Dim KasseLabel1 As System.Windows.Forms.Label
        Dim ReminderLabel As System.Windows.Forms.Label
        Dim GridColoredCellStyle1 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle2 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle3 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle4 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle5 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle6 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle7 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle8 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle9 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle10 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle11 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle12 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle13 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle14 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle15 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle16 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle17 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim GridColoredCellStyle18 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPatienten))
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn39 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn15 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn31 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn11 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn12 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn27 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn26 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn10 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn36 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn14 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn16 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn17 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn18 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn19 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn20 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn21 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn22 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn28 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn29 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn30 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn32 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn33 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn34 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn35 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn37 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.PatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.EMail_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Handy_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Telefon_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ComboBoxExTherapeut = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnevan32DataSet = New Minezo.Jalnevan32DataSet()
        Me.ComboBoxExRechtskreis = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VRechtskreisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxExFrei = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VFreiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComboBoxExStatus = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VStatusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelVerbleibend = New System.Windows.Forms.Label()
        Me.BemerkungRichTextBoxEx = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.EMailTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HandyTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.KrankenkassenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Satz_NrTextBox = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonPatientenKartei = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonVerordnungenAnzeigen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonListeExportieren = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonListeImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDatencheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCopy = New System.Windows.Forms.ToolStripButton()
        Me.PatientenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PatientenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.PatientenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.KrankenkassenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.GeborenDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.RequiredFieldValidator10 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.VornameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator9 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.NachnameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.KasseTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator11 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator7 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator5 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidator2 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator8 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.GridColumn38 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.VStatusTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.VStatusTableAdapter()
        Me.VFreiTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.VFreiTableAdapter()
        Me.VRechtskreisTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.VRechtskreisTableAdapter()
        Me.BenutzerTableAdapter = New Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter()
        Me.SuperValidatorVersicherung = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator15 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator14 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator13 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter3 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.MitgliedsnrTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator12 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.LayoutControl1 = New DevComponents.DotNetBar.Layout.LayoutControl()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ReminderNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.GeschlechtComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ButtonXTherapeutDefault = New DevComponents.DotNetBar.ButtonX()
        Me.AnschreibenTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TelefonTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.OrtTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PLZTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StrasseTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AnredeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Befreit_abDateTimeInput = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.IKKostentrTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ComboBoxExKasse = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.PrivatpatientCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Anschreiben_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AngehoerTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Ort_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PLZ_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Strasse_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Vorname_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Nachname_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Anrede_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LayoutControlItem1 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelZuzahlungAutomatisch = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ERGO322014DataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperValidatorBefreitab = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator16 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter4 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.HighlighterCheckBefreiung = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorRegExLeerzeichenAnfang = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RegularExpressionValidator1 = New DevComponents.DotNetBar.Validator.RegularExpressionValidator()
        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter5 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorRegExLeerzeichenEnde = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RegularExpressionValidator2 = New DevComponents.DotNetBar.Validator.RegularExpressionValidator()
        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter6 = New DevComponents.DotNetBar.Validator.Highlighter()
        Satz_NrLabel = New System.Windows.Forms.Label()
        AnredeLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        GeborenLabel = New System.Windows.Forms.Label()
        StraßeLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        StatusLabel = New System.Windows.Forms.Label()
        FreiLabel = New System.Windows.Forms.Label()
        KasseLabel = New System.Windows.Forms.Label()
        MitgliedsnrLabel = New System.Windows.Forms.Label()
        Rg_EmpfLabel = New System.Windows.Forms.Label()
        Anrede_2Label = New System.Windows.Forms.Label()
        Nachname_2Label = New System.Windows.Forms.Label()
        Vorname_2Label = New System.Windows.Forms.Label()
        Straße_2Label = New System.Windows.Forms.Label()
        PLZ_2Label = New System.Windows.Forms.Label()
        Ort_2Label = New System.Windows.Forms.Label()
        AngehoerLabel = New System.Windows.Forms.Label()
        Ost_WestLabel = New System.Windows.Forms.Label()
        befreit_abLabel = New System.Windows.Forms.Label()
        HandyLabel = New System.Windows.Forms.Label()
        EMailLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        Telefon_2Label = New System.Windows.Forms.Label()
        Handy_2Label = New System.Windows.Forms.Label()
        EMail_2Label = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        GeschlechtLabel = New System.Windows.Forms.Label()
        TherapeutLabel = New System.Windows.Forms.Label()
        PrivatpatientLabel = New System.Windows.Forms.Label()
        AnschreibenLabel = New System.Windows.Forms.Label()
        Anschreiben_2Label = New System.Windows.Forms.Label()
        KasseLabel1 = New System.Windows.Forms.Label()
        ReminderLabel = New System.Windows.Forms.Label()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VRechtskreisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFreiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VStatusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PatientenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PatientenBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GeborenDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        CType(Me.ReminderNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel3.SuspendLayout()
        CType(Me.Befreit_abDateTimeInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ERGO322014DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Satz_NrLabel
        '
        Satz_NrLabel.AutoSize = True
        Satz_NrLabel.BackColor = System.Drawing.SystemColors.Window
        Satz_NrLabel.Location = New System.Drawing.Point(14, 37)
        Satz_NrLabel.Name = "Satz_NrLabel"
        Satz_NrLabel.Size = New System.Drawing.Size(60, 13)
        Satz_NrLabel.TabIndex = 0
        Satz_NrLabel.Text = "Patient Nr.:"
        '
        'AnredeLabel
        '
        AnredeLabel.AutoSize = True
        AnredeLabel.BackColor = System.Drawing.SystemColors.Window
        AnredeLabel.Location = New System.Drawing.Point(14, 63)
        AnredeLabel.Name = "AnredeLabel"
        AnredeLabel.Size = New System.Drawing.Size(44, 13)
        AnredeLabel.TabIndex = 2
        AnredeLabel.Text = "Anrede:"
        '
        'NachnameLabel
        '
        NachnameLabel.AutoSize = True
        NachnameLabel.BackColor = System.Drawing.SystemColors.Window
        NachnameLabel.Location = New System.Drawing.Point(14, 115)
        NachnameLabel.Name = "NachnameLabel"
        NachnameLabel.Size = New System.Drawing.Size(62, 13)
        NachnameLabel.TabIndex = 4
        NachnameLabel.Text = "Nachname:"
        '
        'VornameLabel
        '
        VornameLabel.AutoSize = True
        VornameLabel.BackColor = System.Drawing.SystemColors.Window
        VornameLabel.Location = New System.Drawing.Point(14, 141)
        VornameLabel.Name = "VornameLabel"
        VornameLabel.Size = New System.Drawing.Size(52, 13)
        VornameLabel.TabIndex = 6
        VornameLabel.Text = "Vorname:"
        '
        'GeborenLabel
        '
        GeborenLabel.AutoSize = True
        GeborenLabel.BackColor = System.Drawing.SystemColors.Window
        GeborenLabel.Location = New System.Drawing.Point(14, 193)
        GeborenLabel.Name = "GeborenLabel"
        GeborenLabel.Size = New System.Drawing.Size(66, 13)
        GeborenLabel.TabIndex = 8
        GeborenLabel.Text = "geboren am:"
        '
        'StraßeLabel
        '
        StraßeLabel.AutoSize = True
        StraßeLabel.BackColor = System.Drawing.SystemColors.Window
        StraßeLabel.Location = New System.Drawing.Point(14, 219)
        StraßeLabel.Name = "StraßeLabel"
        StraßeLabel.Size = New System.Drawing.Size(45, 13)
        StraßeLabel.TabIndex = 10
        StraßeLabel.Text = "Strasse:"
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.BackColor = System.Drawing.SystemColors.Window
        PLZLabel.Location = New System.Drawing.Point(14, 245)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(30, 13)
        PLZLabel.TabIndex = 12
        PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.BackColor = System.Drawing.SystemColors.Window
        OrtLabel.Location = New System.Drawing.Point(14, 271)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(24, 13)
        OrtLabel.TabIndex = 14
        OrtLabel.Text = "Ort:"
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.BackColor = System.Drawing.SystemColors.Window
        TelefonLabel.Location = New System.Drawing.Point(14, 297)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(46, 13)
        TelefonLabel.TabIndex = 16
        TelefonLabel.Text = "Telefon:"
        '
        'StatusLabel
        '
        StatusLabel.AutoSize = True
        StatusLabel.BackColor = System.Drawing.SystemColors.Window
        StatusLabel.Location = New System.Drawing.Point(13, 175)
        StatusLabel.Name = "StatusLabel"
        StatusLabel.Size = New System.Drawing.Size(40, 13)
        StatusLabel.TabIndex = 18
        StatusLabel.Text = "Status:"
        '
        'FreiLabel
        '
        FreiLabel.AutoSize = True
        FreiLabel.BackColor = System.Drawing.SystemColors.Window
        FreiLabel.Location = New System.Drawing.Point(190, 175)
        FreiLabel.Name = "FreiLabel"
        FreiLabel.Size = New System.Drawing.Size(60, 13)
        FreiLabel.TabIndex = 20
        FreiLabel.Text = "Zuzahlung:"
        '
        'KasseLabel
        '
        KasseLabel.AutoSize = True
        KasseLabel.BackColor = System.Drawing.SystemColors.Window
        KasseLabel.Location = New System.Drawing.Point(13, 62)
        KasseLabel.Name = "KasseLabel"
        KasseLabel.Size = New System.Drawing.Size(78, 13)
        KasseLabel.TabIndex = 22
        KasseLabel.Text = "Krankenkasse:"
        '
        'MitgliedsnrLabel
        '
        MitgliedsnrLabel.AutoSize = True
        MitgliedsnrLabel.BackColor = System.Drawing.SystemColors.Window
        MitgliedsnrLabel.Location = New System.Drawing.Point(13, 150)
        MitgliedsnrLabel.Name = "MitgliedsnrLabel"
        MitgliedsnrLabel.Size = New System.Drawing.Size(106, 13)
        MitgliedsnrLabel.TabIndex = 26
        MitgliedsnrLabel.Text = "Versichertennummer:"
        '
        'Rg_EmpfLabel
        '
        Rg_EmpfLabel.AutoSize = True
        Rg_EmpfLabel.BackColor = System.Drawing.SystemColors.Window
        Rg_EmpfLabel.Location = New System.Drawing.Point(14, 406)
        Rg_EmpfLabel.Name = "Rg_EmpfLabel"
        Rg_EmpfLabel.Size = New System.Drawing.Size(158, 13)
        Rg_EmpfLabel.TabIndex = 44
        Rg_EmpfLabel.Text = "Anderer Rechnungsempfänger :"
        '
        'Anrede_2Label
        '
        Anrede_2Label.AutoSize = True
        Anrede_2Label.BackColor = System.Drawing.SystemColors.Window
        Anrede_2Label.Location = New System.Drawing.Point(13, 37)
        Anrede_2Label.Name = "Anrede_2Label"
        Anrede_2Label.Size = New System.Drawing.Size(44, 13)
        Anrede_2Label.TabIndex = 46
        Anrede_2Label.Text = "Anrede:"
        '
        'Nachname_2Label
        '
        Nachname_2Label.AutoSize = True
        Nachname_2Label.BackColor = System.Drawing.SystemColors.Window
        Nachname_2Label.Location = New System.Drawing.Point(13, 89)
        Nachname_2Label.Name = "Nachname_2Label"
        Nachname_2Label.Size = New System.Drawing.Size(62, 13)
        Nachname_2Label.TabIndex = 48
        Nachname_2Label.Text = "Nachname:"
        '
        'Vorname_2Label
        '
        Vorname_2Label.AutoSize = True
        Vorname_2Label.BackColor = System.Drawing.SystemColors.Window
        Vorname_2Label.Location = New System.Drawing.Point(13, 115)
        Vorname_2Label.Name = "Vorname_2Label"
        Vorname_2Label.Size = New System.Drawing.Size(52, 13)
        Vorname_2Label.TabIndex = 50
        Vorname_2Label.Text = "Vorname:"
        '
        'Straße_2Label
        '
        Straße_2Label.AutoSize = True
        Straße_2Label.BackColor = System.Drawing.SystemColors.Window
        Straße_2Label.Location = New System.Drawing.Point(13, 141)
        Straße_2Label.Name = "Straße_2Label"
        Straße_2Label.Size = New System.Drawing.Size(45, 13)
        Straße_2Label.TabIndex = 52
        Straße_2Label.Text = "Strasse:"
        '
        'PLZ_2Label
        '
        PLZ_2Label.AutoSize = True
        PLZ_2Label.BackColor = System.Drawing.SystemColors.Window
        PLZ_2Label.Location = New System.Drawing.Point(13, 167)
        PLZ_2Label.Name = "PLZ_2Label"
        PLZ_2Label.Size = New System.Drawing.Size(30, 13)
        PLZ_2Label.TabIndex = 54
        PLZ_2Label.Text = "PLZ:"
        '
        'Ort_2Label
        '
        Ort_2Label.AutoSize = True
        Ort_2Label.BackColor = System.Drawing.SystemColors.Window
        Ort_2Label.Location = New System.Drawing.Point(13, 193)
        Ort_2Label.Name = "Ort_2Label"
        Ort_2Label.Size = New System.Drawing.Size(24, 13)
        Ort_2Label.TabIndex = 56
        Ort_2Label.Text = "Ort:"
        '
        'AngehoerLabel
        '
        AngehoerLabel.AutoSize = True
        AngehoerLabel.BackColor = System.Drawing.SystemColors.Window
        AngehoerLabel.Location = New System.Drawing.Point(13, 219)
        AngehoerLabel.Name = "AngehoerLabel"
        AngehoerLabel.Size = New System.Drawing.Size(56, 13)
        AngehoerLabel.TabIndex = 58
        AngehoerLabel.Text = "Angehoer:"
        '
        'Ost_WestLabel
        '
        Ost_WestLabel.AutoSize = True
        Ost_WestLabel.BackColor = System.Drawing.SystemColors.Window
        Ost_WestLabel.Location = New System.Drawing.Point(289, 175)
        Ost_WestLabel.Name = "Ost_WestLabel"
        Ost_WestLabel.Size = New System.Drawing.Size(54, 13)
        Ost_WestLabel.TabIndex = 60
        Ost_WestLabel.Text = "Ost West:"
        '
        'befreit_abLabel
        '
        befreit_abLabel.AutoSize = True
        befreit_abLabel.BackColor = System.Drawing.SystemColors.Window
        befreit_abLabel.Location = New System.Drawing.Point(13, 225)
        befreit_abLabel.Name = "Befreit_abLabel"
        befreit_abLabel.Size = New System.Drawing.Size(54, 13)
        befreit_abLabel.TabIndex = 70
        befreit_abLabel.Text = "befreit ab:"
        '
        'HandyLabel
        '
        HandyLabel.AutoSize = True
        HandyLabel.BackColor = System.Drawing.SystemColors.Window
        HandyLabel.Location = New System.Drawing.Point(14, 322)
        HandyLabel.Name = "HandyLabel"
        HandyLabel.Size = New System.Drawing.Size(41, 13)
        HandyLabel.TabIndex = 81
        HandyLabel.Text = "Handy:"
        '
        'EMailLabel
        '
        EMailLabel.AutoSize = True
        EMailLabel.BackColor = System.Drawing.SystemColors.Window
        EMailLabel.Location = New System.Drawing.Point(14, 350)
        EMailLabel.Name = "EMailLabel"
        EMailLabel.Size = New System.Drawing.Size(36, 13)
        EMailLabel.TabIndex = 82
        EMailLabel.Text = "EMail:"
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.BackColor = System.Drawing.SystemColors.Window
        BemerkungLabel.Location = New System.Drawing.Point(13, 257)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(158, 13)
        BemerkungLabel.TabIndex = 83
        BemerkungLabel.Text = "Bemerkung (max. 200 Zeichen):"
        '
        'Telefon_2Label
        '
        Telefon_2Label.AutoSize = True
        Telefon_2Label.BackColor = System.Drawing.SystemColors.Window
        Telefon_2Label.Location = New System.Drawing.Point(13, 244)
        Telefon_2Label.Name = "Telefon_2Label"
        Telefon_2Label.Size = New System.Drawing.Size(46, 13)
        Telefon_2Label.TabIndex = 59
        Telefon_2Label.Text = "Telefon:"
        '
        'Handy_2Label
        '
        Handy_2Label.AutoSize = True
        Handy_2Label.BackColor = System.Drawing.SystemColors.Window
        Handy_2Label.Location = New System.Drawing.Point(13, 270)
        Handy_2Label.Name = "Handy_2Label"
        Handy_2Label.Size = New System.Drawing.Size(41, 13)
        Handy_2Label.TabIndex = 60
        Handy_2Label.Text = "Handy:"
        '
        'EMail_2Label
        '
        EMail_2Label.AutoSize = True
        EMail_2Label.BackColor = System.Drawing.SystemColors.Window
        EMail_2Label.Location = New System.Drawing.Point(13, 296)
        EMail_2Label.Name = "EMail_2Label"
        EMail_2Label.Size = New System.Drawing.Size(36, 13)
        EMail_2Label.TabIndex = 61
        EMail_2Label.Text = "EMail:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.SystemColors.Window
        Label1.Location = New System.Drawing.Point(13, 89)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(83, 13)
        Label1.TabIndex = 87
        Label1.Text = "Kostenträger IK:"
        '
        'GeschlechtLabel
        '
        GeschlechtLabel.AutoSize = True
        GeschlechtLabel.BackColor = System.Drawing.SystemColors.Window
        GeschlechtLabel.Location = New System.Drawing.Point(14, 166)
        GeschlechtLabel.Name = "GeschlechtLabel"
        GeschlechtLabel.Size = New System.Drawing.Size(64, 13)
        GeschlechtLabel.TabIndex = 84
        GeschlechtLabel.Text = "Geschlecht:"
        '
        'TherapeutLabel
        '
        TherapeutLabel.AutoSize = True
        TherapeutLabel.BackColor = System.Drawing.SystemColors.Window
        TherapeutLabel.Location = New System.Drawing.Point(14, 375)
        TherapeutLabel.Name = "TherapeutLabel"
        TherapeutLabel.Size = New System.Drawing.Size(59, 13)
        TherapeutLabel.TabIndex = 84
        TherapeutLabel.Text = "Therapeut:"
        '
        'PrivatpatientLabel
        '
        PrivatpatientLabel.AutoSize = True
        PrivatpatientLabel.BackColor = System.Drawing.SystemColors.Window
        PrivatpatientLabel.Location = New System.Drawing.Point(10, 121)
        PrivatpatientLabel.Name = "PrivatpatientLabel"
        PrivatpatientLabel.Size = New System.Drawing.Size(196, 13)
        PrivatpatientLabel.TabIndex = 87
        PrivatpatientLabel.Text = "Privatpatient (wird automatisch ermittelt):"
        '
        'AnschreibenLabel
        '
        AnschreibenLabel.AutoSize = True
        AnschreibenLabel.BackColor = System.Drawing.SystemColors.Window
        AnschreibenLabel.Location = New System.Drawing.Point(14, 88)
        AnschreibenLabel.Name = "AnschreibenLabel"
        AnschreibenLabel.Size = New System.Drawing.Size(69, 13)
        AnschreibenLabel.TabIndex = 84
        AnschreibenLabel.Text = "Anschreiben:"
        '
        'Anschreiben_2Label
        '
        Anschreiben_2Label.AutoSize = True
        Anschreiben_2Label.BackColor = System.Drawing.SystemColors.Window
        Anschreiben_2Label.Location = New System.Drawing.Point(13, 62)
        Anschreiben_2Label.Name = "Anschreiben_2Label"
        Anschreiben_2Label.Size = New System.Drawing.Size(69, 13)
        Anschreiben_2Label.TabIndex = 61
        Anschreiben_2Label.Text = "Anschreiben:"
        '
        'KasseLabel1
        '
        KasseLabel1.AutoSize = True
        KasseLabel1.BackColor = System.Drawing.SystemColors.Window
        KasseLabel1.Location = New System.Drawing.Point(13, 36)
        KasseLabel1.Name = "KasseLabel1"
        KasseLabel1.Size = New System.Drawing.Size(88, 13)
        KasseLabel1.TabIndex = 90
        KasseLabel1.Text = "Krankenkasse IK"
        '
        'ReminderLabel
        '
        ReminderLabel.AutoSize = True
        ReminderLabel.Location = New System.Drawing.Point(90, 426)
        ReminderLabel.Name = "ReminderLabel"
        ReminderLabel.Size = New System.Drawing.Size(55, 13)
        ReminderLabel.TabIndex = 85
        ReminderLabel.Text = "Reminder:"
        ReminderLabel.Visible = False
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SuperGridControl1.DefaultVisualStyles.FilterColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.DefaultVisualStyles.FilterColumnHeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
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
        Me.SuperGridControl1.PrimaryGrid.ActiveRowIndicatorStyle = DevComponents.DotNetBar.SuperGrid.ActiveRowIndicatorStyle.Both
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn39)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn15)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn31)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn11)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn12)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn27)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn26)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn25)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn9)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn10)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn36)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn14)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn16)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn17)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn18)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn19)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn20)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn21)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn22)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn23)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn24)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn28)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn29)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn30)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn32)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn33)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn34)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn35)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn37)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.PatientenBindingSource
        GridColoredCellStyle1.Color1 = System.Drawing.Color.LavenderBlush
        GridColoredCellStyle1.Color2 = System.Drawing.Color.LavenderBlush
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background = GridColoredCellStyle1
        GridColoredCellStyle2.Color1 = System.Drawing.Color.Teal
        GridColoredCellStyle2.Color2 = System.Drawing.Color.Teal
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.RowStyles.Selected.Background = GridColoredCellStyle2
        Me.SuperGridControl1.PrimaryGrid.EnableColumnFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableRowFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.ShowPanelFilterExpr = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.PrimaryGrid.FilterExpr = ""
        Me.SuperGridControl1.PrimaryGrid.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.Wildcards
        Me.SuperGridControl1.PrimaryGrid.FrozenColumnCount = 5
        Me.SuperGridControl1.Size = New System.Drawing.Size(1354, 115)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "Satz_Nr"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn1.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn1.HeaderText = "Satz_Nr"
        Me.GridColumn1.Name = "Satz_Nr"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Anrede"
        Me.GridColumn2.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn2.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn2.HeaderText = "Anrede"
        Me.GridColumn2.Name = "Anrede"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Nachname"
        Me.GridColumn3.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn3.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn3.HeaderText = "Nachname"
        Me.GridColumn3.Name = "Nachname"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "Vorname"
        Me.GridColumn4.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn4.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn4.HeaderText = "Vorname"
        Me.GridColumn4.Name = "Vorname"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "geboren"
        Me.GridColumn5.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn5.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn5.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn5.HeaderText = "geboren"
        Me.GridColumn5.Name = "geboren"
        '
        'GridColumn39
        '
        Me.GridColumn39.DataPropertyName = "Privatpatient"
        Me.GridColumn39.DefaultNewRowCellValue = "False"
        Me.GridColumn39.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn39.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn39.HeaderText = "Privatpatient"
        Me.GridColumn39.Name = "Privatpatient"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Mitgliedsnr"
        Me.GridColumn15.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn15.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn15.HeaderText = "Mitgliedsnr"
        Me.GridColumn15.Name = "Mitgliedsnr"
        '
        'GridColumn31
        '
        Me.GridColumn31.DataPropertyName = "Geschlecht"
        Me.GridColumn31.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn31.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn31.HeaderText = "Geschlecht"
        Me.GridColumn31.Name = "Geschlecht"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Status"
        Me.GridColumn11.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn11.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn11.HeaderText = "Status"
        Me.GridColumn11.Name = "Status"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Frei"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn12.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn12.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn12.HeaderText = "Zuzahlungsbefreit"
        Me.GridColumn12.Name = "Frei"
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "befreit_ab"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn27.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn27.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn27.HeaderText = "befreit ab"
        Me.GridColumn27.Name = "befreit_ab"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Kasse"
        Me.GridColumn13.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn13.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn13.HeaderText = "Kasse"
        Me.GridColumn13.Name = "Kasse"
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "IKKostentr"
        Me.GridColumn26.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn26.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn26.HeaderText = "Kostenträger"
        Me.GridColumn26.Name = "IKKostentr"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Ost_West"
        Me.GridColumn25.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn25.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn25.HeaderText = "Rechtskreis"
        Me.GridColumn25.Name = "Ost_West"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Strasse"
        Me.GridColumn6.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn6.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn6.HeaderText = "Strasse"
        Me.GridColumn6.Name = "Strasse"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "PLZ"
        Me.GridColumn7.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn7.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn7.HeaderText = "PLZ"
        Me.GridColumn7.Name = "PLZ"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Ort"
        Me.GridColumn8.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn8.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn8.HeaderText = "Ort"
        Me.GridColumn8.Name = "Ort"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Telefon"
        Me.GridColumn9.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn9.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn9.HeaderText = "Telefon"
        Me.GridColumn9.Name = "Telefon"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Handy"
        Me.GridColumn10.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn10.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn10.HeaderText = "Handy"
        Me.GridColumn10.Name = "Handy"
        '
        'GridColumn36
        '
        Me.GridColumn36.DataPropertyName = "EMail"
        Me.GridColumn36.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn36.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn36.HeaderText = "EMail"
        Me.GridColumn36.Name = "EMail"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Bemerkung"
        Me.GridColumn14.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn14.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn14.HeaderText = "Bemerkung"
        Me.GridColumn14.Name = "Bemerkung"
        Me.GridColumn14.Visible = False
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Therapeut"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn16.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn16.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn16.HeaderText = "Mandant"
        Me.GridColumn16.Name = "Therapeut"
        '
        'GridColumn17
        '
        GridColoredCellStyle3.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn17.CellStyles.Default.Background = GridColoredCellStyle3
        Me.GridColumn17.DataPropertyName = "Rg_Empf"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn17.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn17.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn17.HeaderText = "anderer Rechnungsempfänger"
        Me.GridColumn17.Name = "Rg_Empf"
        '
        'GridColumn18
        '
        GridColoredCellStyle4.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn18.CellStyles.Default.Background = GridColoredCellStyle4
        Me.GridColumn18.DataPropertyName = "Anrede_2"
        Me.GridColumn18.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn18.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn18.HeaderText = "Rechnungsempfänger Anrede"
        Me.GridColumn18.Name = "Anrede_2"
        '
        'GridColumn19
        '
        GridColoredCellStyle5.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn19.CellStyles.Default.Background = GridColoredCellStyle5
        Me.GridColumn19.DataPropertyName = "Nachname_2"
        Me.GridColumn19.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn19.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn19.HeaderText = "Rechnungsempfänger Nachname"
        Me.GridColumn19.Name = "Nachname_2"
        '
        'GridColumn20
        '
        GridColoredCellStyle6.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn20.CellStyles.Default.Background = GridColoredCellStyle6
        Me.GridColumn20.DataPropertyName = "Vorname_2"
        Me.GridColumn20.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn20.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn20.HeaderText = "Rechnungsempfänger Vorname"
        Me.GridColumn20.Name = "Vorname_2"
        '
        'GridColumn21
        '
        GridColoredCellStyle7.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn21.CellStyles.Default.Background = GridColoredCellStyle7
        Me.GridColumn21.DataPropertyName = "Strasse_2"
        Me.GridColumn21.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn21.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn21.HeaderText = "Rechnungsempfänger Strasse"
        Me.GridColumn21.Name = "Strasse_2"
        '
        'GridColumn22
        '
        GridColoredCellStyle8.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn22.CellStyles.Default.Background = GridColoredCellStyle8
        Me.GridColumn22.DataPropertyName = "PLZ_2"
        Me.GridColumn22.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn22.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn22.HeaderText = "Rechnungsempfänger PLZ"
        Me.GridColumn22.Name = "PLZ_2"
        '
        'GridColumn23
        '
        GridColoredCellStyle9.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn23.CellStyles.Default.Background = GridColoredCellStyle9
        Me.GridColumn23.DataPropertyName = "Ort_2"
        Me.GridColumn23.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn23.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn23.HeaderText = "Rechnungsempfänger Ort"
        Me.GridColumn23.Name = "Ort_2"
        '
        'GridColumn24
        '
        GridColoredCellStyle10.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn24.CellStyles.Default.Background = GridColoredCellStyle10
        Me.GridColumn24.DataPropertyName = "Angehoer"
        Me.GridColumn24.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn24.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn24.HeaderText = "Rechnung Angehöriger"
        Me.GridColumn24.Name = "Angehoer"
        Me.GridColumn24.Visible = False
        '
        'GridColumn28
        '
        GridColoredCellStyle11.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn28.CellStyles.Default.Background = GridColoredCellStyle11
        Me.GridColumn28.DataPropertyName = "befreit_lfd"
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn28.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn28.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn28.HeaderText = "befreit_lfd"
        Me.GridColumn28.Name = "befreit_lfd"
        Me.GridColumn28.Visible = False
        '
        'GridColumn29
        '
        GridColoredCellStyle12.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn29.CellStyles.Default.Background = GridColoredCellStyle12
        Me.GridColumn29.DataPropertyName = "Indikation"
        Me.GridColumn29.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn29.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn29.HeaderText = "Indikation"
        Me.GridColumn29.Name = "Indikation"
        Me.GridColumn29.Visible = False
        '
        'GridColumn30
        '
        GridColoredCellStyle13.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn30.CellStyles.Default.Background = GridColoredCellStyle13
        Me.GridColumn30.DataPropertyName = "DiagSchl"
        Me.GridColumn30.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn30.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn30.HeaderText = "DiagSchl"
        Me.GridColumn30.Name = "DiagSchl"
        Me.GridColumn30.Visible = False
        '
        'GridColumn32
        '
        GridColoredCellStyle14.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn32.CellStyles.Default.Background = GridColoredCellStyle14
        Me.GridColumn32.DataPropertyName = "Anschreiben"
        Me.GridColumn32.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn32.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn32.HeaderText = "Anschreiben"
        Me.GridColumn32.Name = "Anschreiben"
        Me.GridColumn32.Visible = False
        '
        'GridColumn33
        '
        GridColoredCellStyle15.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn33.CellStyles.Default.Background = GridColoredCellStyle15
        Me.GridColumn33.DataPropertyName = "Anschreiben_2"
        Me.GridColumn33.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn33.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn33.HeaderText = "Anschreiben_2"
        Me.GridColumn33.Name = "Anschreiben_2"
        Me.GridColumn33.Visible = False
        '
        'GridColumn34
        '
        GridColoredCellStyle16.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn34.CellStyles.Default.Background = GridColoredCellStyle16
        Me.GridColumn34.DataPropertyName = "Telefon_2"
        Me.GridColumn34.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn34.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn34.HeaderText = "Rechnungsempfänger Telefon"
        Me.GridColumn34.Name = "Telefon_2"
        '
        'GridColumn35
        '
        GridColoredCellStyle17.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn35.CellStyles.Default.Background = GridColoredCellStyle17
        Me.GridColumn35.DataPropertyName = "Handy_2"
        Me.GridColumn35.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn35.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn35.HeaderText = "Rechnungsempfänger Handy"
        Me.GridColumn35.Name = "Handy_2"
        '
        'GridColumn37
        '
        GridColoredCellStyle18.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridColumn37.CellStyles.Default.Background = GridColoredCellStyle18
        Me.GridColumn37.DataPropertyName = "EMail_2"
        Me.GridColumn37.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn37.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.GridColumn37.HeaderText = "Rechnungsempfänger EMail"
        Me.GridColumn37.Name = "EMail_2"
        '
        'PatientenBindingSource
        '
        Me.PatientenBindingSource.DataMember = "Patienten"
        Me.PatientenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EMail_2TextBoxX
        '
        Me.EMail_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.EMail_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.EMail_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EMail_2TextBoxX.ButtonCustom.Image = CType(resources.GetObject("EMail_2TextBoxX.ButtonCustom.Image"), System.Drawing.Image)
        Me.EMail_2TextBoxX.ButtonCustom.Visible = True
        Me.EMail_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "EMail_2", True))
        Me.EMail_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.EMail_2TextBoxX.FocusHighlightEnabled = True
        Me.EMail_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.EMail_2TextBoxX.Location = New System.Drawing.Point(90, 294)
        Me.EMail_2TextBoxX.MaxLength = 100
        Me.EMail_2TextBoxX.Name = "EMail_2TextBoxX"
        Me.EMail_2TextBoxX.PreventEnterBeep = True
        Me.EMail_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.EMail_2TextBoxX.TabIndex = 10
        '
        'Handy_2TextBoxX
        '
        Me.Handy_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Handy_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Handy_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Handy_2TextBoxX.ButtonCustom.Image = CType(resources.GetObject("Handy_2TextBoxX.ButtonCustom.Image"), System.Drawing.Image)
        Me.Handy_2TextBoxX.ButtonCustom.Visible = True
        Me.Handy_2TextBoxX.ButtonCustom2.Image = CType(resources.GetObject("Handy_2TextBoxX.ButtonCustom2.Image"), System.Drawing.Image)
        Me.Handy_2TextBoxX.ButtonCustom2.Text = "SMS"
        Me.Handy_2TextBoxX.ButtonCustom2.Visible = True
        Me.Handy_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Handy_2", True))
        Me.Handy_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Handy_2TextBoxX.FocusHighlightEnabled = True
        Me.Handy_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Handy_2TextBoxX.Location = New System.Drawing.Point(90, 268)
        Me.Handy_2TextBoxX.MaxLength = 20
        Me.Handy_2TextBoxX.Name = "Handy_2TextBoxX"
        Me.Handy_2TextBoxX.PreventEnterBeep = True
        Me.Handy_2TextBoxX.Size = New System.Drawing.Size(273, 22)
        Me.Handy_2TextBoxX.TabIndex = 9
        '
        'Telefon_2TextBoxX
        '
        Me.Telefon_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Telefon_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Telefon_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Telefon_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Telefon_2", True))
        Me.Telefon_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Telefon_2TextBoxX.FocusHighlightEnabled = True
        Me.Telefon_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Telefon_2TextBoxX.Location = New System.Drawing.Point(90, 242)
        Me.Telefon_2TextBoxX.MaxLength = 20
        Me.Telefon_2TextBoxX.Name = "Telefon_2TextBoxX"
        Me.Telefon_2TextBoxX.PreventEnterBeep = True
        Me.Telefon_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.Telefon_2TextBoxX.TabIndex = 8
        '
        'ComboBoxExTherapeut
        '
        Me.ComboBoxExTherapeut.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PatientenBindingSource, "Therapeut", True))
        Me.ComboBoxExTherapeut.DataSource = Me.BenutzerBindingSource
        Me.ComboBoxExTherapeut.DisplayMember = "Vorname"
        Me.ComboBoxExTherapeut.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExTherapeut.DropDownColumns = "BerIK,Vorname"
        Me.ComboBoxExTherapeut.DropDownColumnsHeaders = "IK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mandant"
        Me.ComboBoxExTherapeut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExTherapeut.FormattingEnabled = True
        Me.ComboBoxExTherapeut.ItemHeight = 14
        Me.ComboBoxExTherapeut.Location = New System.Drawing.Point(91, 374)
        Me.ComboBoxExTherapeut.Name = "ComboBoxExTherapeut"
        Me.ComboBoxExTherapeut.Size = New System.Drawing.Size(247, 20)
        Me.ComboBoxExTherapeut.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExTherapeut.TabIndex = 13
        Me.SuperValidator1.SetValidator1(Me.ComboBoxExTherapeut, Me.RequiredFieldValidator1)
        Me.ComboBoxExTherapeut.ValueMember = "lfdnr"
        Me.ComboBoxExTherapeut.WatermarkText = "Bitte den behandelnden Therapeuten wählen"
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.Jalnevan32DataSet
        '
        'Jalnevan32DataSet
        '
        Me.Jalnevan32DataSet.DataSetName = "Jalnevan32DataSet"
        Me.Jalnevan32DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxExRechtskreis
        '
        Me.ComboBoxExRechtskreis.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PatientenBindingSource, "Ost_West", True))
        Me.ComboBoxExRechtskreis.DataSource = Me.VRechtskreisBindingSource
        Me.ComboBoxExRechtskreis.DisplayMember = "rechtskreisText"
        Me.ComboBoxExRechtskreis.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExRechtskreis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExRechtskreis.FocusHighlightEnabled = True
        Me.ComboBoxExRechtskreis.FormattingEnabled = True
        Me.ComboBoxExRechtskreis.ItemHeight = 14
        Me.ComboBoxExRechtskreis.Location = New System.Drawing.Point(285, 193)
        Me.ComboBoxExRechtskreis.Name = "ComboBoxExRechtskreis"
        Me.ComboBoxExRechtskreis.Size = New System.Drawing.Size(78, 20)
        Me.ComboBoxExRechtskreis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExRechtskreis.TabIndex = 7
        Me.SuperValidatorVersicherung.SetValidator1(Me.ComboBoxExRechtskreis, Me.RequiredFieldValidator15)
        Me.ComboBoxExRechtskreis.ValueMember = "rechtskreis"
        Me.ComboBoxExRechtskreis.WatermarkText = "Ost/West"
        '
        'VRechtskreisBindingSource
        '
        Me.VRechtskreisBindingSource.DataMember = "VRechtskreis"
        Me.VRechtskreisBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ComboBoxExFrei
        '
        Me.ComboBoxExFrei.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PatientenBindingSource, "Frei", True))
        Me.ComboBoxExFrei.DataSource = Me.VFreiBindingSource
        Me.ComboBoxExFrei.DisplayMember = "FreiText"
        Me.ComboBoxExFrei.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExFrei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExFrei.FocusHighlightEnabled = True
        Me.ComboBoxExFrei.FormattingEnabled = True
        Me.ComboBoxExFrei.ItemHeight = 14
        Me.ComboBoxExFrei.Location = New System.Drawing.Point(193, 193)
        Me.ComboBoxExFrei.Name = "ComboBoxExFrei"
        Me.ComboBoxExFrei.Size = New System.Drawing.Size(86, 20)
        Me.ComboBoxExFrei.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExFrei.TabIndex = 6
        Me.SuperValidatorVersicherung.SetValidator1(Me.ComboBoxExFrei, Me.RequiredFieldValidator14)
        Me.ComboBoxExFrei.ValueMember = "Frei"
        Me.ComboBoxExFrei.WatermarkText = "Zuzahlung"
        '
        'VFreiBindingSource
        '
        Me.VFreiBindingSource.DataMember = "VFrei"
        Me.VFreiBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ComboBoxExStatus
        '
        Me.ComboBoxExStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PatientenBindingSource, "Status", True))
        Me.ComboBoxExStatus.DataSource = Me.VStatusBindingSource
        Me.ComboBoxExStatus.DisplayMember = "StatusText"
        Me.ComboBoxExStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExStatus.FocusHighlightEnabled = True
        Me.ComboBoxExStatus.FormattingEnabled = True
        Me.ComboBoxExStatus.ItemHeight = 14
        Me.ComboBoxExStatus.Location = New System.Drawing.Point(16, 193)
        Me.ComboBoxExStatus.Name = "ComboBoxExStatus"
        Me.ComboBoxExStatus.Size = New System.Drawing.Size(171, 20)
        Me.ComboBoxExStatus.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExStatus.TabIndex = 5
        Me.SuperValidatorVersicherung.SetValidator1(Me.ComboBoxExStatus, Me.RequiredFieldValidator13)
        Me.ComboBoxExStatus.ValueMember = "Status"
        Me.ComboBoxExStatus.WatermarkText = "Status"
        '
        'VStatusBindingSource
        '
        Me.VStatusBindingSource.DataMember = "VStatus"
        Me.VStatusBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'LabelVerbleibend
        '
        Me.LabelVerbleibend.AutoSize = True
        Me.LabelVerbleibend.BackColor = System.Drawing.SystemColors.Window
        Me.LabelVerbleibend.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelVerbleibend.Location = New System.Drawing.Point(205, 257)
        Me.LabelVerbleibend.Name = "LabelVerbleibend"
        Me.LabelVerbleibend.Size = New System.Drawing.Size(39, 13)
        Me.LabelVerbleibend.TabIndex = 85
        Me.LabelVerbleibend.Text = "Label1"
        '
        'BemerkungRichTextBoxEx
        '
        '
        '
        '
        Me.BemerkungRichTextBoxEx.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.BemerkungRichTextBoxEx.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BemerkungRichTextBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Bemerkung", True))
        Me.BemerkungRichTextBoxEx.Location = New System.Drawing.Point(16, 283)
        Me.BemerkungRichTextBoxEx.MaxLength = 200
        Me.BemerkungRichTextBoxEx.Name = "BemerkungRichTextBoxEx"
        Me.BemerkungRichTextBoxEx.Rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1033{\fonttbl{\f0\fnil\fcharset0 Microsoft Sa" & _
    "ns Serif;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\f0\fs17\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BemerkungRichTextBoxEx.Size = New System.Drawing.Size(347, 99)
        Me.BemerkungRichTextBoxEx.TabIndex = 9
        '
        'EMailTextBoxX
        '
        Me.EMailTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.EMailTextBoxX.Border.Class = "TextBoxBorder"
        Me.EMailTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.EMailTextBoxX.ButtonCustom.Image = CType(resources.GetObject("EMailTextBoxX.ButtonCustom.Image"), System.Drawing.Image)
        Me.EMailTextBoxX.ButtonCustom.Visible = True
        Me.EMailTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "EMail", True))
        Me.EMailTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.EMailTextBoxX.FocusHighlightEnabled = True
        Me.EMailTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.EMailTextBoxX.Location = New System.Drawing.Point(91, 348)
        Me.EMailTextBoxX.MaxLength = 100
        Me.EMailTextBoxX.Name = "EMailTextBoxX"
        Me.EMailTextBoxX.PreventEnterBeep = True
        Me.EMailTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.EMailTextBoxX.TabIndex = 12
        '
        'HandyTextBoxX
        '
        Me.HandyTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.HandyTextBoxX.Border.Class = "TextBoxBorder"
        Me.HandyTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HandyTextBoxX.ButtonCustom.Image = CType(resources.GetObject("HandyTextBoxX.ButtonCustom.Image"), System.Drawing.Image)
        Me.HandyTextBoxX.ButtonCustom.Visible = True
        Me.HandyTextBoxX.ButtonCustom2.Image = CType(resources.GetObject("HandyTextBoxX.ButtonCustom2.Image"), System.Drawing.Image)
        Me.HandyTextBoxX.ButtonCustom2.Text = "SMS"
        Me.HandyTextBoxX.ButtonCustom2.Visible = True
        Me.HandyTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Handy", True))
        Me.HandyTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.HandyTextBoxX.FocusHighlightEnabled = True
        Me.HandyTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.HandyTextBoxX.Location = New System.Drawing.Point(91, 320)
        Me.HandyTextBoxX.MaxLength = 20
        Me.HandyTextBoxX.Name = "HandyTextBoxX"
        Me.HandyTextBoxX.PreventEnterBeep = True
        Me.HandyTextBoxX.Size = New System.Drawing.Size(273, 22)
        Me.HandyTextBoxX.TabIndex = 11
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PatientenBindingSource, "Rg_Empf", True))
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PatientenBindingSource, "Rg_Empf", True))
        Me.CheckBox1.Location = New System.Drawing.Point(178, 406)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'KrankenkassenBindingSource
        '
        Me.KrankenkassenBindingSource.DataMember = "Krankenkassen"
        Me.KrankenkassenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'Satz_NrTextBox
        '
        Me.Satz_NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Satz_Nr", True))
        Me.Satz_NrTextBox.Enabled = False
        Me.Satz_NrTextBox.Location = New System.Drawing.Point(91, 34)
        Me.Satz_NrTextBox.Name = "Satz_NrTextBox"
        Me.Satz_NrTextBox.Size = New System.Drawing.Size(77, 20)
        Me.Satz_NrTextBox.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonPatientenKartei, Me.ToolStripButtonVerordnungenAnzeigen, Me.ToolStripButtonListeExportieren, Me.ToolStripButtonListeImport, Me.ToolStripButtonDatencheck, Me.ToolStripButtonCopy})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1354, 25)
        Me.ToolStrip1.TabIndex = 87
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonPatientenKartei
        '
        Me.ToolStripButtonPatientenKartei.Image = My.Resources.Resources.vcard_edit
        Me.ToolStripButtonPatientenKartei.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPatientenKartei.Name = "ToolStripButtonPatientenKartei"
        Me.ToolStripButtonPatientenKartei.Size = New System.Drawing.Size(99, 22)
        Me.ToolStripButtonPatientenKartei.Text = "Patientenakte"
        '
        'ToolStripButtonVerordnungenAnzeigen
        '
        Me.ToolStripButtonVerordnungenAnzeigen.Image = My.Resources.Resources.rezepte
        Me.ToolStripButtonVerordnungenAnzeigen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonVerordnungenAnzeigen.Name = "ToolStripButtonVerordnungenAnzeigen"
        Me.ToolStripButtonVerordnungenAnzeigen.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripButtonVerordnungenAnzeigen.Text = "Verordnungen"
        '
        'ToolStripButtonListeExportieren
        '
        Me.ToolStripButtonListeExportieren.Image = My.Resources.Resources.table_export
        Me.ToolStripButtonListeExportieren.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonListeExportieren.Name = "ToolStripButtonListeExportieren"
        Me.ToolStripButtonListeExportieren.Size = New System.Drawing.Size(113, 22)
        Me.ToolStripButtonListeExportieren.Text = "Liste exportieren"
        '
        'ToolStripButtonListeImport
        '
        Me.ToolStripButtonListeImport.Image = My.Resources.Resources.table_import
        Me.ToolStripButtonListeImport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonListeImport.Name = "ToolStripButtonListeImport"
        Me.ToolStripButtonListeImport.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripButtonListeImport.Text = "Liste importieren"
        '
        'ToolStripButtonDatencheck
        '
        Me.ToolStripButtonDatencheck.Image = My.Resources.Resources.table_lightning
        Me.ToolStripButtonDatencheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDatencheck.Name = "ToolStripButtonDatencheck"
        Me.ToolStripButtonDatencheck.Size = New System.Drawing.Size(89, 22)
        Me.ToolStripButtonDatencheck.Text = "Datencheck"
        '
        'ToolStripButtonCopy
        '
        Me.ToolStripButtonCopy.Image = CType(resources.GetObject("ToolStripButtonCopy.Image"), System.Drawing.Image)
        Me.ToolStripButtonCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCopy.Name = "ToolStripButtonCopy"
        Me.ToolStripButtonCopy.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripButtonCopy.Text = "Datensatz kopieren"
        '
        'PatientenBindingNavigator
        '
        Me.PatientenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PatientenBindingNavigator.BackColor = System.Drawing.SystemColors.Window
        Me.PatientenBindingNavigator.BindingSource = Me.PatientenBindingSource
        Me.PatientenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PatientenBindingNavigator.DeleteItem = Nothing
        Me.PatientenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.PatientenBindingNavigatorSaveItem, Me.ToolStripButtonDelete, Me.ToolStripSeparator1, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripLabel2, Me.ToolStripComboBox1, Me.ToolStripSeparator2, Me.ToolStripButton1, Me.ToolStripButtonReload})
        Me.PatientenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PatientenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PatientenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PatientenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PatientenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PatientenBindingNavigator.Name = "PatientenBindingNavigator"
        Me.PatientenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PatientenBindingNavigator.Size = New System.Drawing.Size(1354, 25)
        Me.PatientenBindingNavigator.TabIndex = 1
        Me.PatientenBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.ForeColor = System.Drawing.Color.DodgerBlue
        Me.BindingNavigatorAddNewItem.Image = My.Resources.Resources.addition2
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(112, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erster"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.controls1
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(81, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorheriger"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.beginning2
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(62, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzter"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'PatientenBindingNavigatorSaveItem
        '
        Me.PatientenBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.PatientenBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.PatientenBindingNavigatorSaveItem.Name = "PatientenBindingNavigatorSaveItem"
        Me.PatientenBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.PatientenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonDelete
        '
        Me.ToolStripButtonDelete.ForeColor = System.Drawing.Color.Red
        Me.ToolStripButtonDelete.Image = My.Resources.Resources.close47
        Me.ToolStripButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDelete.Name = "ToolStripButtonDelete"
        Me.ToolStripButtonDelete.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButtonDelete.Text = "Löschen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(39, 22)
        Me.ToolStripLabel1.Text = "Suche"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(17, 22)
        Me.ToolStripLabel2.Text = "in"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Nachname", "Vorname", "PLZ", "Ort", "Kasse", "Mitgiedsnr"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Text = "Nachname"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.card_chip_gold
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripButton1.Text = "Gesundheitskarte"
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonReload.Text = "Aktualisieren"
        '
        'PatientenTableAdapter
        '
        Me.PatientenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.PatientenTableAdapter = Me.PatientenTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Nothing
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'KrankenkassenTableAdapter
        '
        Me.KrankenkassenTableAdapter.ClearBeforeFill = True
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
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
        'GeborenDateTimeInput
        '
        '
        '
        '
        Me.GeborenDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.GeborenDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GeborenDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.GeborenDateTimeInput.ButtonDropDown.Visible = True
        Me.GeborenDateTimeInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.PatientenBindingSource, "geboren", True))
        Me.GeborenDateTimeInput.FocusHighlightEnabled = True
        Me.GeborenDateTimeInput.IsPopupCalendarOpen = False
        Me.GeborenDateTimeInput.Location = New System.Drawing.Point(91, 190)
        '
        '
        '
        Me.GeborenDateTimeInput.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.GeborenDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GeborenDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.GeborenDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.GeborenDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GeborenDateTimeInput.MonthCalendar.DisplayMonth = New Date(2016, 10, 1, 0, 0, 0, 0)
        Me.GeborenDateTimeInput.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.GeborenDateTimeInput.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.GeborenDateTimeInput.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.GeborenDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GeborenDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.GeborenDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GeborenDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GeborenDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.GeborenDateTimeInput.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.GeborenDateTimeInput.Name = "GeborenDateTimeInput"
        Me.GeborenDateTimeInput.Size = New System.Drawing.Size(273, 20)
        Me.GeborenDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GeborenDateTimeInput.TabIndex = 6
        Me.SuperValidator1.SetValidator1(Me.GeborenDateTimeInput, Me.RequiredFieldValidator10)
        Me.GeborenDateTimeInput.WatermarkText = "Geburtstag des Patienten"
        '
        'RequiredFieldValidator10
        '
        Me.RequiredFieldValidator10.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator10.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'VornameTextBoxX
        '
        Me.VornameTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.VornameTextBoxX.Border.Class = "TextBoxBorder"
        Me.VornameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VornameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Vorname", True))
        Me.VornameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.VornameTextBoxX.FocusHighlightEnabled = True
        Me.VornameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.VornameTextBoxX.Location = New System.Drawing.Point(91, 138)
        Me.VornameTextBoxX.MaxLength = 50
        Me.VornameTextBoxX.Name = "VornameTextBoxX"
        Me.VornameTextBoxX.PreventEnterBeep = True
        Me.VornameTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.VornameTextBoxX.TabIndex = 4
        Me.SuperValidator1.SetValidator1(Me.VornameTextBoxX, Me.RequiredFieldValidator9)
        '
        'RequiredFieldValidator9
        '
        Me.RequiredFieldValidator9.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator9.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'NachnameTextBoxX
        '
        Me.NachnameTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.NachnameTextBoxX.Border.Class = "TextBoxBorder"
        Me.NachnameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NachnameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Nachname", True))
        Me.NachnameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.NachnameTextBoxX.FocusHighlightEnabled = True
        Me.NachnameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.NachnameTextBoxX.Location = New System.Drawing.Point(91, 112)
        Me.NachnameTextBoxX.MaxLength = 50
        Me.NachnameTextBoxX.Name = "NachnameTextBoxX"
        Me.NachnameTextBoxX.PreventEnterBeep = True
        Me.NachnameTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.NachnameTextBoxX.TabIndex = 3
        Me.SuperValidator1.SetValidator1(Me.NachnameTextBoxX, Me.RequiredFieldValidator3)
        Me.SuperValidatorRegExLeerzeichenAnfang.SetValidator1(Me.NachnameTextBoxX, Me.RegularExpressionValidator1)
        Me.SuperValidatorRegExLeerzeichenEnde.SetValidator1(Me.NachnameTextBoxX, Me.RegularExpressionValidator2)
        '
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'KasseTextBoxX
        '
        Me.KasseTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.KasseTextBoxX.Border.Class = "TextBoxBorder"
        Me.KasseTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KasseTextBoxX.ButtonCustom.Visible = True
        Me.KasseTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Kasse", True))
        Me.KasseTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.KasseTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.KasseTextBoxX.Location = New System.Drawing.Point(144, 34)
        Me.KasseTextBoxX.Name = "KasseTextBoxX"
        Me.KasseTextBoxX.PreventEnterBeep = True
        Me.KasseTextBoxX.ReadOnly = True
        Me.KasseTextBoxX.Size = New System.Drawing.Size(217, 20)
        Me.KasseTextBoxX.TabIndex = 0
        Me.SuperValidator1.SetValidator1(Me.KasseTextBoxX, Me.RequiredFieldValidator11)
        Me.KasseTextBoxX.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.KasseTextBoxX.WatermarkText = "              Krankenkasse wählen -->"
        '
        'RequiredFieldValidator11
        '
        Me.RequiredFieldValidator11.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator11.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator7
        '
        Me.RequiredFieldValidator7.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator7.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator6
        '
        Me.RequiredFieldValidator6.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator6.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator5
        '
        Me.RequiredFieldValidator5.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator5.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'SuperValidator2
        '
        Me.SuperValidator2.ContainerControl = Me
        Me.SuperValidator2.ErrorProvider = Me.ErrorProvider2
        Me.SuperValidator2.Highlighter = Me.Highlighter2
        Me.SuperValidator2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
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
        'RequiredFieldValidator8
        '
        Me.RequiredFieldValidator8.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator8.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'VStatusTableAdapter
        '
        Me.VStatusTableAdapter.ClearBeforeFill = True
        '
        'VFreiTableAdapter
        '
        Me.VFreiTableAdapter.ClearBeforeFill = True
        '
        'VRechtskreisTableAdapter
        '
        Me.VRechtskreisTableAdapter.ClearBeforeFill = True
        '
        'BenutzerTableAdapter
        '
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        '
        'SuperValidatorVersicherung
        '
        Me.SuperValidatorVersicherung.ContainerControl = Me
        Me.SuperValidatorVersicherung.ErrorProvider = Me.ErrorProvider3
        Me.SuperValidatorVersicherung.Highlighter = Me.Highlighter3
        Me.SuperValidatorVersicherung.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator15
        '
        Me.RequiredFieldValidator15.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator15.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator14
        '
        Me.RequiredFieldValidator14.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator14.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator13
        '
        Me.RequiredFieldValidator13.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator13.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'MitgliedsnrTextBoxX
        '
        Me.MitgliedsnrTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.MitgliedsnrTextBoxX.Border.Class = "TextBoxBorder"
        Me.MitgliedsnrTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MitgliedsnrTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Mitgliedsnr", True))
        Me.MitgliedsnrTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.MitgliedsnrTextBoxX.FocusHighlightEnabled = True
        Me.MitgliedsnrTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.MitgliedsnrTextBoxX.Location = New System.Drawing.Point(145, 148)
        Me.MitgliedsnrTextBoxX.MaxLength = 12
        Me.MitgliedsnrTextBoxX.Name = "MitgliedsnrTextBoxX"
        Me.MitgliedsnrTextBoxX.PreventEnterBeep = True
        Me.MitgliedsnrTextBoxX.Size = New System.Drawing.Size(216, 20)
        Me.MitgliedsnrTextBoxX.TabIndex = 4
        Me.SuperValidatorVersicherung.SetValidator1(Me.MitgliedsnrTextBoxX, Me.RequiredFieldValidator12)
        Me.MitgliedsnrTextBoxX.WatermarkText = "Versichertennummer wie auf eGK"
        '
        'RequiredFieldValidator12
        '
        Me.RequiredFieldValidator12.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator12.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.BackColor = System.Drawing.Color.White
        Me.CollapsibleSplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SplitterPatienten", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 50)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LayoutControl1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1354, 727)
        Me.CollapsibleSplitContainer1.SplitterDistance = My.MySettings.Default.SplitterPatienten
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 0
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.White
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel2)
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel3)
        Me.LayoutControl1.Controls.Add(Me.GroupBox1)
        Me.LayoutControl1.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        '
        '
        Me.LayoutControl1.RootGroup.Items.AddRange(New DevComponents.DotNetBar.Layout.LayoutItemBase() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControl1.Size = New System.Drawing.Size(1565, 484)
        Me.LayoutControl1.TabIndex = 2
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(ReminderLabel)
        Me.ExpandablePanel2.Controls.Add(Me.ReminderNumericUpDown)
        Me.ExpandablePanel2.Controls.Add(Me.GeschlechtComboBoxEx)
        Me.ExpandablePanel2.Controls.Add(Me.ButtonXTherapeutDefault)
        Me.ExpandablePanel2.Controls.Add(Me.GeborenDateTimeInput)
        Me.ExpandablePanel2.Controls.Add(AnschreibenLabel)
        Me.ExpandablePanel2.Controls.Add(Me.AnschreibenTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.TelefonTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.OrtTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.PLZTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.StrasseTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.VornameTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.NachnameTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.AnredeTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.ComboBoxExTherapeut)
        Me.ExpandablePanel2.Controls.Add(Satz_NrLabel)
        Me.ExpandablePanel2.Controls.Add(GeschlechtLabel)
        Me.ExpandablePanel2.Controls.Add(GeborenLabel)
        Me.ExpandablePanel2.Controls.Add(TherapeutLabel)
        Me.ExpandablePanel2.Controls.Add(EMailLabel)
        Me.ExpandablePanel2.Controls.Add(StraßeLabel)
        Me.ExpandablePanel2.Controls.Add(Me.EMailTextBoxX)
        Me.ExpandablePanel2.Controls.Add(VornameLabel)
        Me.ExpandablePanel2.Controls.Add(HandyLabel)
        Me.ExpandablePanel2.Controls.Add(Me.HandyTextBoxX)
        Me.ExpandablePanel2.Controls.Add(PLZLabel)
        Me.ExpandablePanel2.Controls.Add(NachnameLabel)
        Me.ExpandablePanel2.Controls.Add(TelefonLabel)
        Me.ExpandablePanel2.Controls.Add(Me.CheckBox1)
        Me.ExpandablePanel2.Controls.Add(OrtLabel)
        Me.ExpandablePanel2.Controls.Add(Rg_EmpfLabel)
        Me.ExpandablePanel2.Controls.Add(AnredeLabel)
        Me.ExpandablePanel2.Controls.Add(Me.Satz_NrTextBox)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(384, 471)
        '
        '
        '
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        Me.ExpandablePanel2.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel2.TabIndex = 0
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Stammdaten Patient"
        '
        'ReminderNumericUpDown
        '
        Me.ReminderNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PatientenBindingSource, "Reminder", True))
        Me.ReminderNumericUpDown.Location = New System.Drawing.Point(151, 426)
        Me.ReminderNumericUpDown.Name = "ReminderNumericUpDown"
        Me.ReminderNumericUpDown.Size = New System.Drawing.Size(120, 20)
        Me.ReminderNumericUpDown.TabIndex = 86
        Me.ReminderNumericUpDown.Visible = False
        '
        'GeschlechtComboBoxEx
        '
        Me.GeschlechtComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Geschlecht", True))
        Me.GeschlechtComboBoxEx.DisplayMember = "Text"
        Me.GeschlechtComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.GeschlechtComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GeschlechtComboBoxEx.FormattingEnabled = True
        Me.GeschlechtComboBoxEx.ItemHeight = 14
        Me.GeschlechtComboBoxEx.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.GeschlechtComboBoxEx.Location = New System.Drawing.Point(91, 164)
        Me.GeschlechtComboBoxEx.Name = "GeschlechtComboBoxEx"
        Me.GeschlechtComboBoxEx.Size = New System.Drawing.Size(77, 20)
        Me.GeschlechtComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.GeschlechtComboBoxEx.TabIndex = 5
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "w"
        Me.ComboItem1.Value = "w"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "m"
        Me.ComboItem2.Value = "m"
        '
        'ButtonXTherapeutDefault
        '
        Me.ButtonXTherapeutDefault.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXTherapeutDefault.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXTherapeutDefault.Location = New System.Drawing.Point(346, 374)
        Me.ButtonXTherapeutDefault.Name = "ButtonXTherapeutDefault"
        Me.ButtonXTherapeutDefault.Size = New System.Drawing.Size(18, 20)
        Me.ButtonXTherapeutDefault.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXTherapeutDefault.TabIndex = 85
        Me.ButtonXTherapeutDefault.Tooltip = "Diesen Therapeuten als Standart festlegen"
        '
        'AnschreibenTextBoxX
        '
        Me.AnschreibenTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AnschreibenTextBoxX.Border.Class = "TextBoxBorder"
        Me.AnschreibenTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AnschreibenTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Anschreiben", True))
        Me.AnschreibenTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AnschreibenTextBoxX.FocusHighlightEnabled = True
        Me.AnschreibenTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AnschreibenTextBoxX.Location = New System.Drawing.Point(91, 86)
        Me.AnschreibenTextBoxX.MaxLength = 100
        Me.AnschreibenTextBoxX.Name = "AnschreibenTextBoxX"
        Me.AnschreibenTextBoxX.PreventEnterBeep = True
        Me.AnschreibenTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.AnschreibenTextBoxX.TabIndex = 2
        '
        'TelefonTextBoxX
        '
        Me.TelefonTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TelefonTextBoxX.Border.Class = "TextBoxBorder"
        Me.TelefonTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TelefonTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Telefon", True))
        Me.TelefonTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.TelefonTextBoxX.FocusHighlightEnabled = True
        Me.TelefonTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.TelefonTextBoxX.Location = New System.Drawing.Point(91, 294)
        Me.TelefonTextBoxX.MaxLength = 20
        Me.TelefonTextBoxX.Name = "TelefonTextBoxX"
        Me.TelefonTextBoxX.PreventEnterBeep = True
        Me.TelefonTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.TelefonTextBoxX.TabIndex = 10
        '
        'OrtTextBoxX
        '
        Me.OrtTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.OrtTextBoxX.Border.Class = "TextBoxBorder"
        Me.OrtTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OrtTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Ort", True))
        Me.OrtTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.OrtTextBoxX.FocusHighlightEnabled = True
        Me.OrtTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.OrtTextBoxX.Location = New System.Drawing.Point(91, 268)
        Me.OrtTextBoxX.MaxLength = 50
        Me.OrtTextBoxX.Name = "OrtTextBoxX"
        Me.OrtTextBoxX.PreventEnterBeep = True
        Me.OrtTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.OrtTextBoxX.TabIndex = 9
        '
        'PLZTextBoxX
        '
        Me.PLZTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PLZTextBoxX.Border.Class = "TextBoxBorder"
        Me.PLZTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PLZTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "PLZ", True))
        Me.PLZTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PLZTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PLZTextBoxX.Location = New System.Drawing.Point(91, 242)
        Me.PLZTextBoxX.MaxLength = 5
        Me.PLZTextBoxX.Name = "PLZTextBoxX"
        Me.PLZTextBoxX.PreventEnterBeep = True
        Me.PLZTextBoxX.Size = New System.Drawing.Size(77, 20)
        Me.PLZTextBoxX.TabIndex = 8
        '
        'StrasseTextBoxX
        '
        Me.StrasseTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.StrasseTextBoxX.Border.Class = "TextBoxBorder"
        Me.StrasseTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StrasseTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Strasse", True))
        Me.StrasseTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.StrasseTextBoxX.FocusHighlightEnabled = True
        Me.StrasseTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.StrasseTextBoxX.Location = New System.Drawing.Point(91, 217)
        Me.StrasseTextBoxX.MaxLength = 50
        Me.StrasseTextBoxX.Name = "StrasseTextBoxX"
        Me.StrasseTextBoxX.PreventEnterBeep = True
        Me.StrasseTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.StrasseTextBoxX.TabIndex = 7
        '
        'AnredeTextBoxX
        '
        Me.AnredeTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AnredeTextBoxX.Border.Class = "TextBoxBorder"
        Me.AnredeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AnredeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Anrede", True))
        Me.AnredeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AnredeTextBoxX.FocusHighlightEnabled = True
        Me.AnredeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AnredeTextBoxX.Location = New System.Drawing.Point(91, 60)
        Me.AnredeTextBoxX.MaxLength = 15
        Me.AnredeTextBoxX.Name = "AnredeTextBoxX"
        Me.AnredeTextBoxX.PreventEnterBeep = True
        Me.AnredeTextBoxX.Size = New System.Drawing.Size(77, 20)
        Me.AnredeTextBoxX.TabIndex = 1
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AutoScroll = True
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.Befreit_abDateTimeInput)
        Me.ExpandablePanel3.Controls.Add(KasseLabel1)
        Me.ExpandablePanel3.Controls.Add(Me.KasseTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.IKKostentrTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.ComboBoxExKasse)
        Me.ExpandablePanel3.Controls.Add(PrivatpatientLabel)
        Me.ExpandablePanel3.Controls.Add(Me.PrivatpatientCheckBox)
        Me.ExpandablePanel3.Controls.Add(Me.MitgliedsnrTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.ComboBoxExRechtskreis)
        Me.ExpandablePanel3.Controls.Add(Me.BemerkungRichTextBoxEx)
        Me.ExpandablePanel3.Controls.Add(BemerkungLabel)
        Me.ExpandablePanel3.Controls.Add(Me.ComboBoxExFrei)
        Me.ExpandablePanel3.Controls.Add(befreit_abLabel)
        Me.ExpandablePanel3.Controls.Add(Me.LabelVerbleibend)
        Me.ExpandablePanel3.Controls.Add(Me.ComboBoxExStatus)
        Me.ExpandablePanel3.Controls.Add(MitgliedsnrLabel)
        Me.ExpandablePanel3.Controls.Add(Ost_WestLabel)
        Me.ExpandablePanel3.Controls.Add(FreiLabel)
        Me.ExpandablePanel3.Controls.Add(KasseLabel)
        Me.ExpandablePanel3.Controls.Add(StatusLabel)
        Me.ExpandablePanel3.Controls.Add(Label1)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(396, 4)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(382, 471)
        '
        '
        '
        Me.ExpandablePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel3.Style.GradientAngle = 90
        Me.ExpandablePanel3.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel3.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel3.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel3.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel3.TabIndex = 1
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Krankenversicherung / Kostenträger"
        '
        'Befreit_abDateTimeInput
        '
        '
        '
        '
        Me.Befreit_abDateTimeInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Befreit_abDateTimeInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Befreit_abDateTimeInput.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.Befreit_abDateTimeInput.ButtonDropDown.Visible = True
        Me.Befreit_abDateTimeInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.PatientenBindingSource, "befreit_ab", True))
        Me.Befreit_abDateTimeInput.FocusHighlightEnabled = True
        Me.Befreit_abDateTimeInput.IsPopupCalendarOpen = False
        Me.Befreit_abDateTimeInput.Location = New System.Drawing.Point(73, 223)
        '
        '
        '
        Me.Befreit_abDateTimeInput.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.Befreit_abDateTimeInput.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Befreit_abDateTimeInput.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.Befreit_abDateTimeInput.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.Befreit_abDateTimeInput.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Befreit_abDateTimeInput.MonthCalendar.DisplayMonth = New Date(2016, 10, 1, 0, 0, 0, 0)
        Me.Befreit_abDateTimeInput.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.Befreit_abDateTimeInput.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.Befreit_abDateTimeInput.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.Befreit_abDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.Befreit_abDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.Befreit_abDateTimeInput.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.Befreit_abDateTimeInput.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Befreit_abDateTimeInput.MonthCalendar.TodayButtonVisible = True
        Me.Befreit_abDateTimeInput.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.Befreit_abDateTimeInput.Name = "Befreit_abDateTimeInput"
        Me.Befreit_abDateTimeInput.Size = New System.Drawing.Size(290, 20)
        Me.Befreit_abDateTimeInput.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Befreit_abDateTimeInput.TabIndex = 8
        Me.SuperValidatorBefreitab.SetValidator1(Me.Befreit_abDateTimeInput, Me.RequiredFieldValidator16)
        Me.Befreit_abDateTimeInput.WatermarkText = "Befreit ab, Datum"
        '
        'IKKostentrTextBoxX
        '
        Me.IKKostentrTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.IKKostentrTextBoxX.Border.Class = "TextBoxBorder"
        Me.IKKostentrTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IKKostentrTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "IKKostentr", True))
        Me.IKKostentrTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.IKKostentrTextBoxX.Enabled = False
        Me.IKKostentrTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.IKKostentrTextBoxX.Location = New System.Drawing.Point(145, 87)
        Me.IKKostentrTextBoxX.Name = "IKKostentrTextBoxX"
        Me.IKKostentrTextBoxX.PreventEnterBeep = True
        Me.IKKostentrTextBoxX.ReadOnly = True
        Me.IKKostentrTextBoxX.Size = New System.Drawing.Size(216, 20)
        Me.IKKostentrTextBoxX.TabIndex = 2
        Me.IKKostentrTextBoxX.WatermarkText = "wird automatisch ermittelt"
        '
        'ComboBoxExKasse
        '
        Me.ComboBoxExKasse.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.PatientenBindingSource, "Kasse", True))
        Me.ComboBoxExKasse.DataSource = Me.KrankenkassenBindingSource
        Me.ComboBoxExKasse.DisplayMember = "Kassenname"
        Me.ComboBoxExKasse.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExKasse.DropDownColumns = "Kurzbez,Kassenname,Kassennr,IKKostentr"
        Me.ComboBoxExKasse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExKasse.Enabled = False
        Me.ComboBoxExKasse.FormattingEnabled = True
        Me.ComboBoxExKasse.ItemHeight = 14
        Me.ComboBoxExKasse.Location = New System.Drawing.Point(145, 60)
        Me.ComboBoxExKasse.Name = "ComboBoxExKasse"
        Me.ComboBoxExKasse.Size = New System.Drawing.Size(216, 20)
        Me.ComboBoxExKasse.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExKasse.TabIndex = 1
        Me.ComboBoxExKasse.ValueMember = "Kassennr"
        Me.ComboBoxExKasse.WatermarkText = "wird automatisch ermittelt"
        '
        'PrivatpatientCheckBox
        '
        Me.PrivatpatientCheckBox.BackColor = System.Drawing.SystemColors.Window
        Me.PrivatpatientCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PatientenBindingSource, "Privatpatient", True))
        Me.PrivatpatientCheckBox.Location = New System.Drawing.Point(210, 116)
        Me.PrivatpatientCheckBox.Name = "PrivatpatientCheckBox"
        Me.PrivatpatientCheckBox.Size = New System.Drawing.Size(36, 24)
        Me.PrivatpatientCheckBox.TabIndex = 3
        Me.PrivatpatientCheckBox.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoScroll = True
        Me.GroupBox1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Anschreiben_2Label)
        Me.GroupBox1.Controls.Add(Me.Anschreiben_2TextBoxX)
        Me.GroupBox1.Controls.Add(Me.AngehoerTextBoxX)
        Me.GroupBox1.Controls.Add(Me.Ort_2TextBoxX)
        Me.GroupBox1.Controls.Add(Me.PLZ_2TextBoxX)
        Me.GroupBox1.Controls.Add(Me.Strasse_2TextBoxX)
        Me.GroupBox1.Controls.Add(Me.Vorname_2TextBoxX)
        Me.GroupBox1.Controls.Add(Me.Nachname_2TextBoxX)
        Me.GroupBox1.Controls.Add(Me.Anrede_2TextBoxX)
        Me.GroupBox1.Controls.Add(EMail_2Label)
        Me.GroupBox1.Controls.Add(Anrede_2Label)
        Me.GroupBox1.Controls.Add(Ort_2Label)
        Me.GroupBox1.Controls.Add(Me.EMail_2TextBoxX)
        Me.GroupBox1.Controls.Add(Handy_2Label)
        Me.GroupBox1.Controls.Add(AngehoerLabel)
        Me.GroupBox1.Controls.Add(PLZ_2Label)
        Me.GroupBox1.Controls.Add(Me.Handy_2TextBoxX)
        Me.GroupBox1.Controls.Add(Nachname_2Label)
        Me.GroupBox1.Controls.Add(Straße_2Label)
        Me.GroupBox1.Controls.Add(Telefon_2Label)
        Me.GroupBox1.Controls.Add(Vorname_2Label)
        Me.GroupBox1.Controls.Add(Me.Telefon_2TextBoxX)
        Me.GroupBox1.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.ExpandButtonVisible = False
        Me.GroupBox1.HideControlsWhenCollapsed = True
        Me.GroupBox1.Location = New System.Drawing.Point(786, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(385, 471)
        '
        '
        '
        Me.GroupBox1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.GroupBox1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.GroupBox1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.GroupBox1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GroupBox1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupBox1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupBox1.Style.GradientAngle = 90
        Me.GroupBox1.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.GroupBox1.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.GroupBox1.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GroupBox1.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GroupBox1.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.GroupBox1.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.GroupBox1.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GroupBox1.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.GroupBox1.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.GroupBox1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.GroupBox1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.GroupBox1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupBox1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupBox1.TitleStyle.GradientAngle = 90
        Me.GroupBox1.TitleText = "Anderer Rechnungsempfänger"
        '
        'Anschreiben_2TextBoxX
        '
        Me.Anschreiben_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Anschreiben_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Anschreiben_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Anschreiben_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Anschreiben_2", True))
        Me.Anschreiben_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Anschreiben_2TextBoxX.FocusHighlightEnabled = True
        Me.Anschreiben_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Anschreiben_2TextBoxX.Location = New System.Drawing.Point(90, 60)
        Me.Anschreiben_2TextBoxX.MaxLength = 100
        Me.Anschreiben_2TextBoxX.Name = "Anschreiben_2TextBoxX"
        Me.Anschreiben_2TextBoxX.PreventEnterBeep = True
        Me.Anschreiben_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.Anschreiben_2TextBoxX.TabIndex = 1
        '
        'AngehoerTextBoxX
        '
        Me.AngehoerTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AngehoerTextBoxX.Border.Class = "TextBoxBorder"
        Me.AngehoerTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AngehoerTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Angehoer", True))
        Me.AngehoerTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AngehoerTextBoxX.FocusHighlightEnabled = True
        Me.AngehoerTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AngehoerTextBoxX.Location = New System.Drawing.Point(90, 216)
        Me.AngehoerTextBoxX.MaxLength = 20
        Me.AngehoerTextBoxX.Name = "AngehoerTextBoxX"
        Me.AngehoerTextBoxX.PreventEnterBeep = True
        Me.AngehoerTextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.AngehoerTextBoxX.TabIndex = 7
        '
        'Ort_2TextBoxX
        '
        Me.Ort_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Ort_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Ort_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Ort_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Ort_2", True))
        Me.Ort_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Ort_2TextBoxX.FocusHighlightEnabled = True
        Me.Ort_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Ort_2TextBoxX.Location = New System.Drawing.Point(90, 190)
        Me.Ort_2TextBoxX.MaxLength = 50
        Me.Ort_2TextBoxX.Name = "Ort_2TextBoxX"
        Me.Ort_2TextBoxX.PreventEnterBeep = True
        Me.Ort_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.Ort_2TextBoxX.TabIndex = 6
        '
        'PLZ_2TextBoxX
        '
        Me.PLZ_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PLZ_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.PLZ_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PLZ_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "PLZ_2", True))
        Me.PLZ_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PLZ_2TextBoxX.FocusHighlightEnabled = True
        Me.PLZ_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PLZ_2TextBoxX.Location = New System.Drawing.Point(90, 164)
        Me.PLZ_2TextBoxX.MaxLength = 5
        Me.PLZ_2TextBoxX.Name = "PLZ_2TextBoxX"
        Me.PLZ_2TextBoxX.PreventEnterBeep = True
        Me.PLZ_2TextBoxX.Size = New System.Drawing.Size(77, 20)
        Me.PLZ_2TextBoxX.TabIndex = 5
        '
        'Strasse_2TextBoxX
        '
        Me.Strasse_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Strasse_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Strasse_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Strasse_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Strasse_2", True))
        Me.Strasse_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Strasse_2TextBoxX.FocusHighlightEnabled = True
        Me.Strasse_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Strasse_2TextBoxX.Location = New System.Drawing.Point(90, 138)
        Me.Strasse_2TextBoxX.MaxLength = 50
        Me.Strasse_2TextBoxX.Name = "Strasse_2TextBoxX"
        Me.Strasse_2TextBoxX.PreventEnterBeep = True
        Me.Strasse_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.Strasse_2TextBoxX.TabIndex = 4
        '
        'Vorname_2TextBoxX
        '
        Me.Vorname_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Vorname_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Vorname_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Vorname_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Vorname_2", True))
        Me.Vorname_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Vorname_2TextBoxX.FocusHighlightEnabled = True
        Me.Vorname_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Vorname_2TextBoxX.Location = New System.Drawing.Point(90, 112)
        Me.Vorname_2TextBoxX.MaxLength = 50
        Me.Vorname_2TextBoxX.Name = "Vorname_2TextBoxX"
        Me.Vorname_2TextBoxX.PreventEnterBeep = True
        Me.Vorname_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.Vorname_2TextBoxX.TabIndex = 3
        '
        'Nachname_2TextBoxX
        '
        Me.Nachname_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Nachname_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Nachname_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Nachname_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Nachname_2", True))
        Me.Nachname_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Nachname_2TextBoxX.FocusHighlightEnabled = True
        Me.Nachname_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Nachname_2TextBoxX.Location = New System.Drawing.Point(90, 86)
        Me.Nachname_2TextBoxX.MaxLength = 50
        Me.Nachname_2TextBoxX.Name = "Nachname_2TextBoxX"
        Me.Nachname_2TextBoxX.PreventEnterBeep = True
        Me.Nachname_2TextBoxX.Size = New System.Drawing.Size(273, 20)
        Me.Nachname_2TextBoxX.TabIndex = 2
        '
        'Anrede_2TextBoxX
        '
        Me.Anrede_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Anrede_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Anrede_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Anrede_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PatientenBindingSource, "Anrede_2", True))
        Me.Anrede_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Anrede_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Anrede_2TextBoxX.Location = New System.Drawing.Point(90, 34)
        Me.Anrede_2TextBoxX.MaxLength = 15
        Me.Anrede_2TextBoxX.Name = "Anrede_2TextBoxX"
        Me.Anrede_2TextBoxX.PreventEnterBeep = True
        Me.Anrede_2TextBoxX.Size = New System.Drawing.Size(77, 20)
        Me.Anrede_2TextBoxX.TabIndex = 0
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ExpandablePanel2
        Me.LayoutControlItem1.Height = 479
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Width = 392
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ExpandablePanel3
        Me.LayoutControlItem2.Height = 479
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Width = 390
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GroupBox1
        Me.LayoutControlItem3.Height = 479
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Width = 393
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelZuzahlungAutomatisch})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 755)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1354, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'ToolStripStatusLabelZuzahlungAutomatisch
        '
        Me.ToolStripStatusLabelZuzahlungAutomatisch.Name = "ToolStripStatusLabelZuzahlungAutomatisch"
        Me.ToolStripStatusLabelZuzahlungAutomatisch.Size = New System.Drawing.Size(428, 17)
        Me.ToolStripStatusLabelZuzahlungAutomatisch.Text = "Die Zuzahlungsbefreiung wurde automatisch ergänzt. Bitte prüfen Sie die Daten!"
        Me.ToolStripStatusLabelZuzahlungAutomatisch.Visible = False
        '
        'ERGO322014DataSetBindingSource
        '
        Me.ERGO322014DataSetBindingSource.DataSource = Me.ERGO32_2014DataSet
        Me.ERGO322014DataSetBindingSource.Position = 0
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'SuperValidatorBefreitab
        '
        Me.SuperValidatorBefreitab.ContainerControl = Me
        Me.SuperValidatorBefreitab.ErrorProvider = Me.ErrorProvider4
        Me.SuperValidatorBefreitab.Highlighter = Me.Highlighter4
        Me.SuperValidatorBefreitab.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator16
        '
        Me.RequiredFieldValidator16.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator16.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'HighlighterCheckBefreiung
        '
        Me.HighlighterCheckBefreiung.ContainerControl = Me
        Me.HighlighterCheckBefreiung.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperValidatorRegExLeerzeichenAnfang
        '
        Me.SuperValidatorRegExLeerzeichenAnfang.ContainerControl = Me
        Me.SuperValidatorRegExLeerzeichenAnfang.ErrorProvider = Me.ErrorProvider5
        Me.SuperValidatorRegExLeerzeichenAnfang.Highlighter = Me.Highlighter5
        Me.SuperValidatorRegExLeerzeichenAnfang.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RegularExpressionValidator1
        '
        Me.RegularExpressionValidator1.ErrorMessage = "Achtung! Bitte entfernen Sie die Leerzeichen am Anfang des Namens"
        Me.RegularExpressionValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        Me.RegularExpressionValidator1.ValidationExpression = "^[\S+].*"
        '
        'ErrorProvider5
        '
        Me.ErrorProvider5.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider5.ContainerControl = Me
        '
        'Highlighter5
        '
        Me.Highlighter5.ContainerControl = Me
        Me.Highlighter5.FocusHighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        Me.Highlighter5.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SuperValidatorRegExLeerzeichenEnde
        '
        Me.SuperValidatorRegExLeerzeichenEnde.ContainerControl = Me
        Me.SuperValidatorRegExLeerzeichenEnde.ErrorProvider = Me.ErrorProvider6
        Me.SuperValidatorRegExLeerzeichenEnde.Highlighter = Me.Highlighter6
        Me.SuperValidatorRegExLeerzeichenEnde.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RegularExpressionValidator2
        '
        Me.RegularExpressionValidator2.ErrorMessage = "Achtung! Bitte entfernen Sie die Leerzeichen am Ende des Namens"
        Me.RegularExpressionValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        Me.RegularExpressionValidator2.ValidationExpression = "^.*\S$"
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
        'FormPatienten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1354, 777)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PatientenBindingNavigator)
        Me.DoubleBuffered = True
        Me.HighlighterCheckBefreiung.SetHighlightColor(Me, DevComponents.DotNetBar.Validator.eHighlightColor.Green)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPatienten"
        Me.Tag = "FormPatienten"
        Me.Text = "Patientenverwaltung"
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VRechtskreisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFreiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VStatusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PatientenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PatientenBindingNavigator.ResumeLayout(False)
        Me.PatientenBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GeborenDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.LayoutControl1.ResumeLayout(False)
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        CType(Me.ReminderNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
        CType(Me.Befreit_abDateTimeInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ERGO322014DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
