Partial Class FormUser
    Inherits DevComponents.DotNetBar.Office2007Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim LfdnrLabel As System.Windows.Forms.Label
        Dim BerName1Label As System.Windows.Forms.Label
        Dim BerName2Label As System.Windows.Forms.Label
        Dim BerIKLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim StraßeLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim SchluesselLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim PasswortLabel As System.Windows.Forms.Label
        Dim BefreiungLabel As System.Windows.Forms.Label
        Dim PwdMd5Label As System.Windows.Forms.Label
        Dim LfdnrLabel1 As System.Windows.Forms.Label
        Dim BerTypLabel As System.Windows.Forms.Label
        Dim ZusatzoptionLabel As System.Windows.Forms.Label
        Dim Firmenname1Label As System.Windows.Forms.Label
        Dim SkontoLabel As System.Windows.Forms.Label
        Dim UpdateUhrzeitLabel As System.Windows.Forms.Label
        Dim KalenderfarbeLabel As System.Windows.Forms.Label
        Dim AnzeigeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormUser))
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnevan32DataSet = New Minezo.Jalnevan32DataSet()
        Me.CheckBoxCanCangeOtherTermine = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxCanViewVerordnungen = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXCanViewStammdat = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxCanViewUser = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXCanChangeAppSettings = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXCanChangeVerordnung = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXCanChangeStammdat = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXCanChangeUser = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.BerTypTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LfdnrTextBox1 = New System.Windows.Forms.TextBox()
        Me.BerechtigungenTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PwdMd5TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Firmenname1TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxPW2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPW1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LfdnrTextBox = New System.Windows.Forms.TextBox()
        Me.BenutzerBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BenutzerBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SchluesselComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VTarifbereichBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetTarifbereich = New DataSetTarifbereich()
        Me.RequiredFieldValidator5 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ZusatzoptionComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VLEGruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetLEGruppeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetLEGruppe = New DataSetLEGruppe()
        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.BenutzerTableAdapter = New Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter()
        Me.TableAdapterManager = New Minezo.Jalnevan32DataSetTableAdapters.TableAdapterManager()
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
        Me.GridColumn17 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn14 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn15 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn16 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn18 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn19 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn20 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn21 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn22 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn26 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.AnzeigeComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ExpandablePanel4 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.UpdateUhrzeitNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.TagesupdateCheckBox = New System.Windows.Forms.CheckBox()
        Me.ExpandablePanelSkonto = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonSkontoLoeschen = New System.Windows.Forms.Button()
        Me.ButtonSkontoNeu = New System.Windows.Forms.Button()
        Me.SuperGridControlSkonto = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumnTage = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnSkonto = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SkontoTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelPWQuality = New System.Windows.Forms.Label()
        Me.PanelPWScore = New System.Windows.Forms.Panel()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.KalenderfarbeComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BemerkungTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TelefonTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.OrtTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PLZTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StrasseTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.VornameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BerIKTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BerName2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BerName1TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ComboBoxBenutzertyp = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VBenTypBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetBenTypBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetBenTyp = New DataSetBenTyp()
        Me.BefreiungComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.VLEGruppeTableAdapter = New Minezo.DataSetLEGruppeTableAdapters.VLEGruppeTableAdapter()
        Me.VTarifbereichTableAdapter = New Minezo.DataSetTarifbereichTableAdapters.VTarifbereichTableAdapter()
        Me.VBenTypTableAdapter = New Minezo.DataSetBenTypTableAdapters.VBenTypTableAdapter()
        Me.DataSetComboItems = New DataSetComboItems()
        Me.DataSetComboItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VComboAnzeigeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VComboAnzeigeTableAdapter = New Minezo.DataSetComboItemsTableAdapters.vComboAnzeigeTableAdapter()
        LfdnrLabel = New System.Windows.Forms.Label()
        BerName1Label = New System.Windows.Forms.Label()
        BerName2Label = New System.Windows.Forms.Label()
        BerIKLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        StraßeLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        SchluesselLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        PasswortLabel = New System.Windows.Forms.Label()
        BefreiungLabel = New System.Windows.Forms.Label()
        PwdMd5Label = New System.Windows.Forms.Label()
        LfdnrLabel1 = New System.Windows.Forms.Label()
        BerTypLabel = New System.Windows.Forms.Label()
        ZusatzoptionLabel = New System.Windows.Forms.Label()
        Firmenname1Label = New System.Windows.Forms.Label()
        SkontoLabel = New System.Windows.Forms.Label()
        UpdateUhrzeitLabel = New System.Windows.Forms.Label()
        KalenderfarbeLabel = New System.Windows.Forms.Label()
        AnzeigeLabel = New System.Windows.Forms.Label()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BenutzerBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BenutzerBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VTarifbereichBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetTarifbereich, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VLEGruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetLEGruppeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetLEGruppe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.ExpandablePanel4.SuspendLayout()
        CType(Me.UpdateUhrzeitNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanelSkonto.SuspendLayout()
        Me.ExpandablePanel3.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        CType(Me.VBenTypBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetBenTypBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetBenTyp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DataSetComboItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetComboItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VComboAnzeigeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LfdnrLabel
        '
        LfdnrLabel.AutoSize = True
        LfdnrLabel.BackColor = System.Drawing.Color.White
        LfdnrLabel.Location = New System.Drawing.Point(409, 101)
        LfdnrLabel.Name = "LfdnrLabel"
        LfdnrLabel.Size = New System.Drawing.Size(30, 13)
        LfdnrLabel.TabIndex = 0
        LfdnrLabel.Text = "lfdnr:"
        '
        'BerName1Label
        '
        BerName1Label.AutoSize = True
        BerName1Label.BackColor = System.Drawing.Color.White
        BerName1Label.Location = New System.Drawing.Point(17, 74)
        BerName1Label.Name = "BerName1Label"
        BerName1Label.Size = New System.Drawing.Size(96, 13)
        BerName1Label.TabIndex = 4
        BerName1Label.Text = "Praxisbezeichnung"
        '
        'BerName2Label
        '
        BerName2Label.AutoSize = True
        BerName2Label.BackColor = System.Drawing.Color.White
        BerName2Label.Location = New System.Drawing.Point(20, 97)
        BerName2Label.Name = "BerName2Label"
        BerName2Label.Size = New System.Drawing.Size(76, 13)
        BerName2Label.TabIndex = 6
        BerName2Label.Text = "Praxisbetreiber"
        '
        'BerIKLabel
        '
        BerIKLabel.AutoSize = True
        BerIKLabel.BackColor = System.Drawing.Color.White
        BerIKLabel.Location = New System.Drawing.Point(20, 126)
        BerIKLabel.Name = "BerIKLabel"
        BerIKLabel.Size = New System.Drawing.Size(62, 13)
        BerIKLabel.TabIndex = 8
        BerIKLabel.Text = "Betreiber IK"
        '
        'VornameLabel
        '
        VornameLabel.AutoSize = True
        VornameLabel.BackColor = System.Drawing.Color.White
        VornameLabel.Location = New System.Drawing.Point(20, 152)
        VornameLabel.Name = "VornameLabel"
        VornameLabel.Size = New System.Drawing.Size(85, 13)
        VornameLabel.TabIndex = 10
        VornameLabel.Text = "Ansprechpartner"
        '
        'StraßeLabel
        '
        StraßeLabel.AutoSize = True
        StraßeLabel.BackColor = System.Drawing.Color.White
        StraßeLabel.Location = New System.Drawing.Point(20, 181)
        StraßeLabel.Name = "StraßeLabel"
        StraßeLabel.Size = New System.Drawing.Size(45, 13)
        StraßeLabel.TabIndex = 14
        StraßeLabel.Text = "Strasse:"
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.BackColor = System.Drawing.Color.White
        PLZLabel.Location = New System.Drawing.Point(20, 207)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(30, 13)
        PLZLabel.TabIndex = 16
        PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.BackColor = System.Drawing.Color.White
        OrtLabel.Location = New System.Drawing.Point(275, 204)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(24, 13)
        OrtLabel.TabIndex = 18
        OrtLabel.Text = "Ort:"
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.BackColor = System.Drawing.Color.White
        TelefonLabel.Location = New System.Drawing.Point(20, 233)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(46, 13)
        TelefonLabel.TabIndex = 20
        TelefonLabel.Text = "Telefon:"
        '
        'SchluesselLabel
        '
        SchluesselLabel.AutoSize = True
        SchluesselLabel.BackColor = System.Drawing.Color.White
        SchluesselLabel.Location = New System.Drawing.Point(20, 341)
        SchluesselLabel.Name = "SchluesselLabel"
        SchluesselLabel.Size = New System.Drawing.Size(63, 13)
        SchluesselLabel.TabIndex = 22
        SchluesselLabel.Text = "Tarifbereich"
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.BackColor = System.Drawing.Color.White
        BemerkungLabel.Location = New System.Drawing.Point(20, 312)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(113, 13)
        BemerkungLabel.TabIndex = 24
        BemerkungLabel.Text = "Steuernummer / UstID"
        '
        'PasswortLabel
        '
        PasswortLabel.AutoSize = True
        PasswortLabel.BackColor = System.Drawing.Color.White
        PasswortLabel.Location = New System.Drawing.Point(81, 44)
        PasswortLabel.Name = "PasswortLabel"
        PasswortLabel.Size = New System.Drawing.Size(53, 13)
        PasswortLabel.TabIndex = 26
        PasswortLabel.Text = "Passwort:"
        '
        'BefreiungLabel
        '
        BefreiungLabel.AutoSize = True
        BefreiungLabel.BackColor = System.Drawing.Color.White
        BefreiungLabel.Location = New System.Drawing.Point(332, 313)
        BefreiungLabel.Name = "BefreiungLabel"
        BefreiungLabel.Size = New System.Drawing.Size(100, 13)
        BefreiungLabel.TabIndex = 46
        BefreiungLabel.Text = "Umsatzsteuerbefreit"
        '
        'PwdMd5Label
        '
        PwdMd5Label.AutoSize = True
        PwdMd5Label.Location = New System.Drawing.Point(1112, 262)
        PwdMd5Label.Name = "PwdMd5Label"
        PwdMd5Label.Size = New System.Drawing.Size(55, 13)
        PwdMd5Label.TabIndex = 57
        PwdMd5Label.Text = "Pwd Md5:"
        PwdMd5Label.Visible = False
        '
        'LfdnrLabel1
        '
        LfdnrLabel1.AutoSize = True
        LfdnrLabel1.Location = New System.Drawing.Point(1137, 312)
        LfdnrLabel1.Name = "LfdnrLabel1"
        LfdnrLabel1.Size = New System.Drawing.Size(30, 13)
        LfdnrLabel1.TabIndex = 59
        LfdnrLabel1.Text = "lfdnr:"
        LfdnrLabel1.Visible = False
        '
        'BerTypLabel
        '
        BerTypLabel.AutoSize = True
        BerTypLabel.Location = New System.Drawing.Point(1120, 338)
        BerTypLabel.Name = "BerTypLabel"
        BerTypLabel.Size = New System.Drawing.Size(47, 13)
        BerTypLabel.TabIndex = 60
        BerTypLabel.Text = "Ber Typ:"
        BerTypLabel.Visible = False
        '
        'ZusatzoptionLabel
        '
        ZusatzoptionLabel.AutoSize = True
        ZusatzoptionLabel.BackColor = System.Drawing.Color.White
        ZusatzoptionLabel.Location = New System.Drawing.Point(20, 368)
        ZusatzoptionLabel.Name = "ZusatzoptionLabel"
        ZusatzoptionLabel.Size = New System.Drawing.Size(126, 13)
        ZusatzoptionLabel.TabIndex = 62
        ZusatzoptionLabel.Text = "Leistungserbringergruppe"
        '
        'Firmenname1Label
        '
        Firmenname1Label.AutoSize = True
        Firmenname1Label.BackColor = System.Drawing.Color.White
        Firmenname1Label.Location = New System.Drawing.Point(20, 258)
        Firmenname1Label.Name = "Firmenname1Label"
        Firmenname1Label.Size = New System.Drawing.Size(39, 13)
        Firmenname1Label.TabIndex = 63
        Firmenname1Label.Text = "E-Mail:"
        '
        'SkontoLabel
        '
        SkontoLabel.AutoSize = True
        SkontoLabel.Location = New System.Drawing.Point(1122, 373)
        SkontoLabel.Name = "SkontoLabel"
        SkontoLabel.Size = New System.Drawing.Size(42, 13)
        SkontoLabel.TabIndex = 68
        SkontoLabel.Text = "skonto:"
        SkontoLabel.Visible = False
        '
        'UpdateUhrzeitLabel
        '
        UpdateUhrzeitLabel.AutoSize = True
        UpdateUhrzeitLabel.BackColor = System.Drawing.Color.White
        UpdateUhrzeitLabel.Location = New System.Drawing.Point(10, 61)
        UpdateUhrzeitLabel.Name = "UpdateUhrzeitLabel"
        UpdateUhrzeitLabel.Size = New System.Drawing.Size(126, 13)
        UpdateUhrzeitLabel.TabIndex = 3
        UpdateUhrzeitLabel.Text = "Uhrzeit der Übertragung: "
        '
        'KalenderfarbeLabel
        '
        KalenderfarbeLabel.AutoSize = True
        KalenderfarbeLabel.Location = New System.Drawing.Point(356, 291)
        KalenderfarbeLabel.Name = "KalenderfarbeLabel"
        KalenderfarbeLabel.Size = New System.Drawing.Size(76, 13)
        KalenderfarbeLabel.TabIndex = 65
        KalenderfarbeLabel.Text = "Kalenderfarbe:"
        '
        'AnzeigeLabel
        '
        AnzeigeLabel.AutoSize = True
        AnzeigeLabel.Location = New System.Drawing.Point(391, 149)
        AnzeigeLabel.Name = "AnzeigeLabel"
        AnzeigeLabel.Size = New System.Drawing.Size(48, 13)
        AnzeigeLabel.TabIndex = 72
        AnzeigeLabel.Text = "Anzeige:"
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
        'CheckBoxCanCangeOtherTermine
        '
        Me.CheckBoxCanCangeOtherTermine.BackColor = System.Drawing.Color.White
        Me.CheckBoxCanCangeOtherTermine.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxCanCangeOtherTermine.CheckValue = "0"
        Me.CheckBoxCanCangeOtherTermine.CheckValueChecked = "1"
        Me.CheckBoxCanCangeOtherTermine.CheckValueUnchecked = "0"
        Me.CheckBoxCanCangeOtherTermine.Location = New System.Drawing.Point(17, 239)
        Me.CheckBoxCanCangeOtherTermine.Name = "CheckBoxCanCangeOtherTermine"
        Me.CheckBoxCanCangeOtherTermine.Size = New System.Drawing.Size(264, 23)
        Me.CheckBoxCanCangeOtherTermine.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxCanCangeOtherTermine.TabIndex = 7
        Me.CheckBoxCanCangeOtherTermine.Text = "darf Termine anderer Benutzer anlegen/ändern"
        '
        'CheckBoxCanViewVerordnungen
        '
        Me.CheckBoxCanViewVerordnungen.BackColor = System.Drawing.Color.White
        Me.CheckBoxCanViewVerordnungen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxCanViewVerordnungen.CheckValue = "0"
        Me.CheckBoxCanViewVerordnungen.CheckValueChecked = "1"
        Me.CheckBoxCanViewVerordnungen.CheckValueUnchecked = "0"
        Me.CheckBoxCanViewVerordnungen.Location = New System.Drawing.Point(17, 152)
        Me.CheckBoxCanViewVerordnungen.Name = "CheckBoxCanViewVerordnungen"
        Me.CheckBoxCanViewVerordnungen.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxCanViewVerordnungen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxCanViewVerordnungen.TabIndex = 4
        Me.CheckBoxCanViewVerordnungen.Text = "darf Verordnungen einsehen"
        '
        'CheckBoxXCanViewStammdat
        '
        Me.CheckBoxXCanViewStammdat.BackColor = System.Drawing.Color.White
        Me.CheckBoxXCanViewStammdat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXCanViewStammdat.CheckValue = "0"
        Me.CheckBoxXCanViewStammdat.CheckValueChecked = "1"
        Me.CheckBoxXCanViewStammdat.CheckValueUnchecked = "0"
        Me.CheckBoxXCanViewStammdat.Location = New System.Drawing.Point(17, 94)
        Me.CheckBoxXCanViewStammdat.Name = "CheckBoxXCanViewStammdat"
        Me.CheckBoxXCanViewStammdat.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxXCanViewStammdat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXCanViewStammdat.TabIndex = 2
        Me.CheckBoxXCanViewStammdat.Text = "darf Stammdaten einsehen"
        '
        'CheckBoxCanViewUser
        '
        Me.CheckBoxCanViewUser.BackColor = System.Drawing.Color.White
        Me.CheckBoxCanViewUser.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxCanViewUser.CheckValue = "0"
        Me.CheckBoxCanViewUser.CheckValueChecked = "1"
        Me.CheckBoxCanViewUser.CheckValueUnchecked = "0"
        Me.CheckBoxCanViewUser.Location = New System.Drawing.Point(17, 39)
        Me.CheckBoxCanViewUser.Name = "CheckBoxCanViewUser"
        Me.CheckBoxCanViewUser.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxCanViewUser.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxCanViewUser.TabIndex = 0
        Me.CheckBoxCanViewUser.Text = "darf Benutzerdaten einsehen"
        '
        'CheckBoxXCanChangeAppSettings
        '
        Me.CheckBoxXCanChangeAppSettings.BackColor = System.Drawing.Color.White
        Me.CheckBoxXCanChangeAppSettings.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXCanChangeAppSettings.CheckValue = "0"
        Me.CheckBoxXCanChangeAppSettings.CheckValueChecked = "1"
        Me.CheckBoxXCanChangeAppSettings.CheckValueUnchecked = "0"
        Me.CheckBoxXCanChangeAppSettings.Location = New System.Drawing.Point(17, 210)
        Me.CheckBoxXCanChangeAppSettings.Name = "CheckBoxXCanChangeAppSettings"
        Me.CheckBoxXCanChangeAppSettings.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxXCanChangeAppSettings.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXCanChangeAppSettings.TabIndex = 6
        Me.CheckBoxXCanChangeAppSettings.Text = "darf Programmeinstellungen ändern"
        '
        'CheckBoxXCanChangeVerordnung
        '
        Me.CheckBoxXCanChangeVerordnung.BackColor = System.Drawing.Color.White
        Me.CheckBoxXCanChangeVerordnung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXCanChangeVerordnung.CheckValue = "0"
        Me.CheckBoxXCanChangeVerordnung.CheckValueChecked = "1"
        Me.CheckBoxXCanChangeVerordnung.CheckValueUnchecked = "0"
        Me.CheckBoxXCanChangeVerordnung.Location = New System.Drawing.Point(45, 181)
        Me.CheckBoxXCanChangeVerordnung.Name = "CheckBoxXCanChangeVerordnung"
        Me.CheckBoxXCanChangeVerordnung.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxXCanChangeVerordnung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXCanChangeVerordnung.TabIndex = 5
        Me.CheckBoxXCanChangeVerordnung.Text = "darf Verordnungen anlegen/ändern"
        '
        'CheckBoxXCanChangeStammdat
        '
        Me.CheckBoxXCanChangeStammdat.BackColor = System.Drawing.Color.White
        Me.CheckBoxXCanChangeStammdat.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXCanChangeStammdat.CheckValue = "0"
        Me.CheckBoxXCanChangeStammdat.CheckValueChecked = "1"
        Me.CheckBoxXCanChangeStammdat.CheckValueUnchecked = "0"
        Me.CheckBoxXCanChangeStammdat.Location = New System.Drawing.Point(45, 123)
        Me.CheckBoxXCanChangeStammdat.Name = "CheckBoxXCanChangeStammdat"
        Me.CheckBoxXCanChangeStammdat.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxXCanChangeStammdat.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXCanChangeStammdat.TabIndex = 3
        Me.CheckBoxXCanChangeStammdat.Text = "darf Stammdaten anlegen / ändern"
        '
        'CheckBoxXCanChangeUser
        '
        Me.CheckBoxXCanChangeUser.BackColor = System.Drawing.Color.White
        Me.CheckBoxXCanChangeUser.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXCanChangeUser.CheckValue = "0"
        Me.CheckBoxXCanChangeUser.CheckValueChecked = "1"
        Me.CheckBoxXCanChangeUser.CheckValueUnchecked = "0"
        Me.CheckBoxXCanChangeUser.Location = New System.Drawing.Point(45, 65)
        Me.CheckBoxXCanChangeUser.Name = "CheckBoxXCanChangeUser"
        Me.CheckBoxXCanChangeUser.Size = New System.Drawing.Size(203, 23)
        Me.CheckBoxXCanChangeUser.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXCanChangeUser.TabIndex = 1
        Me.CheckBoxXCanChangeUser.Text = "darf Benutzer anlegen/ändern"
        '
        'BerTypTextBoxX
        '
        Me.BerTypTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.BerTypTextBoxX.Border.Class = "TextBoxBorder"
        Me.BerTypTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BerTypTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "BerTyp", True))
        Me.BerTypTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BerTypTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BerTypTextBoxX.Location = New System.Drawing.Point(1173, 335)
        Me.BerTypTextBoxX.Name = "BerTypTextBoxX"
        Me.BerTypTextBoxX.PreventEnterBeep = True
        Me.BerTypTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.BerTypTextBoxX.TabIndex = 61
        Me.BerTypTextBoxX.Visible = False
        '
        'LfdnrTextBox1
        '
        Me.LfdnrTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "lfdnr", True))
        Me.LfdnrTextBox1.Location = New System.Drawing.Point(1170, 309)
        Me.LfdnrTextBox1.Name = "LfdnrTextBox1"
        Me.LfdnrTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.LfdnrTextBox1.TabIndex = 60
        Me.LfdnrTextBox1.Visible = False
        '
        'BerechtigungenTextBoxX
        '
        Me.BerechtigungenTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.BerechtigungenTextBoxX.Border.Class = "TextBoxBorder"
        Me.BerechtigungenTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BerechtigungenTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Berechtigungen", True))
        Me.BerechtigungenTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BerechtigungenTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BerechtigungenTextBoxX.Location = New System.Drawing.Point(328, 68)
        Me.BerechtigungenTextBoxX.Name = "BerechtigungenTextBoxX"
        Me.BerechtigungenTextBoxX.PreventEnterBeep = True
        Me.BerechtigungenTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.BerechtigungenTextBoxX.TabIndex = 59
        '
        'PwdMd5TextBoxX
        '
        Me.PwdMd5TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PwdMd5TextBoxX.Border.Class = "TextBoxBorder"
        Me.PwdMd5TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PwdMd5TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "PwdMd5", True))
        Me.PwdMd5TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PwdMd5TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PwdMd5TextBoxX.Location = New System.Drawing.Point(1173, 260)
        Me.PwdMd5TextBoxX.Name = "PwdMd5TextBoxX"
        Me.PwdMd5TextBoxX.PreventEnterBeep = True
        Me.PwdMd5TextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.PwdMd5TextBoxX.TabIndex = 58
        '
        'Firmenname1TextBoxX
        '
        Me.Firmenname1TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Firmenname1TextBoxX.Border.Class = "TextBoxBorder"
        Me.Firmenname1TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Firmenname1TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Firmenname1", True))
        Me.Firmenname1TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Firmenname1TextBoxX.FocusHighlightEnabled = True
        Me.Firmenname1TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Firmenname1TextBoxX.Location = New System.Drawing.Point(152, 253)
        Me.Firmenname1TextBoxX.MaxLength = 30
        Me.Firmenname1TextBoxX.Name = "Firmenname1TextBoxX"
        Me.Firmenname1TextBoxX.PreventEnterBeep = True
        Me.Firmenname1TextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Firmenname1TextBoxX.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(312, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 24)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "Passwort anzeigen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxPW2
        '
        Me.TextBoxPW2.Location = New System.Drawing.Point(151, 69)
        Me.TextBoxPW2.MaxLength = 100
        Me.TextBoxPW2.Name = "TextBoxPW2"
        Me.TextBoxPW2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPW2.Size = New System.Drawing.Size(146, 20)
        Me.TextBoxPW2.TabIndex = 1
        '
        'TextBoxPW1
        '
        Me.TextBoxPW1.Location = New System.Drawing.Point(151, 41)
        Me.TextBoxPW1.MaxLength = 100
        Me.TextBoxPW1.Name = "TextBoxPW1"
        Me.TextBoxPW1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPW1.Size = New System.Drawing.Size(146, 20)
        Me.TextBoxPW1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(21, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 13)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Passwort Wiederholen"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Benutzertyp:"
        '
        'LfdnrTextBox
        '
        Me.LfdnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "lfdnr", True))
        Me.LfdnrTextBox.Enabled = False
        Me.LfdnrTextBox.Location = New System.Drawing.Point(445, 98)
        Me.LfdnrTextBox.Name = "LfdnrTextBox"
        Me.LfdnrTextBox.Size = New System.Drawing.Size(131, 20)
        Me.LfdnrTextBox.TabIndex = 1
        '
        'BenutzerBindingNavigator
        '
        Me.BenutzerBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BenutzerBindingNavigator.BindingSource = Me.BenutzerBindingSource
        Me.BenutzerBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BenutzerBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BenutzerBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorSeparator2, Me.BenutzerBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonReload})
        Me.BenutzerBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BenutzerBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BenutzerBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BenutzerBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BenutzerBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BenutzerBindingNavigator.Name = "BenutzerBindingNavigator"
        Me.BenutzerBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BenutzerBindingNavigator.Size = New System.Drawing.Size(1489, 25)
        Me.BenutzerBindingNavigator.TabIndex = 1
        Me.BenutzerBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.ForeColor = System.Drawing.Color.Red
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(71, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.beginning1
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
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.beginning2
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(62, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzter"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BenutzerBindingNavigatorSaveItem
        '
        Me.BenutzerBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.ForestGreen
        Me.BenutzerBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.BenutzerBindingNavigatorSaveItem.Name = "BenutzerBindingNavigatorSaveItem"
        Me.BenutzerBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.BenutzerBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonReload.Text = "Aktualisieren"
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
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'SchluesselComboBoxEx
        '
        Me.SchluesselComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BenutzerBindingSource, "Schluessel", True))
        Me.SchluesselComboBoxEx.DataSource = Me.VTarifbereichBindingSource
        Me.SchluesselComboBoxEx.DisplayMember = "Tarifbereich"
        Me.SchluesselComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SchluesselComboBoxEx.DropDownColumns = "Code,Tarifbereich"
        Me.SchluesselComboBoxEx.DropDownColumnsHeaders = "Schlüssel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tarifbereich"
        Me.SchluesselComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SchluesselComboBoxEx.FocusHighlightEnabled = True
        Me.SchluesselComboBoxEx.FormattingEnabled = True
        Me.SchluesselComboBoxEx.ItemHeight = 14
        Me.SchluesselComboBoxEx.Location = New System.Drawing.Point(152, 338)
        Me.SchluesselComboBoxEx.Name = "SchluesselComboBoxEx"
        Me.SchluesselComboBoxEx.Size = New System.Drawing.Size(424, 20)
        Me.SchluesselComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SchluesselComboBoxEx.TabIndex = 12
        Me.SuperValidator1.SetValidator1(Me.SchluesselComboBoxEx, Me.RequiredFieldValidator5)
        Me.SchluesselComboBoxEx.ValueMember = "Code"
        '
        'VTarifbereichBindingSource
        '
        Me.VTarifbereichBindingSource.DataMember = "VTarifbereich"
        Me.VTarifbereichBindingSource.DataSource = Me.DataSetTarifbereich
        '
        'DataSetTarifbereich
        '
        Me.DataSetTarifbereich.DataSetName = "DataSetTarifbereich"
        Me.DataSetTarifbereich.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RequiredFieldValidator5
        '
        Me.RequiredFieldValidator5.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator5.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ZusatzoptionComboBoxEx
        '
        Me.ZusatzoptionComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BenutzerBindingSource, "Zusatzoption", True))
        Me.ZusatzoptionComboBoxEx.DataSource = Me.VLEGruppeBindingSource
        Me.ZusatzoptionComboBoxEx.DisplayMember = "Beschreibung"
        Me.ZusatzoptionComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ZusatzoptionComboBoxEx.DropDownColumns = "Code,Beschreibung"
        Me.ZusatzoptionComboBoxEx.DropDownColumnsHeaders = "Schlüssel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Beschreibung"
        Me.ZusatzoptionComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ZusatzoptionComboBoxEx.FocusHighlightEnabled = True
        Me.ZusatzoptionComboBoxEx.FormattingEnabled = True
        Me.ZusatzoptionComboBoxEx.ItemHeight = 14
        Me.ZusatzoptionComboBoxEx.Location = New System.Drawing.Point(152, 364)
        Me.ZusatzoptionComboBoxEx.Name = "ZusatzoptionComboBoxEx"
        Me.ZusatzoptionComboBoxEx.Size = New System.Drawing.Size(424, 20)
        Me.ZusatzoptionComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ZusatzoptionComboBoxEx.TabIndex = 13
        Me.SuperValidator1.SetValidator1(Me.ZusatzoptionComboBoxEx, Me.RequiredFieldValidator6)
        Me.ZusatzoptionComboBoxEx.ValueMember = "Code"
        '
        'VLEGruppeBindingSource
        '
        Me.DataSetLEGruppeBindingSource.DataSource = Me.DataSetLEGruppe
        Me.VLEGruppeBindingSource.DataSource = Me.DataSetLEGruppeBindingSource
        Me.VLEGruppeBindingSource.DataMember = "VLEGruppe"
        '
        'DataSetLEGruppeBindingSource
        '
        Me.DataSetLEGruppeBindingSource.Position = 0
        '
        'DataSetLEGruppe
        '
        Me.DataSetLEGruppe.DataSetName = "DataSetLEGruppe"
        Me.DataSetLEGruppe.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RequiredFieldValidator6
        '
        Me.RequiredFieldValidator6.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator6.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'BenutzerTableAdapter
        '
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BenutzerTableAdapter = Me.BenutzerTableAdapter
        Me.TableAdapterManager.DatenannahmestellenTableAdapter = Nothing
        Me.TableAdapterManager.DruckerparameterTableAdapter = Nothing
        Me.TableAdapterManager.EDV_UserTableAdapter = Nothing
        Me.TableAdapterManager.NutzdatenTableAdapter = Nothing
        Me.TableAdapterManager.ProgrammeTableAdapter = Nothing
        Me.TableAdapterManager.StartparameterTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Jalnevan32DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.BackColor = System.Drawing.Color.White
        Me.CollapsibleSplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SplitterUser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 25)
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
        Me.CollapsibleSplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel4)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanelSkonto)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(SkontoLabel)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel3)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel2)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(BerTypLabel)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.BerTypTextBoxX)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(LfdnrLabel1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.PwdMd5TextBoxX)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LfdnrTextBox1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(PwdMd5Label)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1489, 758)
        Me.CollapsibleSplitContainer1.SplitterDistance = My.MySettings.Default.SplitterUser
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 2
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn17)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn24)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn14)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn15)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn16)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn18)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn19)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn20)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn21)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn22)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn23)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn25)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn26)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.BenutzerBindingSource
        Me.SuperGridControl1.Size = New System.Drawing.Size(1489, 194)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "lfdnr"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "lfdnr"
        Me.GridColumn1.Name = "lfdnr"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "BerTyp"
        Me.GridColumn2.HeaderText = "Benutzertyp"
        Me.GridColumn2.Name = "BerTyp"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "BerName1"
        Me.GridColumn3.HeaderText = "Praxisbezeichnung"
        Me.GridColumn3.Name = "BerName1"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "BerName2"
        Me.GridColumn4.HeaderText = "Praxisbetreiber"
        Me.GridColumn4.Name = "BerName2"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "BerIK"
        Me.GridColumn5.HeaderText = "Betreiber IK"
        Me.GridColumn5.Name = "BerIK"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Vorname"
        Me.GridColumn6.HeaderText = "Ansprechpartner"
        Me.GridColumn6.Name = "Vorname"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Geboren"
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn7.HeaderText = "Geboren"
        Me.GridColumn7.Name = "Geboren"
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Strasse"
        Me.GridColumn8.HeaderText = "Strasse"
        Me.GridColumn8.Name = "Strasse"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "PLZ"
        Me.GridColumn9.HeaderText = "PLZ"
        Me.GridColumn9.Name = "PLZ"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Ort"
        Me.GridColumn10.HeaderText = "Ort"
        Me.GridColumn10.Name = "Ort"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Telefon"
        Me.GridColumn11.HeaderText = "Telefon"
        Me.GridColumn11.Name = "Telefon"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Schluessel"
        Me.GridColumn12.HeaderText = "Tarifkennzeichen"
        Me.GridColumn12.Name = "Schluessel"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Zusatzoption"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn17.HeaderText = "LE-Gruppe"
        Me.GridColumn17.Name = "Zusatzoption"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Bemerkung"
        Me.GridColumn13.HeaderText = "Steuernummer"
        Me.GridColumn13.Name = "Bemerkung"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Befreiung"
        Me.GridColumn24.HeaderText = "Befreiung"
        Me.GridColumn24.Name = "Befreiung"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Passwort"
        Me.GridColumn14.HeaderText = "Passwort"
        Me.GridColumn14.Name = "Passwort"
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Anzeige"
        Me.GridColumn15.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn15.HeaderText = "Anzeige"
        Me.GridColumn15.Name = "Anzeige"
        Me.GridColumn15.Visible = False
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Berechtigungen"
        Me.GridColumn16.HeaderText = "Berechtigungen"
        Me.GridColumn16.Name = "Berechtigungen"
        Me.GridColumn16.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "BenStatus"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn18.HeaderText = "BenStatus"
        Me.GridColumn18.Name = "BenStatus"
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Aktiv"
        Me.GridColumn19.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn19.HeaderText = "Aktiv"
        Me.GridColumn19.Name = "Aktiv"
        Me.GridColumn19.Visible = False
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Pause"
        Me.GridColumn20.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn20.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn20.HeaderText = "Pause"
        Me.GridColumn20.Name = "Pause"
        Me.GridColumn20.Visible = False
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Firmenname1"
        Me.GridColumn21.HeaderText = "EMail"
        Me.GridColumn21.Name = "Firmenname1"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Firmenname2"
        Me.GridColumn22.HeaderText = "Firmenname2"
        Me.GridColumn22.Name = "Firmenname2"
        Me.GridColumn22.Visible = False
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Firmenname3"
        Me.GridColumn23.HeaderText = "Firmenname3"
        Me.GridColumn23.Name = "Firmenname3"
        Me.GridColumn23.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Servicedate"
        Me.GridColumn25.HeaderText = "Servicedate"
        Me.GridColumn25.Name = "Servicedate"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "PwdMd5"
        Me.GridColumn26.HeaderText = "PwdMd5"
        Me.GridColumn26.Name = "PwdMd5"
        Me.GridColumn26.Visible = False
        '
        'AnzeigeComboBoxEx
        '
        Me.AnzeigeComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BenutzerBindingSource, "Anzeige", True))
        Me.AnzeigeComboBoxEx.DataSource = Me.VComboAnzeigeBindingSource
        Me.AnzeigeComboBoxEx.DisplayMember = "TXT"
        Me.AnzeigeComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.AnzeigeComboBoxEx.FormattingEnabled = True
        Me.AnzeigeComboBoxEx.ItemHeight = 14
        Me.AnzeigeComboBoxEx.Location = New System.Drawing.Point(445, 147)
        Me.AnzeigeComboBoxEx.Name = "AnzeigeComboBoxEx"
        Me.AnzeigeComboBoxEx.Size = New System.Drawing.Size(131, 20)
        Me.AnzeigeComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.AnzeigeComboBoxEx.TabIndex = 73
        Me.AnzeigeComboBoxEx.ValueMember = "IDX"
        '
        'ExpandablePanel4
        '
        Me.ExpandablePanel4.AutoScroll = True
        Me.ExpandablePanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel4.Controls.Add(Me.RichTextBox1)
        Me.ExpandablePanel4.Controls.Add(Me.UpdateUhrzeitNumericUpDown)
        Me.ExpandablePanel4.Controls.Add(UpdateUhrzeitLabel)
        Me.ExpandablePanel4.Controls.Add(Me.TagesupdateCheckBox)
        Me.ExpandablePanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel4.ExpandButtonVisible = False
        Me.ExpandablePanel4.HideControlsWhenCollapsed = True
        Me.ExpandablePanel4.Location = New System.Drawing.Point(1088, 177)
        Me.ExpandablePanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel4.Name = "ExpandablePanel4"
        Me.ExpandablePanel4.Size = New System.Drawing.Size(292, 238)
        Me.ExpandablePanel4.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel4.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel4.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel4.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel4.Style.GradientAngle = 90
        Me.ExpandablePanel4.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel4.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel4.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel4.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel4.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel4.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel4.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel4.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel4.TabIndex = 72
        Me.ExpandablePanel4.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel4.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel4.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel4.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel4.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel4.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel4.TitleText = "Benachrichtigungen"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(14, 98)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(248, 123)
        Me.RichTextBox1.TabIndex = 6
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'UpdateUhrzeitNumericUpDown
        '
        Me.UpdateUhrzeitNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BenutzerBindingSource, "UpdateUhrzeit", True, DataSourceUpdateMode.OnValidation, 0D))
        Me.UpdateUhrzeitNumericUpDown.Location = New System.Drawing.Point(142, 58)
        Me.UpdateUhrzeitNumericUpDown.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.UpdateUhrzeitNumericUpDown.Name = "UpdateUhrzeitNumericUpDown"
        Me.UpdateUhrzeitNumericUpDown.Size = New System.Drawing.Size(120, 20)
        Me.UpdateUhrzeitNumericUpDown.TabIndex = 5
        '
        'TagesupdateCheckBox
        '
        Me.TagesupdateCheckBox.BackColor = System.Drawing.Color.White
        Me.TagesupdateCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.BenutzerBindingSource, "Tagesupdate", True, DataSourceUpdateMode.OnValidation, False))
        Me.TagesupdateCheckBox.Location = New System.Drawing.Point(13, 34)
        Me.TagesupdateCheckBox.Name = "TagesupdateCheckBox"
        Me.TagesupdateCheckBox.Size = New System.Drawing.Size(189, 24)
        Me.TagesupdateCheckBox.TabIndex = 3
        Me.TagesupdateCheckBox.Text = "Tagesplan per EMail schicken"
        Me.TagesupdateCheckBox.UseVisualStyleBackColor = False
        '
        'ExpandablePanelSkonto
        '
        Me.ExpandablePanelSkonto.AutoScroll = True
        Me.ExpandablePanelSkonto.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanelSkonto.Controls.Add(Me.ButtonSkontoLoeschen)
        Me.ExpandablePanelSkonto.Controls.Add(Me.ButtonSkontoNeu)
        Me.ExpandablePanelSkonto.Controls.Add(Me.SuperGridControlSkonto)
        Me.ExpandablePanelSkonto.Controls.Add(Me.SkontoTextBoxX)
        Me.ExpandablePanelSkonto.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanelSkonto.ExpandButtonVisible = False
        Me.ExpandablePanelSkonto.HideControlsWhenCollapsed = True
        Me.ExpandablePanelSkonto.Location = New System.Drawing.Point(1088, 4)
        Me.ExpandablePanelSkonto.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanelSkonto.Name = "ExpandablePanelSkonto"
        Me.ExpandablePanelSkonto.Size = New System.Drawing.Size(292, 165)
        Me.ExpandablePanelSkonto.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanelSkonto.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanelSkonto.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanelSkonto.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanelSkonto.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanelSkonto.Style.GradientAngle = 90
        Me.ExpandablePanelSkonto.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanelSkonto.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanelSkonto.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanelSkonto.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanelSkonto.TabIndex = 70
        Me.ExpandablePanelSkonto.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanelSkonto.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanelSkonto.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanelSkonto.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanelSkonto.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanelSkonto.TitleStyle.GradientAngle = 90
        Me.ExpandablePanelSkonto.TitleText = "Skonto bei Kassenabrechnung"
        '
        'ButtonSkontoLoeschen
        '
        Me.ButtonSkontoLoeschen.Location = New System.Drawing.Point(210, 138)
        Me.ButtonSkontoLoeschen.Name = "ButtonSkontoLoeschen"
        Me.ButtonSkontoLoeschen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSkontoLoeschen.TabIndex = 3
        Me.ButtonSkontoLoeschen.Text = "Löschen"
        Me.ButtonSkontoLoeschen.UseVisualStyleBackColor = True
        '
        'ButtonSkontoNeu
        '
        Me.ButtonSkontoNeu.Location = New System.Drawing.Point(3, 138)
        Me.ButtonSkontoNeu.Name = "ButtonSkontoNeu"
        Me.ButtonSkontoNeu.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSkontoNeu.TabIndex = 2
        Me.ButtonSkontoNeu.Text = "Neu"
        Me.ButtonSkontoNeu.UseVisualStyleBackColor = True
        '
        'SuperGridControlSkonto
        '
        Me.SuperGridControlSkonto.BackColor = System.Drawing.Color.White
        Me.SuperGridControlSkonto.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
        Me.SuperGridControlSkonto.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlSkonto.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlSkonto.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlSkonto.Location = New System.Drawing.Point(3, 30)
        Me.SuperGridControlSkonto.Name = "SuperGridControlSkonto"
        '
        '
        '
        Me.SuperGridControlSkonto.PrimaryGrid.Columns.Add(Me.GridColumnTage)
        Me.SuperGridControlSkonto.PrimaryGrid.Columns.Add(Me.GridColumnSkonto)
        Me.SuperGridControlSkonto.PrimaryGrid.NoRowsText = "Skontodaten"
        Me.SuperGridControlSkonto.Size = New System.Drawing.Size(282, 105)
        Me.SuperGridControlSkonto.TabIndex = 1
        Me.SuperGridControlSkonto.Text = "SuperGridControl2"
        '
        'GridColumnTage
        '
        Me.GridColumnTage.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnTage.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumnTage.FillWeight = 50
        Me.GridColumnTage.HeaderText = "Tage"
        Me.GridColumnTage.Name = "GridColumnTage"
        '
        'GridColumnSkonto
        '
        Me.GridColumnSkonto.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnSkonto.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumnSkonto.FillWeight = 50
        Me.GridColumnSkonto.HeaderText = "Skonto (%)"
        Me.GridColumnSkonto.Name = "GridColumnSkonto"
        '
        'SkontoTextBoxX
        '
        Me.SkontoTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SkontoTextBoxX.Border.Class = "TextBoxBorder"
        Me.SkontoTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SkontoTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "skonto", True))
        Me.SkontoTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.SkontoTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.SkontoTextBoxX.Location = New System.Drawing.Point(85, 110)
        Me.SkontoTextBoxX.Name = "SkontoTextBoxX"
        Me.SkontoTextBoxX.PreventEnterBeep = True
        Me.SkontoTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.SkontoTextBoxX.TabIndex = 69
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AutoScroll = True
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxCanCangeOtherTermine)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxXCanChangeUser)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxCanViewVerordnungen)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxXCanChangeStammdat)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxXCanViewStammdat)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxXCanChangeVerordnung)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxCanViewUser)
        Me.ExpandablePanel3.Controls.Add(Me.CheckBoxXCanChangeAppSettings)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(627, 114)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(455, 301)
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
        Me.ExpandablePanel3.TabIndex = 67
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Rechtevergabe"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Me.LabelPWQuality)
        Me.ExpandablePanel2.Controls.Add(Me.PanelPWScore)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxPW1)
        Me.ExpandablePanel2.Controls.Add(Me.Button1)
        Me.ExpandablePanel2.Controls.Add(PasswortLabel)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxPW2)
        Me.ExpandablePanel2.Controls.Add(Me.Label2)
        Me.ExpandablePanel2.Controls.Add(Me.BerechtigungenTextBoxX)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(627, 4)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(453, 101)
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
        Me.ExpandablePanel2.TabIndex = 66
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Passwort"
        '
        'LabelPWQuality
        '
        Me.LabelPWQuality.AutoSize = True
        Me.LabelPWQuality.Location = New System.Drawing.Point(354, 44)
        Me.LabelPWQuality.Name = "LabelPWQuality"
        Me.LabelPWQuality.Size = New System.Drawing.Size(46, 13)
        Me.LabelPWQuality.TabIndex = 62
        Me.LabelPWQuality.Text = "             "
        '
        'PanelPWScore
        '
        Me.PanelPWScore.Location = New System.Drawing.Point(313, 41)
        Me.PanelPWScore.Name = "PanelPWScore"
        Me.PanelPWScore.Size = New System.Drawing.Size(35, 19)
        Me.PanelPWScore.TabIndex = 61
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(AnzeigeLabel)
        Me.ExpandablePanel1.Controls.Add(KalenderfarbeLabel)
        Me.ExpandablePanel1.Controls.Add(Me.AnzeigeComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.KalenderfarbeComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.BemerkungTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.TelefonTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.OrtTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.PLZTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.StrasseTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.VornameTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.BerIKTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.BerName2TextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.BerName1TextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.ComboBoxBenutzertyp)
        Me.ExpandablePanel1.Controls.Add(Me.BefreiungComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.SchluesselComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.ZusatzoptionComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.Label1)
        Me.ExpandablePanel1.Controls.Add(Firmenname1Label)
        Me.ExpandablePanel1.Controls.Add(StraßeLabel)
        Me.ExpandablePanel1.Controls.Add(Me.Firmenname1TextBoxX)
        Me.ExpandablePanel1.Controls.Add(ZusatzoptionLabel)
        Me.ExpandablePanel1.Controls.Add(VornameLabel)
        Me.ExpandablePanel1.Controls.Add(PLZLabel)
        Me.ExpandablePanel1.Controls.Add(BerIKLabel)
        Me.ExpandablePanel1.Controls.Add(OrtLabel)
        Me.ExpandablePanel1.Controls.Add(BerName2Label)
        Me.ExpandablePanel1.Controls.Add(TelefonLabel)
        Me.ExpandablePanel1.Controls.Add(BefreiungLabel)
        Me.ExpandablePanel1.Controls.Add(BerName1Label)
        Me.ExpandablePanel1.Controls.Add(SchluesselLabel)
        Me.ExpandablePanel1.Controls.Add(BemerkungLabel)
        Me.ExpandablePanel1.Controls.Add(Me.LfdnrTextBox)
        Me.ExpandablePanel1.Controls.Add(LfdnrLabel)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(617, 411)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel1.TabIndex = 62
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Benutzer Stammdaten"
        '
        'KalenderfarbeComboBoxEx
        '
        Me.KalenderfarbeComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Kalenderfarbe", True))
        Me.KalenderfarbeComboBoxEx.DisplayMember = "Text"
        Me.KalenderfarbeComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.KalenderfarbeComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KalenderfarbeComboBoxEx.FormattingEnabled = True
        Me.KalenderfarbeComboBoxEx.ItemHeight = 14
        Me.KalenderfarbeComboBoxEx.Location = New System.Drawing.Point(438, 285)
        Me.KalenderfarbeComboBoxEx.Name = "KalenderfarbeComboBoxEx"
        Me.KalenderfarbeComboBoxEx.Size = New System.Drawing.Size(138, 20)
        Me.KalenderfarbeComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KalenderfarbeComboBoxEx.TabIndex = 66
        '
        'BemerkungTextBoxX
        '
        Me.BemerkungTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.BemerkungTextBoxX.Border.Class = "TextBoxBorder"
        Me.BemerkungTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BemerkungTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Bemerkung", True))
        Me.BemerkungTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BemerkungTextBoxX.FocusHighlightEnabled = True
        Me.BemerkungTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BemerkungTextBoxX.Location = New System.Drawing.Point(152, 311)
        Me.BemerkungTextBoxX.MaxLength = 30
        Me.BemerkungTextBoxX.Name = "BemerkungTextBoxX"
        Me.BemerkungTextBoxX.PreventEnterBeep = True
        Me.BemerkungTextBoxX.Size = New System.Drawing.Size(174, 20)
        Me.BemerkungTextBoxX.TabIndex = 10
        '
        'TelefonTextBoxX
        '
        Me.TelefonTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TelefonTextBoxX.Border.Class = "TextBoxBorder"
        Me.TelefonTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TelefonTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Telefon", True))
        Me.TelefonTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.TelefonTextBoxX.FocusHighlightEnabled = True
        Me.TelefonTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.TelefonTextBoxX.Location = New System.Drawing.Point(152, 225)
        Me.TelefonTextBoxX.MaxLength = 45
        Me.TelefonTextBoxX.Name = "TelefonTextBoxX"
        Me.TelefonTextBoxX.PreventEnterBeep = True
        Me.TelefonTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.TelefonTextBoxX.TabIndex = 8
        '
        'OrtTextBoxX
        '
        Me.OrtTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.OrtTextBoxX.Border.Class = "TextBoxBorder"
        Me.OrtTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OrtTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Ort", True))
        Me.OrtTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.OrtTextBoxX.FocusHighlightEnabled = True
        Me.OrtTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.OrtTextBoxX.Location = New System.Drawing.Point(305, 200)
        Me.OrtTextBoxX.MaxLength = 30
        Me.OrtTextBoxX.Name = "OrtTextBoxX"
        Me.OrtTextBoxX.PreventEnterBeep = True
        Me.OrtTextBoxX.Size = New System.Drawing.Size(271, 20)
        Me.OrtTextBoxX.TabIndex = 7
        '
        'PLZTextBoxX
        '
        Me.PLZTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PLZTextBoxX.Border.Class = "TextBoxBorder"
        Me.PLZTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PLZTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "PLZ", True))
        Me.PLZTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PLZTextBoxX.FocusHighlightEnabled = True
        Me.PLZTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PLZTextBoxX.Location = New System.Drawing.Point(152, 199)
        Me.PLZTextBoxX.MaxLength = 5
        Me.PLZTextBoxX.Name = "PLZTextBoxX"
        Me.PLZTextBoxX.PreventEnterBeep = True
        Me.PLZTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.PLZTextBoxX.TabIndex = 6
        '
        'StrasseTextBoxX
        '
        Me.StrasseTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.StrasseTextBoxX.Border.Class = "TextBoxBorder"
        Me.StrasseTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StrasseTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Strasse", True))
        Me.StrasseTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.StrasseTextBoxX.FocusHighlightEnabled = True
        Me.StrasseTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.StrasseTextBoxX.Location = New System.Drawing.Point(152, 173)
        Me.StrasseTextBoxX.MaxLength = 30
        Me.StrasseTextBoxX.Name = "StrasseTextBoxX"
        Me.StrasseTextBoxX.PreventEnterBeep = True
        Me.StrasseTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.StrasseTextBoxX.TabIndex = 5
        '
        'VornameTextBoxX
        '
        Me.VornameTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.VornameTextBoxX.Border.Class = "TextBoxBorder"
        Me.VornameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VornameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Vorname", True))
        Me.VornameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.VornameTextBoxX.FocusHighlightEnabled = True
        Me.VornameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.VornameTextBoxX.Location = New System.Drawing.Point(152, 147)
        Me.VornameTextBoxX.MaxLength = 25
        Me.VornameTextBoxX.Name = "VornameTextBoxX"
        Me.VornameTextBoxX.PreventEnterBeep = True
        Me.VornameTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.VornameTextBoxX.TabIndex = 4
        Me.VornameTextBoxX.WatermarkText = "Dient als ALGE Anmeldename"
        '
        'BerIKTextBoxX
        '
        Me.BerIKTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.BerIKTextBoxX.Border.Class = "TextBoxBorder"
        Me.BerIKTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BerIKTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "BerIK", True))
        Me.BerIKTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BerIKTextBoxX.FocusHighlightEnabled = True
        Me.BerIKTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BerIKTextBoxX.Location = New System.Drawing.Point(152, 121)
        Me.BerIKTextBoxX.MaxLength = 9
        Me.BerIKTextBoxX.Name = "BerIKTextBoxX"
        Me.BerIKTextBoxX.PreventEnterBeep = True
        Me.BerIKTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.BerIKTextBoxX.TabIndex = 3
        '
        'BerName2TextBoxX
        '
        Me.BerName2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.BerName2TextBoxX.Border.Class = "TextBoxBorder"
        Me.BerName2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BerName2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "BerName2", True))
        Me.BerName2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BerName2TextBoxX.FocusHighlightEnabled = True
        Me.BerName2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BerName2TextBoxX.Location = New System.Drawing.Point(152, 95)
        Me.BerName2TextBoxX.MaxLength = 100
        Me.BerName2TextBoxX.Name = "BerName2TextBoxX"
        Me.BerName2TextBoxX.PreventEnterBeep = True
        Me.BerName2TextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.BerName2TextBoxX.TabIndex = 2
        '
        'BerName1TextBoxX
        '
        Me.BerName1TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.BerName1TextBoxX.Border.Class = "TextBoxBorder"
        Me.BerName1TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BerName1TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "BerName1", True))
        Me.BerName1TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BerName1TextBoxX.FocusHighlightEnabled = True
        Me.BerName1TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BerName1TextBoxX.Location = New System.Drawing.Point(152, 67)
        Me.BerName1TextBoxX.MaxLength = 100
        Me.BerName1TextBoxX.Name = "BerName1TextBoxX"
        Me.BerName1TextBoxX.PreventEnterBeep = True
        Me.BerName1TextBoxX.Size = New System.Drawing.Size(424, 20)
        Me.BerName1TextBoxX.TabIndex = 1
        '
        'ComboBoxBenutzertyp
        '
        Me.ComboBoxBenutzertyp.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.BenutzerBindingSource, "BerTyp", True))
        Me.ComboBoxBenutzertyp.DataSource = Me.VBenTypBindingSource
        Me.ComboBoxBenutzertyp.DisplayMember = "BenTyp"
        Me.ComboBoxBenutzertyp.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxBenutzertyp.DropDownColumns = "BenTyp"
        Me.ComboBoxBenutzertyp.DropDownColumnsHeaders = "Benutzertyp"
        Me.ComboBoxBenutzertyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBenutzertyp.FocusHighlightEnabled = True
        Me.ComboBoxBenutzertyp.FormattingEnabled = True
        Me.ComboBoxBenutzertyp.ItemHeight = 14
        Me.ComboBoxBenutzertyp.Location = New System.Drawing.Point(152, 41)
        Me.ComboBoxBenutzertyp.Name = "ComboBoxBenutzertyp"
        Me.ComboBoxBenutzertyp.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxBenutzertyp.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxBenutzertyp.TabIndex = 0
        Me.ComboBoxBenutzertyp.ValueMember = "BenTyp"
        '
        'VBenTypBindingSource
        '
        Me.DataSetBenTypBindingSource.DataSource = Me.DataSetBenTyp
        Me.VBenTypBindingSource.DataSource = Me.DataSetBenTypBindingSource
        Me.VBenTypBindingSource.DataMember = "VBenTyp"
        '
        'DataSetBenTypBindingSource
        '
        Me.DataSetBenTypBindingSource.Position = 0
        '
        'DataSetBenTyp
        '
        Me.DataSetBenTyp.DataSetName = "DataSetBenTyp"
        Me.DataSetBenTyp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BefreiungComboBoxEx
        '
        Me.BefreiungComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BenutzerBindingSource, "Befreiung", True))
        Me.BefreiungComboBoxEx.DisplayMember = "Text"
        Me.BefreiungComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.BefreiungComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BefreiungComboBoxEx.FocusHighlightEnabled = True
        Me.BefreiungComboBoxEx.FormattingEnabled = True
        Me.BefreiungComboBoxEx.ItemHeight = 14
        Me.BefreiungComboBoxEx.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.BefreiungComboBoxEx.Location = New System.Drawing.Point(438, 311)
        Me.BefreiungComboBoxEx.Name = "BefreiungComboBoxEx"
        Me.BefreiungComboBoxEx.Size = New System.Drawing.Size(138, 20)
        Me.BefreiungComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BefreiungComboBoxEx.TabIndex = 11
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "J"
        Me.ComboItem1.Value = ""
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "N"
        Me.ComboItem2.Value = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 761)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1489, 22)
        Me.StatusStrip1.TabIndex = 68
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'ComboItem3
        '
        Me.ComboItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboItem3.Text = "Eigentümer"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Mandant"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Therapeut"
        '
        'VLEGruppeTableAdapter
        '
        Me.VLEGruppeTableAdapter.ClearBeforeFill = True
        '
        'VTarifbereichTableAdapter
        '
        Me.VTarifbereichTableAdapter.ClearBeforeFill = True
        '
        'VBenTypTableAdapter
        '
        Me.VBenTypTableAdapter.ClearBeforeFill = True
        '
        'DataSetComboItems
        '
        Me.DataSetComboItems.DataSetName = "DataSetComboItems"
        Me.DataSetComboItems.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetComboItemsBindingSource
        '
        Me.DataSetComboItemsBindingSource.DataSource = Me.DataSetComboItems
        Me.DataSetComboItemsBindingSource.Position = 0
        '
        'VComboAnzeigeBindingSource
        '
        Me.VComboAnzeigeBindingSource.DataSource = Me.DataSetComboItemsBindingSource
        Me.VComboAnzeigeBindingSource.DataMember = "vComboAnzeige"
        '
        'VComboAnzeigeTableAdapter
        '
        Me.VComboAnzeigeTableAdapter.ClearBeforeFill = True
        '
        'FormUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1489, 783)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.BenutzerBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormUser"
        Me.Tag = "FormUser"
        Me.Text = "Benutzerverwaltung"
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BenutzerBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BenutzerBindingNavigator.ResumeLayout(False)
        Me.BenutzerBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VTarifbereichBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetTarifbereich, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VLEGruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetLEGruppeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetLEGruppe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.PerformLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.ExpandablePanel4.ResumeLayout(False)
        Me.ExpandablePanel4.PerformLayout()
        CType(Me.UpdateUhrzeitNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanelSkonto.ResumeLayout(False)
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        CType(Me.VBenTypBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetBenTypBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetBenTyp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DataSetComboItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetComboItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VComboAnzeigeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
