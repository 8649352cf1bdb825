Partial Class FormAerzte
    Inherits DevComponents.DotNetBar.Office2007Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim TitelLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim IKArztLabel As System.Windows.Forms.Label
        Dim StraßeLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim FachrichtungLabel As System.Windows.Forms.Label
        Dim BetrNrLabel As System.Windows.Forms.Label
        Dim ZahnartztLabel As System.Windows.Forms.Label
        Dim LandLabel As System.Windows.Forms.Label
        Dim GeschlechtLabel As System.Windows.Forms.Label
        Dim Anrede_BriefLabel As System.Windows.Forms.Label
        Dim GeburtsdatumLabel As System.Windows.Forms.Label
        Dim Telefon_geschLabel As System.Windows.Forms.Label
        Dim Telefon_privLabel As System.Windows.Forms.Label
        Dim Mobil_geschLabel As System.Windows.Forms.Label
        Dim Mobil_privLabel As System.Windows.Forms.Label
        Dim Fax_geschLabel As System.Windows.Forms.Label
        Dim Fax_privLabel As System.Windows.Forms.Label
        Dim Email_geschLabel As System.Windows.Forms.Label
        Dim Email_privLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim BemerkungLabel As System.Windows.Forms.Label
        Dim SatzzaehlerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAerzte))
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn12 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn10 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn11 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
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
        Me.AerzteverzeichnisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.Mobil_privTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.WebTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Email_privTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Telefon_geschTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Email_geschTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Telefon_privTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Fax_privTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Mobil_geschTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Fax_geschTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.OrtTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GeburtsdatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.StraßeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Anrede_BriefTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PLZTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GeschlechtTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LandTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NachnameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ZahnartztCheckBox = New System.Windows.Forms.CheckBox()
        Me.AnredeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BetrNrTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TitelTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FachrichtungTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.VornameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IKArztTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AerzteverzeichnisBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.AerzteverzeichnisBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.CustomValidatorIK = New DevComponents.DotNetBar.Validator.CustomValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.LayoutControl1 = New DevComponents.DotNetBar.Layout.LayoutControl()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.SatzzaehlerTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ExpandablePanel4 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelVerbleibend = New System.Windows.Forms.Label()
        Me.BemerkungRichTextBoxEx = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.LayoutControlItem1 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AerzteverzeichnisTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCopy = New System.Windows.Forms.ToolStripButton()
        Me.SuperValidatorRegExLeerzeichen = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RegularExpressionValidator1 = New DevComponents.DotNetBar.Validator.RegularExpressionValidator()
        AnredeLabel = New System.Windows.Forms.Label()
        TitelLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        IKArztLabel = New System.Windows.Forms.Label()
        StraßeLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        FachrichtungLabel = New System.Windows.Forms.Label()
        BetrNrLabel = New System.Windows.Forms.Label()
        ZahnartztLabel = New System.Windows.Forms.Label()
        LandLabel = New System.Windows.Forms.Label()
        GeschlechtLabel = New System.Windows.Forms.Label()
        Anrede_BriefLabel = New System.Windows.Forms.Label()
        GeburtsdatumLabel = New System.Windows.Forms.Label()
        Telefon_geschLabel = New System.Windows.Forms.Label()
        Telefon_privLabel = New System.Windows.Forms.Label()
        Mobil_geschLabel = New System.Windows.Forms.Label()
        Mobil_privLabel = New System.Windows.Forms.Label()
        Fax_geschLabel = New System.Windows.Forms.Label()
        Fax_privLabel = New System.Windows.Forms.Label()
        Email_geschLabel = New System.Windows.Forms.Label()
        Email_privLabel = New System.Windows.Forms.Label()
        WebLabel = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        SatzzaehlerLabel = New System.Windows.Forms.Label()
        CType(Me.AerzteverzeichnisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AerzteverzeichnisBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AerzteverzeichnisBindingNavigator.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.ExpandablePanel3.SuspendLayout()
        Me.ExpandablePanel4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnredeLabel
        '
        AnredeLabel.AutoSize = True
        AnredeLabel.BackColor = System.Drawing.SystemColors.Window
        AnredeLabel.Location = New System.Drawing.Point(14, 38)
        AnredeLabel.Name = "AnredeLabel"
        AnredeLabel.Size = New System.Drawing.Size(44, 13)
        AnredeLabel.TabIndex = 0
        AnredeLabel.Text = "Anrede:"
        '
        'TitelLabel
        '
        TitelLabel.AutoSize = True
        TitelLabel.BackColor = System.Drawing.SystemColors.Window
        TitelLabel.Location = New System.Drawing.Point(14, 64)
        TitelLabel.Name = "TitelLabel"
        TitelLabel.Size = New System.Drawing.Size(30, 13)
        TitelLabel.TabIndex = 2
        TitelLabel.Text = "Titel:"
        '
        'NachnameLabel
        '
        NachnameLabel.AutoSize = True
        NachnameLabel.BackColor = System.Drawing.SystemColors.Window
        NachnameLabel.Location = New System.Drawing.Point(14, 90)
        NachnameLabel.Name = "NachnameLabel"
        NachnameLabel.Size = New System.Drawing.Size(62, 13)
        NachnameLabel.TabIndex = 4
        NachnameLabel.Text = "Nachname:"
        '
        'VornameLabel
        '
        VornameLabel.AutoSize = True
        VornameLabel.BackColor = System.Drawing.SystemColors.Window
        VornameLabel.Location = New System.Drawing.Point(14, 116)
        VornameLabel.Name = "VornameLabel"
        VornameLabel.Size = New System.Drawing.Size(52, 13)
        VornameLabel.TabIndex = 6
        VornameLabel.Text = "Vorname:"
        '
        'IKArztLabel
        '
        IKArztLabel.AutoSize = True
        IKArztLabel.BackColor = System.Drawing.SystemColors.Window
        IKArztLabel.Location = New System.Drawing.Point(14, 142)
        IKArztLabel.Name = "IKArztLabel"
        IKArztLabel.Size = New System.Drawing.Size(38, 13)
        IKArztLabel.TabIndex = 8
        IKArztLabel.Text = "IKArzt:"
        '
        'StraßeLabel
        '
        StraßeLabel.AutoSize = True
        StraßeLabel.BackColor = System.Drawing.SystemColors.Window
        StraßeLabel.ForeColor = System.Drawing.SystemColors.MenuText
        StraßeLabel.Location = New System.Drawing.Point(19, 113)
        StraßeLabel.Name = "StraßeLabel"
        StraßeLabel.Size = New System.Drawing.Size(45, 13)
        StraßeLabel.TabIndex = 10
        StraßeLabel.Text = "Strasse:"
        '
        'PLZLabel
        '
        PLZLabel.AutoSize = True
        PLZLabel.BackColor = System.Drawing.SystemColors.Window
        PLZLabel.ForeColor = System.Drawing.SystemColors.MenuText
        PLZLabel.Location = New System.Drawing.Point(19, 61)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(30, 13)
        PLZLabel.TabIndex = 12
        PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.BackColor = System.Drawing.SystemColors.Window
        OrtLabel.ForeColor = System.Drawing.SystemColors.MenuText
        OrtLabel.Location = New System.Drawing.Point(19, 87)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(24, 13)
        OrtLabel.TabIndex = 14
        OrtLabel.Text = "Ort:"
        '
        'FachrichtungLabel
        '
        FachrichtungLabel.AutoSize = True
        FachrichtungLabel.BackColor = System.Drawing.SystemColors.Window
        FachrichtungLabel.Location = New System.Drawing.Point(14, 194)
        FachrichtungLabel.Name = "FachrichtungLabel"
        FachrichtungLabel.Size = New System.Drawing.Size(72, 13)
        FachrichtungLabel.TabIndex = 20
        FachrichtungLabel.Text = "Fachrichtung:"
        '
        'BetrNrLabel
        '
        BetrNrLabel.AutoSize = True
        BetrNrLabel.BackColor = System.Drawing.SystemColors.Window
        BetrNrLabel.Location = New System.Drawing.Point(14, 168)
        BetrNrLabel.Name = "BetrNrLabel"
        BetrNrLabel.Size = New System.Drawing.Size(43, 13)
        BetrNrLabel.TabIndex = 24
        BetrNrLabel.Text = "Betr Nr:"
        '
        'ZahnartztLabel
        '
        ZahnartztLabel.AutoSize = True
        ZahnartztLabel.BackColor = System.Drawing.SystemColors.Window
        ZahnartztLabel.Location = New System.Drawing.Point(14, 222)
        ZahnartztLabel.Name = "ZahnartztLabel"
        ZahnartztLabel.Size = New System.Drawing.Size(55, 13)
        ZahnartztLabel.TabIndex = 26
        ZahnartztLabel.Text = "Zahnartzt:"
        '
        'LandLabel
        '
        LandLabel.AutoSize = True
        LandLabel.BackColor = System.Drawing.SystemColors.Window
        LandLabel.ForeColor = System.Drawing.SystemColors.MenuText
        LandLabel.Location = New System.Drawing.Point(19, 38)
        LandLabel.Name = "LandLabel"
        LandLabel.Size = New System.Drawing.Size(34, 13)
        LandLabel.TabIndex = 28
        LandLabel.Text = "Land:"
        '
        'GeschlechtLabel
        '
        GeschlechtLabel.AutoSize = True
        GeschlechtLabel.BackColor = System.Drawing.SystemColors.Window
        GeschlechtLabel.ForeColor = System.Drawing.SystemColors.MenuText
        GeschlechtLabel.Location = New System.Drawing.Point(19, 139)
        GeschlechtLabel.Name = "GeschlechtLabel"
        GeschlechtLabel.Size = New System.Drawing.Size(64, 13)
        GeschlechtLabel.TabIndex = 30
        GeschlechtLabel.Text = "Geschlecht:"
        '
        'Anrede_BriefLabel
        '
        Anrede_BriefLabel.AutoSize = True
        Anrede_BriefLabel.BackColor = System.Drawing.SystemColors.Window
        Anrede_BriefLabel.ForeColor = System.Drawing.SystemColors.MenuText
        Anrede_BriefLabel.Location = New System.Drawing.Point(19, 165)
        Anrede_BriefLabel.Name = "Anrede_BriefLabel"
        Anrede_BriefLabel.Size = New System.Drawing.Size(68, 13)
        Anrede_BriefLabel.TabIndex = 32
        Anrede_BriefLabel.Text = "Anrede Brief:"
        '
        'GeburtsdatumLabel
        '
        GeburtsdatumLabel.AutoSize = True
        GeburtsdatumLabel.BackColor = System.Drawing.SystemColors.Window
        GeburtsdatumLabel.ForeColor = System.Drawing.SystemColors.MenuText
        GeburtsdatumLabel.Location = New System.Drawing.Point(19, 193)
        GeburtsdatumLabel.Name = "GeburtsdatumLabel"
        GeburtsdatumLabel.Size = New System.Drawing.Size(76, 13)
        GeburtsdatumLabel.TabIndex = 34
        GeburtsdatumLabel.Text = "Geburtsdatum:"
        '
        'Telefon_geschLabel
        '
        Telefon_geschLabel.AutoSize = True
        Telefon_geschLabel.BackColor = System.Drawing.SystemColors.Window
        Telefon_geschLabel.Location = New System.Drawing.Point(17, 40)
        Telefon_geschLabel.Name = "Telefon_geschLabel"
        Telefon_geschLabel.Size = New System.Drawing.Size(78, 13)
        Telefon_geschLabel.TabIndex = 36
        Telefon_geschLabel.Text = "Telefon gesch:"
        '
        'Telefon_privLabel
        '
        Telefon_privLabel.AutoSize = True
        Telefon_privLabel.BackColor = System.Drawing.SystemColors.Window
        Telefon_privLabel.Location = New System.Drawing.Point(17, 66)
        Telefon_privLabel.Name = "Telefon_privLabel"
        Telefon_privLabel.Size = New System.Drawing.Size(66, 13)
        Telefon_privLabel.TabIndex = 38
        Telefon_privLabel.Text = "Telefon priv:"
        '
        'Mobil_geschLabel
        '
        Mobil_geschLabel.AutoSize = True
        Mobil_geschLabel.BackColor = System.Drawing.SystemColors.Window
        Mobil_geschLabel.Location = New System.Drawing.Point(17, 92)
        Mobil_geschLabel.Name = "Mobil_geschLabel"
        Mobil_geschLabel.Size = New System.Drawing.Size(67, 13)
        Mobil_geschLabel.TabIndex = 40
        Mobil_geschLabel.Text = "Mobil gesch:"
        '
        'Mobil_privLabel
        '
        Mobil_privLabel.AutoSize = True
        Mobil_privLabel.BackColor = System.Drawing.SystemColors.Window
        Mobil_privLabel.Location = New System.Drawing.Point(17, 118)
        Mobil_privLabel.Name = "Mobil_privLabel"
        Mobil_privLabel.Size = New System.Drawing.Size(55, 13)
        Mobil_privLabel.TabIndex = 42
        Mobil_privLabel.Text = "Mobil priv:"
        '
        'Fax_geschLabel
        '
        Fax_geschLabel.AutoSize = True
        Fax_geschLabel.BackColor = System.Drawing.SystemColors.Window
        Fax_geschLabel.Location = New System.Drawing.Point(17, 144)
        Fax_geschLabel.Name = "Fax_geschLabel"
        Fax_geschLabel.Size = New System.Drawing.Size(59, 13)
        Fax_geschLabel.TabIndex = 44
        Fax_geschLabel.Text = "Fax gesch:"
        '
        'Fax_privLabel
        '
        Fax_privLabel.AutoSize = True
        Fax_privLabel.BackColor = System.Drawing.SystemColors.Window
        Fax_privLabel.Location = New System.Drawing.Point(17, 170)
        Fax_privLabel.Name = "Fax_privLabel"
        Fax_privLabel.Size = New System.Drawing.Size(47, 13)
        Fax_privLabel.TabIndex = 46
        Fax_privLabel.Text = "Fax priv:"
        '
        'Email_geschLabel
        '
        Email_geschLabel.AutoSize = True
        Email_geschLabel.BackColor = System.Drawing.SystemColors.Window
        Email_geschLabel.Location = New System.Drawing.Point(17, 196)
        Email_geschLabel.Name = "Email_geschLabel"
        Email_geschLabel.Size = New System.Drawing.Size(67, 13)
        Email_geschLabel.TabIndex = 48
        Email_geschLabel.Text = "Email gesch:"
        '
        'Email_privLabel
        '
        Email_privLabel.AutoSize = True
        Email_privLabel.BackColor = System.Drawing.SystemColors.Window
        Email_privLabel.Location = New System.Drawing.Point(17, 222)
        Email_privLabel.Name = "Email_privLabel"
        Email_privLabel.Size = New System.Drawing.Size(55, 13)
        Email_privLabel.TabIndex = 50
        Email_privLabel.Text = "Email priv:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.BackColor = System.Drawing.SystemColors.Window
        WebLabel.Location = New System.Drawing.Point(17, 248)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 52
        WebLabel.Text = "Web:"
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.BackColor = System.Drawing.SystemColors.Window
        BemerkungLabel.Location = New System.Drawing.Point(3, 35)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(158, 13)
        BemerkungLabel.TabIndex = 86
        BemerkungLabel.Text = "Bemerkung (max. 500 Zeichen):"
        '
        'SatzzaehlerLabel
        '
        SatzzaehlerLabel.AutoSize = True
        SatzzaehlerLabel.Location = New System.Drawing.Point(14, 251)
        SatzzaehlerLabel.Name = "SatzzaehlerLabel"
        SatzzaehlerLabel.Size = New System.Drawing.Size(63, 13)
        SatzzaehlerLabel.TabIndex = 26
        SatzzaehlerLabel.Text = "satzzaehler:"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.FilterUseExtendedCustomDialog = True
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn12)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn9)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn10)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn11)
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
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.AerzteverzeichnisBindingSource
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableRowFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.PrimaryGrid.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.SuperGridControl1.Size = New System.Drawing.Size(1486, 210)
        Me.SuperGridControl1.TabIndex = 3
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "satzzaehler"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn12.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn12.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn12.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn12.HeaderText = "satzzaehler"
        Me.GridColumn12.Name = "satzzaehler"
        Me.GridColumn12.ReadOnly = True
        Me.GridColumn12.Visible = False
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "Anrede"
        Me.GridColumn1.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn1.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn1.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn1.HeaderText = "Anrede"
        Me.GridColumn1.Name = "Anrede"
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Titel"
        Me.GridColumn2.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn2.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn2.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn2.HeaderText = "Titel"
        Me.GridColumn2.Name = "Titel"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Nachname"
        Me.GridColumn3.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn3.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn3.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn3.HeaderText = "Nachname"
        Me.GridColumn3.Name = "Nachname"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "Vorname"
        Me.GridColumn4.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn4.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn4.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn4.HeaderText = "Vorname"
        Me.GridColumn4.Name = "Vorname"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "IKArzt"
        Me.GridColumn5.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn5.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn5.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn5.HeaderText = "IKArzt"
        Me.GridColumn5.Name = "IKArzt"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "BetrNr"
        Me.GridColumn13.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn13.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn13.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn13.HeaderText = "Betriebsnummer"
        Me.GridColumn13.Name = "BetrNr"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Strasse"
        Me.GridColumn6.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn6.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn6.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn6.HeaderText = "Strasse"
        Me.GridColumn6.Name = "Strasse"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "PLZ"
        Me.GridColumn7.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn7.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn7.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn7.HeaderText = "PLZ"
        Me.GridColumn7.Name = "PLZ"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Ort"
        Me.GridColumn8.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn8.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn8.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn8.HeaderText = "Ort"
        Me.GridColumn8.Name = "Ort"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Telefon"
        Me.GridColumn9.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn9.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn9.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn9.HeaderText = "Telefon"
        Me.GridColumn9.Name = "Telefon"
        Me.GridColumn9.Visible = False
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Fax"
        Me.GridColumn10.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn10.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn10.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn10.HeaderText = "Fax"
        Me.GridColumn10.Name = "Fax"
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Fachrichtung"
        Me.GridColumn11.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn11.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn11.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn11.HeaderText = "Fachrichtung"
        Me.GridColumn11.Name = "Fachrichtung"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Zahnartzt"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn14.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn14.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn14.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn14.HeaderText = "Zahnartzt"
        Me.GridColumn14.Name = "Zahnartzt"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Land"
        Me.GridColumn15.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn15.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn15.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn15.HeaderText = "Land"
        Me.GridColumn15.Name = "Land"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Geschlecht"
        Me.GridColumn16.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn16.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn16.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn16.HeaderText = "Geschlecht"
        Me.GridColumn16.Name = "Geschlecht"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Anrede_Brief"
        Me.GridColumn17.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn17.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn17.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn17.HeaderText = "Anrede Brief"
        Me.GridColumn17.Name = "Anrede_Brief"
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Geburtsdatum"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn18.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn18.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn18.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn18.HeaderText = "Geburtsdatum"
        Me.GridColumn18.Name = "Geburtsdatum"
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Telefon_gesch"
        Me.GridColumn19.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn19.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn19.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn19.HeaderText = "Telefon gesch."
        Me.GridColumn19.Name = "Telefon_gesch"
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Telefon_priv"
        Me.GridColumn20.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn20.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn20.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn20.HeaderText = "Telefon priv."
        Me.GridColumn20.Name = "Telefon_priv"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Mobil_gesch"
        Me.GridColumn21.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn21.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn21.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn21.HeaderText = "Mobil gesch."
        Me.GridColumn21.Name = "Mobil_gesch"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Mobil_priv"
        Me.GridColumn22.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn22.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn22.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn22.HeaderText = "Mobil priv."
        Me.GridColumn22.Name = "Mobil_priv"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Fax_gesch"
        Me.GridColumn23.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn23.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn23.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn23.HeaderText = "Fax gesch."
        Me.GridColumn23.Name = "Fax_gesch"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Fax_priv"
        Me.GridColumn24.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn24.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn24.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn24.HeaderText = "Fax priv."
        Me.GridColumn24.Name = "Fax_priv"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Email_gesch"
        Me.GridColumn25.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn25.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn25.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn25.HeaderText = "Email gesch."
        Me.GridColumn25.Name = "Email_gesch"
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "Email_priv"
        Me.GridColumn26.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn26.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn26.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn26.HeaderText = "Email priv."
        Me.GridColumn26.Name = "Email_priv"
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "Web"
        Me.GridColumn27.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn27.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.GridColumn27.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn27.HeaderText = "Web"
        Me.GridColumn27.Name = "Web"
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "Bemerkung"
        Me.GridColumn28.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn28.Name = "Bemerkung"
        '
        'AerzteverzeichnisBindingSource
        '
        Me.AerzteverzeichnisBindingSource.DataMember = "Aerzteverzeichnis"
        Me.AerzteverzeichnisBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mobil_privTextBoxX
        '
        Me.Mobil_privTextBoxX.BackColor = System.Drawing.Color.White
        Me.Mobil_privTextBoxX.Border.Class = "TextBoxBorder"
        Me.Mobil_privTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Mobil_privTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Mobil_priv", True))
        Me.Mobil_privTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Mobil_privTextBoxX.FocusHighlightEnabled = True
        Me.Mobil_privTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Mobil_privTextBoxX.Location = New System.Drawing.Point(117, 114)
        Me.Mobil_privTextBoxX.MaxLength = 50
        Me.Mobil_privTextBoxX.Name = "Mobil_privTextBoxX"
        Me.Mobil_privTextBoxX.PreventEnterBeep = True
        Me.Mobil_privTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Mobil_privTextBoxX.TabIndex = 19
        '
        'WebTextBoxX
        '
        Me.WebTextBoxX.BackColor = System.Drawing.Color.White
        Me.WebTextBoxX.Border.Class = "TextBoxBorder"
        Me.WebTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.WebTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Web", True))
        Me.WebTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.WebTextBoxX.FocusHighlightEnabled = True
        Me.WebTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.WebTextBoxX.Location = New System.Drawing.Point(117, 244)
        Me.WebTextBoxX.MaxLength = 100
        Me.WebTextBoxX.Name = "WebTextBoxX"
        Me.WebTextBoxX.PreventEnterBeep = True
        Me.WebTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.WebTextBoxX.TabIndex = 24
        '
        'Email_privTextBoxX
        '
        Me.Email_privTextBoxX.BackColor = System.Drawing.Color.White
        Me.Email_privTextBoxX.Border.Class = "TextBoxBorder"
        Me.Email_privTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Email_privTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Email_priv", True))
        Me.Email_privTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Email_privTextBoxX.FocusHighlightEnabled = True
        Me.Email_privTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Email_privTextBoxX.Location = New System.Drawing.Point(117, 218)
        Me.Email_privTextBoxX.MaxLength = 100
        Me.Email_privTextBoxX.Name = "Email_privTextBoxX"
        Me.Email_privTextBoxX.PreventEnterBeep = True
        Me.Email_privTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Email_privTextBoxX.TabIndex = 23
        '
        'Telefon_geschTextBoxX
        '
        Me.Telefon_geschTextBoxX.BackColor = System.Drawing.Color.White
        Me.Telefon_geschTextBoxX.Border.Class = "TextBoxBorder"
        Me.Telefon_geschTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Telefon_geschTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Telefon_gesch", True))
        Me.Telefon_geschTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Telefon_geschTextBoxX.FocusHighlightEnabled = True
        Me.Telefon_geschTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Telefon_geschTextBoxX.Location = New System.Drawing.Point(117, 35)
        Me.Telefon_geschTextBoxX.MaxLength = 50
        Me.Telefon_geschTextBoxX.Name = "Telefon_geschTextBoxX"
        Me.Telefon_geschTextBoxX.PreventEnterBeep = True
        Me.Telefon_geschTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Telefon_geschTextBoxX.TabIndex = 16
        '
        'Email_geschTextBoxX
        '
        Me.Email_geschTextBoxX.BackColor = System.Drawing.Color.White
        Me.Email_geschTextBoxX.Border.Class = "TextBoxBorder"
        Me.Email_geschTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Email_geschTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Email_gesch", True))
        Me.Email_geschTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Email_geschTextBoxX.FocusHighlightEnabled = True
        Me.Email_geschTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Email_geschTextBoxX.Location = New System.Drawing.Point(117, 192)
        Me.Email_geschTextBoxX.MaxLength = 100
        Me.Email_geschTextBoxX.Name = "Email_geschTextBoxX"
        Me.Email_geschTextBoxX.PreventEnterBeep = True
        Me.Email_geschTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Email_geschTextBoxX.TabIndex = 22
        '
        'Telefon_privTextBoxX
        '
        Me.Telefon_privTextBoxX.BackColor = System.Drawing.Color.White
        Me.Telefon_privTextBoxX.Border.Class = "TextBoxBorder"
        Me.Telefon_privTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Telefon_privTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Telefon_priv", True))
        Me.Telefon_privTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Telefon_privTextBoxX.FocusHighlightEnabled = True
        Me.Telefon_privTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Telefon_privTextBoxX.Location = New System.Drawing.Point(117, 61)
        Me.Telefon_privTextBoxX.MaxLength = 50
        Me.Telefon_privTextBoxX.Name = "Telefon_privTextBoxX"
        Me.Telefon_privTextBoxX.PreventEnterBeep = True
        Me.Telefon_privTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Telefon_privTextBoxX.TabIndex = 17
        '
        'Fax_privTextBoxX
        '
        Me.Fax_privTextBoxX.BackColor = System.Drawing.Color.White
        Me.Fax_privTextBoxX.Border.Class = "TextBoxBorder"
        Me.Fax_privTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Fax_privTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Fax_priv", True))
        Me.Fax_privTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Fax_privTextBoxX.FocusHighlightEnabled = True
        Me.Fax_privTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Fax_privTextBoxX.Location = New System.Drawing.Point(117, 166)
        Me.Fax_privTextBoxX.MaxLength = 50
        Me.Fax_privTextBoxX.Name = "Fax_privTextBoxX"
        Me.Fax_privTextBoxX.PreventEnterBeep = True
        Me.Fax_privTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Fax_privTextBoxX.TabIndex = 21
        '
        'Mobil_geschTextBoxX
        '
        Me.Mobil_geschTextBoxX.BackColor = System.Drawing.Color.White
        Me.Mobil_geschTextBoxX.Border.Class = "TextBoxBorder"
        Me.Mobil_geschTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Mobil_geschTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Mobil_gesch", True))
        Me.Mobil_geschTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Mobil_geschTextBoxX.FocusHighlightEnabled = True
        Me.Mobil_geschTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Mobil_geschTextBoxX.Location = New System.Drawing.Point(117, 88)
        Me.Mobil_geschTextBoxX.MaxLength = 50
        Me.Mobil_geschTextBoxX.Name = "Mobil_geschTextBoxX"
        Me.Mobil_geschTextBoxX.PreventEnterBeep = True
        Me.Mobil_geschTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Mobil_geschTextBoxX.TabIndex = 18
        '
        'Fax_geschTextBoxX
        '
        Me.Fax_geschTextBoxX.BackColor = System.Drawing.Color.White
        Me.Fax_geschTextBoxX.Border.Class = "TextBoxBorder"
        Me.Fax_geschTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Fax_geschTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Fax_gesch", True))
        Me.Fax_geschTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Fax_geschTextBoxX.FocusHighlightEnabled = True
        Me.Fax_geschTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Fax_geschTextBoxX.Location = New System.Drawing.Point(117, 140)
        Me.Fax_geschTextBoxX.MaxLength = 50
        Me.Fax_geschTextBoxX.Name = "Fax_geschTextBoxX"
        Me.Fax_geschTextBoxX.PreventEnterBeep = True
        Me.Fax_geschTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.Fax_geschTextBoxX.TabIndex = 20
        '
        'OrtTextBoxX
        '
        Me.OrtTextBoxX.BackColor = System.Drawing.Color.White
        Me.OrtTextBoxX.Border.Class = "TextBoxBorder"
        Me.OrtTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OrtTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Ort", True))
        Me.OrtTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.OrtTextBoxX.FocusHighlightEnabled = True
        Me.OrtTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.OrtTextBoxX.Location = New System.Drawing.Point(103, 84)
        Me.OrtTextBoxX.Name = "OrtTextBoxX"
        Me.OrtTextBoxX.PreventEnterBeep = True
        Me.OrtTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.OrtTextBoxX.TabIndex = 11
        '
        'GeburtsdatumDateTimePicker
        '
        Me.GeburtsdatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AerzteverzeichnisBindingSource, "Geburtsdatum", True))
        Me.GeburtsdatumDateTimePicker.Location = New System.Drawing.Point(103, 189)
        Me.GeburtsdatumDateTimePicker.Name = "GeburtsdatumDateTimePicker"
        Me.GeburtsdatumDateTimePicker.Size = New System.Drawing.Size(227, 20)
        Me.GeburtsdatumDateTimePicker.TabIndex = 15
        '
        'StraßeTextBoxX
        '
        Me.StraßeTextBoxX.BackColor = System.Drawing.Color.White
        Me.StraßeTextBoxX.Border.Class = "TextBoxBorder"
        Me.StraßeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StraßeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Strasse", True))
        Me.StraßeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.StraßeTextBoxX.FocusHighlightEnabled = True
        Me.StraßeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.StraßeTextBoxX.Location = New System.Drawing.Point(103, 110)
        Me.StraßeTextBoxX.Name = "StraßeTextBoxX"
        Me.StraßeTextBoxX.PreventEnterBeep = True
        Me.StraßeTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.StraßeTextBoxX.TabIndex = 12
        '
        'Anrede_BriefTextBoxX
        '
        Me.Anrede_BriefTextBoxX.BackColor = System.Drawing.Color.White
        Me.Anrede_BriefTextBoxX.Border.Class = "TextBoxBorder"
        Me.Anrede_BriefTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Anrede_BriefTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Anrede_Brief", True))
        Me.Anrede_BriefTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Anrede_BriefTextBoxX.FocusHighlightEnabled = True
        Me.Anrede_BriefTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Anrede_BriefTextBoxX.Location = New System.Drawing.Point(103, 162)
        Me.Anrede_BriefTextBoxX.Name = "Anrede_BriefTextBoxX"
        Me.Anrede_BriefTextBoxX.PreventEnterBeep = True
        Me.Anrede_BriefTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.Anrede_BriefTextBoxX.TabIndex = 14
        '
        'PLZTextBoxX
        '
        Me.PLZTextBoxX.BackColor = System.Drawing.Color.White
        Me.PLZTextBoxX.Border.Class = "TextBoxBorder"
        Me.PLZTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PLZTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "PLZ", True))
        Me.PLZTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PLZTextBoxX.FocusHighlightEnabled = True
        Me.PLZTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PLZTextBoxX.Location = New System.Drawing.Point(103, 58)
        Me.PLZTextBoxX.MaxLength = 5
        Me.PLZTextBoxX.Name = "PLZTextBoxX"
        Me.PLZTextBoxX.PreventEnterBeep = True
        Me.PLZTextBoxX.Size = New System.Drawing.Size(86, 20)
        Me.PLZTextBoxX.TabIndex = 10
        '
        'GeschlechtTextBoxX
        '
        Me.GeschlechtTextBoxX.BackColor = System.Drawing.Color.White
        Me.GeschlechtTextBoxX.Border.Class = "TextBoxBorder"
        Me.GeschlechtTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GeschlechtTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Geschlecht", True))
        Me.GeschlechtTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.GeschlechtTextBoxX.FocusHighlightEnabled = True
        Me.GeschlechtTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.GeschlechtTextBoxX.Location = New System.Drawing.Point(103, 136)
        Me.GeschlechtTextBoxX.Name = "GeschlechtTextBoxX"
        Me.GeschlechtTextBoxX.PreventEnterBeep = True
        Me.GeschlechtTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.GeschlechtTextBoxX.TabIndex = 13
        '
        'LandTextBoxX
        '
        Me.LandTextBoxX.BackColor = System.Drawing.Color.White
        Me.LandTextBoxX.Border.Class = "TextBoxBorder"
        Me.LandTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LandTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Land", True))
        Me.LandTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.LandTextBoxX.FocusHighlightEnabled = True
        Me.LandTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.LandTextBoxX.Location = New System.Drawing.Point(103, 35)
        Me.LandTextBoxX.MaxLength = 5
        Me.LandTextBoxX.Name = "LandTextBoxX"
        Me.LandTextBoxX.PreventEnterBeep = True
        Me.LandTextBoxX.Size = New System.Drawing.Size(86, 20)
        Me.LandTextBoxX.TabIndex = 9
        '
        'NachnameTextBoxX
        '
        Me.NachnameTextBoxX.BackColor = System.Drawing.Color.White
        Me.NachnameTextBoxX.Border.Class = "TextBoxBorder"
        Me.NachnameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NachnameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Nachname", True))
        Me.NachnameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.NachnameTextBoxX.FocusHighlightEnabled = True
        Me.NachnameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.NachnameTextBoxX.Location = New System.Drawing.Point(98, 87)
        Me.NachnameTextBoxX.MaxLength = 50
        Me.NachnameTextBoxX.Name = "NachnameTextBoxX"
        Me.NachnameTextBoxX.PreventEnterBeep = True
        Me.NachnameTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.NachnameTextBoxX.TabIndex = 3
        Me.SuperValidatorRegExLeerzeichen.SetValidator1(Me.NachnameTextBoxX, Me.RegularExpressionValidator1)
        Me.SuperValidator1.SetValidator1(Me.NachnameTextBoxX, Me.RequiredFieldValidator1)
        '
        'ZahnartztCheckBox
        '
        Me.ZahnartztCheckBox.BackColor = System.Drawing.SystemColors.Window
        Me.ZahnartztCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AerzteverzeichnisBindingSource, "Zahnartzt", True))
        Me.ZahnartztCheckBox.Location = New System.Drawing.Point(98, 217)
        Me.ZahnartztCheckBox.Name = "ZahnartztCheckBox"
        Me.ZahnartztCheckBox.Size = New System.Drawing.Size(200, 24)
        Me.ZahnartztCheckBox.TabIndex = 8
        Me.ZahnartztCheckBox.UseVisualStyleBackColor = False
        '
        'AnredeTextBoxX
        '
        Me.AnredeTextBoxX.BackColor = System.Drawing.Color.White
        Me.AnredeTextBoxX.Border.Class = "TextBoxBorder"
        Me.AnredeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AnredeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Anrede", True))
        Me.AnredeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AnredeTextBoxX.FocusHighlightEnabled = True
        Me.AnredeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AnredeTextBoxX.Location = New System.Drawing.Point(98, 35)
        Me.AnredeTextBoxX.MaxLength = 30
        Me.AnredeTextBoxX.Name = "AnredeTextBoxX"
        Me.AnredeTextBoxX.PreventEnterBeep = True
        Me.AnredeTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.AnredeTextBoxX.TabIndex = 1
        '
        'BetrNrTextBoxX
        '
        Me.BetrNrTextBoxX.BackColor = System.Drawing.Color.White
        Me.BetrNrTextBoxX.Border.Class = "TextBoxBorder"
        Me.BetrNrTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BetrNrTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "BetrNr", True))
        Me.BetrNrTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.BetrNrTextBoxX.FocusHighlightEnabled = True
        Me.BetrNrTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.BetrNrTextBoxX.Location = New System.Drawing.Point(98, 165)
        Me.BetrNrTextBoxX.MaxLength = 9
        Me.BetrNrTextBoxX.Name = "BetrNrTextBoxX"
        Me.BetrNrTextBoxX.PreventEnterBeep = True
        Me.BetrNrTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.BetrNrTextBoxX.TabIndex = 6
        Me.SuperValidator1.SetValidator1(Me.BetrNrTextBoxX, Me.RequiredFieldValidator3)
        '
        'TitelTextBoxX
        '
        Me.TitelTextBoxX.BackColor = System.Drawing.Color.White
        Me.TitelTextBoxX.Border.Class = "TextBoxBorder"
        Me.TitelTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TitelTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Titel", True))
        Me.TitelTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.TitelTextBoxX.FocusHighlightEnabled = True
        Me.TitelTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.TitelTextBoxX.Location = New System.Drawing.Point(98, 61)
        Me.TitelTextBoxX.MaxLength = 30
        Me.TitelTextBoxX.Name = "TitelTextBoxX"
        Me.TitelTextBoxX.PreventEnterBeep = True
        Me.TitelTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.TitelTextBoxX.TabIndex = 2
        '
        'FachrichtungTextBoxX
        '
        Me.FachrichtungTextBoxX.BackColor = System.Drawing.Color.White
        Me.FachrichtungTextBoxX.Border.Class = "TextBoxBorder"
        Me.FachrichtungTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FachrichtungTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Fachrichtung", True))
        Me.FachrichtungTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.FachrichtungTextBoxX.FocusHighlightEnabled = True
        Me.FachrichtungTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.FachrichtungTextBoxX.Location = New System.Drawing.Point(98, 191)
        Me.FachrichtungTextBoxX.MaxLength = 50
        Me.FachrichtungTextBoxX.Name = "FachrichtungTextBoxX"
        Me.FachrichtungTextBoxX.PreventEnterBeep = True
        Me.FachrichtungTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.FachrichtungTextBoxX.TabIndex = 7
        '
        'VornameTextBoxX
        '
        Me.VornameTextBoxX.BackColor = System.Drawing.Color.White
        Me.VornameTextBoxX.Border.Class = "TextBoxBorder"
        Me.VornameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VornameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Vorname", True))
        Me.VornameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.VornameTextBoxX.FocusHighlightEnabled = True
        Me.VornameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.VornameTextBoxX.Location = New System.Drawing.Point(98, 113)
        Me.VornameTextBoxX.MaxLength = 50
        Me.VornameTextBoxX.Name = "VornameTextBoxX"
        Me.VornameTextBoxX.PreventEnterBeep = True
        Me.VornameTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.VornameTextBoxX.TabIndex = 4
        '
        'IKArztTextBoxX
        '
        Me.IKArztTextBoxX.BackColor = System.Drawing.Color.White
        Me.IKArztTextBoxX.Border.Class = "TextBoxBorder"
        Me.IKArztTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IKArztTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "IKArzt", True))
        Me.IKArztTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.IKArztTextBoxX.FocusHighlightEnabled = True
        Me.IKArztTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.IKArztTextBoxX.Location = New System.Drawing.Point(98, 139)
        Me.IKArztTextBoxX.MaxLength = 9
        Me.IKArztTextBoxX.Name = "IKArztTextBoxX"
        Me.IKArztTextBoxX.PreventEnterBeep = True
        Me.IKArztTextBoxX.Size = New System.Drawing.Size(200, 20)
        Me.IKArztTextBoxX.TabIndex = 5
        Me.SuperValidator1.SetValidator1(Me.IKArztTextBoxX, Me.RequiredFieldValidator2)
        Me.SuperValidator1.SetValidator2(Me.IKArztTextBoxX, Me.CustomValidatorIK)
        '
        'AerzteverzeichnisBindingNavigator
        '
        Me.AerzteverzeichnisBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.AerzteverzeichnisBindingNavigator.BackColor = System.Drawing.SystemColors.Window
        Me.AerzteverzeichnisBindingNavigator.BindingSource = Me.AerzteverzeichnisBindingSource
        Me.AerzteverzeichnisBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AerzteverzeichnisBindingNavigator.DeleteItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorAddNewItem, Me.AerzteverzeichnisBindingNavigatorSaveItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripLabel2, Me.ToolStripComboBox1, Me.ToolStripButtonReload})
        Me.AerzteverzeichnisBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AerzteverzeichnisBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AerzteverzeichnisBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AerzteverzeichnisBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AerzteverzeichnisBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AerzteverzeichnisBindingNavigator.Name = "AerzteverzeichnisBindingNavigator"
        Me.AerzteverzeichnisBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AerzteverzeichnisBindingNavigator.Size = New System.Drawing.Size(1486, 25)
        Me.AerzteverzeichnisBindingNavigator.TabIndex = 1
        Me.AerzteverzeichnisBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.ForeColor = System.Drawing.Color.DodgerBlue
        Me.BindingNavigatorAddNewItem.Image = My.Resources.addition2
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
        Me.BindingNavigatorDeleteItem.Image = My.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(71, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.beginning1
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erster"
        Me.BindingNavigatorMoveFirstItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.controls1
        Me.BindingNavigatorMovePreviousItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(81, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorheriger"
        Me.BindingNavigatorMovePreviousItem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.beginning2
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(62, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzter"
        '
        'AerzteverzeichnisBindingNavigatorSaveItem
        '
        Me.AerzteverzeichnisBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.AerzteverzeichnisBindingNavigatorSaveItem.Image = My.Resources.done
        Me.AerzteverzeichnisBindingNavigatorSaveItem.Name = "AerzteverzeichnisBindingNavigatorSaveItem"
        Me.AerzteverzeichnisBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.AerzteverzeichnisBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripLabel1.Text = "Suche nach"
        '
        'ToolStripTextBox1
        '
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
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Nachname", "Vorname", "IKArzt", "Fachrichtung"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBox1.Text = "Nachname"
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonReload.Text = "Aktualisieren"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter2
        Me.SuperValidator1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'CustomValidatorIK
        '
        Me.CustomValidatorIK.ErrorMessage = "Keine Gültige IK"
        Me.CustomValidatorIK.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Highlighter2
        '
        Me.Highlighter2.ContainerControl = Me
        Me.Highlighter2.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.CollapsibleSplitContainer1.BackColor = System.Drawing.Color.White
        Me.CollapsibleSplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SplitterAerzte", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 50)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        Me.CollapsibleSplitContainer1.Panel1MinSize = 0
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LayoutControl1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1486, 603)
        Me.CollapsibleSplitContainer1.SplitterDistance = My.MySettings.Default.SplitterAerzte
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 2
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.White
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel1)
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel2)
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel3)
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel4)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        '
        '
        Me.LayoutControl1.RootGroup.Items.AddRange(New DevComponents.DotNetBar.Layout.LayoutItemBase() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.LayoutControl1.Size = New System.Drawing.Size(1486, 373)
        Me.LayoutControl1.TabIndex = 60
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(SatzzaehlerLabel)
        Me.ExpandablePanel1.Controls.Add(Me.SatzzaehlerTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.NachnameTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.AnredeTextBoxX)
        Me.ExpandablePanel1.Controls.Add(AnredeLabel)
        Me.ExpandablePanel1.Controls.Add(Me.IKArztTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.ZahnartztCheckBox)
        Me.ExpandablePanel1.Controls.Add(IKArztLabel)
        Me.ExpandablePanel1.Controls.Add(FachrichtungLabel)
        Me.ExpandablePanel1.Controls.Add(ZahnartztLabel)
        Me.ExpandablePanel1.Controls.Add(Me.VornameTextBoxX)
        Me.ExpandablePanel1.Controls.Add(TitelLabel)
        Me.ExpandablePanel1.Controls.Add(Me.FachrichtungTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.BetrNrTextBoxX)
        Me.ExpandablePanel1.Controls.Add(VornameLabel)
        Me.ExpandablePanel1.Controls.Add(Me.TitelTextBoxX)
        Me.ExpandablePanel1.Controls.Add(NachnameLabel)
        Me.ExpandablePanel1.Controls.Add(BetrNrLabel)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(317, 285)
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
        Me.ExpandablePanel1.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel1.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel1.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel1.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel1.TabIndex = 0
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Stammdaten Arzt"
        '
        'SatzzaehlerTextBoxX
        '
        '
        '
        '
        Me.SatzzaehlerTextBoxX.Border.Class = "TextBoxBorder"
        Me.SatzzaehlerTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SatzzaehlerTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "satzzaehler", True))
        Me.SatzzaehlerTextBoxX.Location = New System.Drawing.Point(98, 248)
        Me.SatzzaehlerTextBoxX.Name = "SatzzaehlerTextBoxX"
        Me.SatzzaehlerTextBoxX.PreventEnterBeep = True
        Me.SatzzaehlerTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.SatzzaehlerTextBoxX.TabIndex = 27
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Me.OrtTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.LandTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.GeburtsdatumDateTimePicker)
        Me.ExpandablePanel2.Controls.Add(LandLabel)
        Me.ExpandablePanel2.Controls.Add(StraßeLabel)
        Me.ExpandablePanel2.Controls.Add(GeschlechtLabel)
        Me.ExpandablePanel2.Controls.Add(GeburtsdatumLabel)
        Me.ExpandablePanel2.Controls.Add(OrtLabel)
        Me.ExpandablePanel2.Controls.Add(Me.StraßeTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.GeschlechtTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.Anrede_BriefTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.PLZTextBoxX)
        Me.ExpandablePanel2.Controls.Add(PLZLabel)
        Me.ExpandablePanel2.Controls.Add(Anrede_BriefLabel)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(329, 4)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(354, 285)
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
        Me.ExpandablePanel2.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel2.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel2.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel2.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel2.TabIndex = 1
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Adresse"
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AutoScroll = True
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.Mobil_privTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.Telefon_geschTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.WebTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Fax_geschLabel)
        Me.ExpandablePanel3.Controls.Add(WebLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Fax_geschTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Telefon_geschLabel)
        Me.ExpandablePanel3.Controls.Add(Mobil_privLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Email_privTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Fax_privLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Mobil_geschTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Email_privLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Fax_privTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Telefon_privLabel)
        Me.ExpandablePanel3.Controls.Add(Mobil_geschLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Email_geschTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Email_geschLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Telefon_privTextBoxX)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(691, 4)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(347, 285)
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
        Me.ExpandablePanel3.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel3.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel3.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel3.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel3.TabIndex = 2
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Kontakt"
        '
        'ExpandablePanel4
        '
        Me.ExpandablePanel4.AutoScroll = True
        Me.ExpandablePanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel4.Controls.Add(BemerkungLabel)
        Me.ExpandablePanel4.Controls.Add(Me.LabelVerbleibend)
        Me.ExpandablePanel4.Controls.Add(Me.BemerkungRichTextBoxEx)
        Me.ExpandablePanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel4.ExpandButtonVisible = False
        Me.ExpandablePanel4.HideControlsWhenCollapsed = True
        Me.ExpandablePanel4.Location = New System.Drawing.Point(1046, 4)
        Me.ExpandablePanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel4.Name = "ExpandablePanel4"
        Me.ExpandablePanel4.Size = New System.Drawing.Size(347, 285)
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
        Me.ExpandablePanel4.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel4.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel4.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel4.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel4.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(59, 97, 156)
        Me.ExpandablePanel4.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(0, 0, 0)
        Me.ExpandablePanel4.TabIndex = 3
        Me.ExpandablePanel4.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel4.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel4.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel4.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel4.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel4.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel4.TitleText = "Bemerkungen"
        '
        'LabelVerbleibend
        '
        Me.LabelVerbleibend.AutoSize = True
        Me.LabelVerbleibend.BackColor = System.Drawing.SystemColors.Window
        Me.LabelVerbleibend.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.LabelVerbleibend.Location = New System.Drawing.Point(210, 35)
        Me.LabelVerbleibend.Name = "LabelVerbleibend"
        Me.LabelVerbleibend.Size = New System.Drawing.Size(39, 13)
        Me.LabelVerbleibend.TabIndex = 87
        Me.LabelVerbleibend.Text = "Label1"
        '
        'BemerkungRichTextBoxEx
        '
        '
        '
        '
        Me.BemerkungRichTextBoxEx.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.BemerkungRichTextBoxEx.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.BemerkungRichTextBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AerzteverzeichnisBindingSource, "Bemerkung", True))
        Me.BemerkungRichTextBoxEx.Location = New System.Drawing.Point(6, 57)
        Me.BemerkungRichTextBoxEx.MaxLength = 500
        Me.BemerkungRichTextBoxEx.Name = "BemerkungRichTextBoxEx"
        Me.BemerkungRichTextBoxEx.Rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Microsoft Sans Serif;}}" & vbCrLf & "\viewkind4\uc1\pard\f0\fs17\par" & vbCrLf & "}" & vbCrLf
        Me.BemerkungRichTextBoxEx.Size = New System.Drawing.Size(329, 207)
        Me.BemerkungRichTextBoxEx.TabIndex = 2
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ExpandablePanel1
        Me.LayoutControlItem1.Height = 293
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Width = 325
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ExpandablePanel2
        Me.LayoutControlItem2.Height = 293
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Width = 362
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ExpandablePanel3
        Me.LayoutControlItem3.Height = 293
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Width = 355
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.ExpandablePanel4
        Me.LayoutControlItem4.Height = 293
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Width = 355
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 661)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1486, 22)
        Me.StatusStrip1.TabIndex = 61
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'AerzteverzeichnisTableAdapter
        '
        Me.AerzteverzeichnisTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Me.AerzteverzeichnisTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.PatientenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Nothing
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonExport, Me.ToolStripButtonImport, Me.ToolStripButtonCopy})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1486, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonExport
        '
        Me.ToolStripButtonExport.Image = My.Resources.table_export
        Me.ToolStripButtonExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExport.Name = "ToolStripButtonExport"
        Me.ToolStripButtonExport.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripButtonExport.Text = "Liste exportiern"
        '
        'ToolStripButtonImport
        '
        Me.ToolStripButtonImport.Image = My.Resources.table_import
        Me.ToolStripButtonImport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonImport.Name = "ToolStripButtonImport"
        Me.ToolStripButtonImport.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripButtonImport.Text = "Liste importieren"
        '
        'ToolStripButtonCopy
        '
        Me.ToolStripButtonCopy.Image = My.Resources.copy
        Me.ToolStripButtonCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCopy.Name = "ToolStripButtonCopy"
        Me.ToolStripButtonCopy.Size = New System.Drawing.Size(127, 22)
        Me.ToolStripButtonCopy.Text = "Datensatz kopieren"
        '
        'SuperValidatorRegExLeerzeichen
        '
        Me.SuperValidatorRegExLeerzeichen.ContainerControl = Me
        Me.SuperValidatorRegExLeerzeichen.ErrorProvider = Me.ErrorProvider2
        Me.SuperValidatorRegExLeerzeichen.Highlighter = Me.Highlighter1
        Me.SuperValidatorRegExLeerzeichen.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider2.ContainerControl = Me
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'RegularExpressionValidator1
        '
        Me.RegularExpressionValidator1.ErrorMessage = "Achtung! Bitte entfernen Sie die Leerzeichen am Anfang bzw. Ende des Namens"
        Me.RegularExpressionValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Orange
        Me.RegularExpressionValidator1.ValidationExpression = "^[^\s](.*[^\s])?$"
        '
        'FormAerzte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1486, 683)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.AerzteverzeichnisBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FormAerzte"
        Me.Tag = "FormAerzte"
        Me.Text = "Ärzte"
        CType(Me.AerzteverzeichnisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AerzteverzeichnisBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AerzteverzeichnisBindingNavigator.ResumeLayout(False)
        Me.AerzteverzeichnisBindingNavigator.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.LayoutControl1.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
        Me.ExpandablePanel4.ResumeLayout(False)
        Me.ExpandablePanel4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    Friend WithEvents AerzteverzeichnisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AerzteverzeichnisTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents AerzteverzeichnisBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents AerzteverzeichnisBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents CustomValidatorIK As DevComponents.DotNetBar.Validator.CustomValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents LayoutControl1 As DevComponents.DotNetBar.Layout.LayoutControl
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents SatzzaehlerTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel3 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel4 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents LabelVerbleibend As System.Windows.Forms.Label
    Friend WithEvents BemerkungRichTextBoxEx As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents LayoutControlItem1 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GridColumn12 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn13 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn10 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn11 As DevComponents.DotNetBar.SuperGrid.GridColumn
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
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonImport As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperValidatorRegExLeerzeichen As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RegularExpressionValidator1 As DevComponents.DotNetBar.Validator.RegularExpressionValidator
End Class
