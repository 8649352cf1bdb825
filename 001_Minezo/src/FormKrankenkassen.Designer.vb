<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKrankenkassen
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
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim TextbausteinLabel As System.Windows.Forms.Label
        Dim FormularLabel As System.Windows.Forms.Label
        Dim Gueltig_abLabel As System.Windows.Forms.Label
        Dim SelbstSatz_2Label As System.Windows.Forms.Label
        Dim SelbstSatzLabel As System.Windows.Forms.Label
        Dim BerOptLabel As System.Windows.Forms.Label
        Dim AbrgCodeLabel As System.Windows.Forms.Label
        Dim SondertarifLabel As System.Windows.Forms.Label
        Dim TarifbereichLabel As System.Windows.Forms.Label
        Dim SaetzeLabel1 As System.Windows.Forms.Label
        Dim ZuhdLabel As System.Windows.Forms.Label
        Dim KassennrLabel As System.Windows.Forms.Label
        Dim KassennameLabel As System.Windows.Forms.Label
        Dim DatenstelleLabel As System.Windows.Forms.Label
        Dim IKKostentrLabel As System.Windows.Forms.Label
        Dim PfplzLabel As System.Windows.Forms.Label
        Dim PfnrLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim PlzLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormKrankenkassen))
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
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
        Me.KrankenkassenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VerguetungssaetzeFuerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MinezoDataSet = New Minezo.MinezoDataSet()
        Me.KrankenkassenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.KrankenkassenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton()
        Me.KrankenkassenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.Verguetungssaetze_FuerTableAdapter = New Minezo.MinezoDataSetTableAdapters.Verguetungssaetze_FuerTableAdapter()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LayoutControl1 = New DevComponents.DotNetBar.Layout.LayoutControl()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.IKKostentrTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DatenstelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KassennameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KassennrTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.KurzbezTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ZuhdTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AnredeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.FaxTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TelefonTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.OrtTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PlzTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.StrasseTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PfnrTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PfplzTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TextbausteinTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.FormularTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BerOptIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.AbrgCodeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SondertarifTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TarifbereichTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Gueltig_abIntegerInput = New DevComponents.Editors.IntegerInput()
        Me.SelbstSatz_2DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.SelbstSatzDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.LayoutControlItem1 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.SuperValidatorRequired = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        AnredeLabel = New System.Windows.Forms.Label()
        TextbausteinLabel = New System.Windows.Forms.Label()
        FormularLabel = New System.Windows.Forms.Label()
        Gueltig_abLabel = New System.Windows.Forms.Label()
        SelbstSatz_2Label = New System.Windows.Forms.Label()
        SelbstSatzLabel = New System.Windows.Forms.Label()
        BerOptLabel = New System.Windows.Forms.Label()
        AbrgCodeLabel = New System.Windows.Forms.Label()
        SondertarifLabel = New System.Windows.Forms.Label()
        TarifbereichLabel = New System.Windows.Forms.Label()
        SaetzeLabel1 = New System.Windows.Forms.Label()
        ZuhdLabel = New System.Windows.Forms.Label()
        KassennrLabel = New System.Windows.Forms.Label()
        KassennameLabel = New System.Windows.Forms.Label()
        DatenstelleLabel = New System.Windows.Forms.Label()
        IKKostentrLabel = New System.Windows.Forms.Label()
        PfplzLabel = New System.Windows.Forms.Label()
        PfnrLabel = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        PlzLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        TelefonLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        CType(Me.KrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerguetungssaetzeFuerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinezoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KrankenkassenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KrankenkassenBindingNavigator.SuspendLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.ExpandablePanel3.SuspendLayout()
        CType(Me.BerOptIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gueltig_abIntegerInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelbstSatz_2DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelbstSatzDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AnredeLabel
        '
        AnredeLabel.AutoSize = True
        AnredeLabel.BackColor = System.Drawing.SystemColors.Window
        AnredeLabel.Location = New System.Drawing.Point(8, 61)
        AnredeLabel.Name = "AnredeLabel"
        AnredeLabel.Size = New System.Drawing.Size(44, 13)
        AnredeLabel.TabIndex = 1
        AnredeLabel.Text = "Anrede:"
        '
        'TextbausteinLabel
        '
        TextbausteinLabel.AutoSize = True
        TextbausteinLabel.BackColor = System.Drawing.SystemColors.Window
        TextbausteinLabel.Location = New System.Drawing.Point(20, 290)
        TextbausteinLabel.Name = "TextbausteinLabel"
        TextbausteinLabel.Size = New System.Drawing.Size(71, 13)
        TextbausteinLabel.TabIndex = 28
        TextbausteinLabel.Text = "Textbaustein:"
        '
        'FormularLabel
        '
        FormularLabel.AutoSize = True
        FormularLabel.BackColor = System.Drawing.SystemColors.Window
        FormularLabel.Location = New System.Drawing.Point(19, 264)
        FormularLabel.Name = "FormularLabel"
        FormularLabel.Size = New System.Drawing.Size(50, 13)
        FormularLabel.TabIndex = 26
        FormularLabel.Text = "Formular:"
        '
        'Gueltig_abLabel
        '
        Gueltig_abLabel.AutoSize = True
        Gueltig_abLabel.BackColor = System.Drawing.SystemColors.Window
        Gueltig_abLabel.Location = New System.Drawing.Point(19, 119)
        Gueltig_abLabel.Name = "Gueltig_abLabel"
        Gueltig_abLabel.Size = New System.Drawing.Size(56, 13)
        Gueltig_abLabel.TabIndex = 36
        Gueltig_abLabel.Text = "gueltig ab:"
        '
        'SelbstSatz_2Label
        '
        SelbstSatz_2Label.AutoSize = True
        SelbstSatz_2Label.BackColor = System.Drawing.SystemColors.Window
        SelbstSatz_2Label.Location = New System.Drawing.Point(19, 93)
        SelbstSatz_2Label.Name = "SelbstSatz_2Label"
        SelbstSatz_2Label.Size = New System.Drawing.Size(72, 13)
        SelbstSatz_2Label.TabIndex = 34
        SelbstSatz_2Label.Text = "Selbst Satz 2:"
        '
        'SelbstSatzLabel
        '
        SelbstSatzLabel.AutoSize = True
        SelbstSatzLabel.BackColor = System.Drawing.SystemColors.Window
        SelbstSatzLabel.Location = New System.Drawing.Point(19, 67)
        SelbstSatzLabel.Name = "SelbstSatzLabel"
        SelbstSatzLabel.Size = New System.Drawing.Size(63, 13)
        SelbstSatzLabel.TabIndex = 30
        SelbstSatzLabel.Text = "Selbst Satz:"
        '
        'BerOptLabel
        '
        BerOptLabel.AutoSize = True
        BerOptLabel.BackColor = System.Drawing.SystemColors.Window
        BerOptLabel.Location = New System.Drawing.Point(19, 223)
        BerOptLabel.Name = "BerOptLabel"
        BerOptLabel.Size = New System.Drawing.Size(46, 13)
        BerOptLabel.TabIndex = 46
        BerOptLabel.Text = "Ber Opt:"
        '
        'AbrgCodeLabel
        '
        AbrgCodeLabel.AutoSize = True
        AbrgCodeLabel.BackColor = System.Drawing.SystemColors.Window
        AbrgCodeLabel.Location = New System.Drawing.Point(19, 197)
        AbrgCodeLabel.Name = "AbrgCodeLabel"
        AbrgCodeLabel.Size = New System.Drawing.Size(60, 13)
        AbrgCodeLabel.TabIndex = 44
        AbrgCodeLabel.Text = "Abrg Code:"
        '
        'SondertarifLabel
        '
        SondertarifLabel.AutoSize = True
        SondertarifLabel.BackColor = System.Drawing.SystemColors.Window
        SondertarifLabel.Location = New System.Drawing.Point(19, 171)
        SondertarifLabel.Name = "SondertarifLabel"
        SondertarifLabel.Size = New System.Drawing.Size(61, 13)
        SondertarifLabel.TabIndex = 42
        SondertarifLabel.Text = "Sondertarif:"
        '
        'TarifbereichLabel
        '
        TarifbereichLabel.AutoSize = True
        TarifbereichLabel.BackColor = System.Drawing.SystemColors.Window
        TarifbereichLabel.Location = New System.Drawing.Point(19, 145)
        TarifbereichLabel.Name = "TarifbereichLabel"
        TarifbereichLabel.Size = New System.Drawing.Size(66, 13)
        TarifbereichLabel.TabIndex = 40
        TarifbereichLabel.Text = "Tarifbereich:"
        '
        'SaetzeLabel1
        '
        SaetzeLabel1.AutoSize = True
        SaetzeLabel1.BackColor = System.Drawing.SystemColors.Window
        SaetzeLabel1.Location = New System.Drawing.Point(19, 45)
        SaetzeLabel1.Name = "SaetzeLabel1"
        SaetzeLabel1.Size = New System.Drawing.Size(43, 13)
        SaetzeLabel1.TabIndex = 50
        SaetzeLabel1.Text = "Saetze:"
        '
        'ZuhdLabel
        '
        ZuhdLabel.AutoSize = True
        ZuhdLabel.BackColor = System.Drawing.SystemColors.Window
        ZuhdLabel.Location = New System.Drawing.Point(8, 88)
        ZuhdLabel.Name = "ZuhdLabel"
        ZuhdLabel.Size = New System.Drawing.Size(64, 13)
        ZuhdLabel.TabIndex = 3
        ZuhdLabel.Text = "Zu Händen:"
        '
        'KassennrLabel
        '
        KassennrLabel.AutoSize = True
        KassennrLabel.BackColor = System.Drawing.SystemColors.Window
        KassennrLabel.Location = New System.Drawing.Point(8, 116)
        KassennrLabel.Name = "KassennrLabel"
        KassennrLabel.Size = New System.Drawing.Size(52, 13)
        KassennrLabel.TabIndex = 7
        KassennrLabel.Text = "Kasse IK:"
        '
        'KassennameLabel
        '
        KassennameLabel.AutoSize = True
        KassennameLabel.BackColor = System.Drawing.SystemColors.Window
        KassennameLabel.Location = New System.Drawing.Point(8, 142)
        KassennameLabel.Name = "KassennameLabel"
        KassennameLabel.Size = New System.Drawing.Size(71, 13)
        KassennameLabel.TabIndex = 9
        KassennameLabel.Text = "Kassenname:"
        '
        'DatenstelleLabel
        '
        DatenstelleLabel.AutoSize = True
        DatenstelleLabel.BackColor = System.Drawing.SystemColors.Window
        DatenstelleLabel.Location = New System.Drawing.Point(8, 168)
        DatenstelleLabel.Name = "DatenstelleLabel"
        DatenstelleLabel.Size = New System.Drawing.Size(63, 13)
        DatenstelleLabel.TabIndex = 11
        DatenstelleLabel.Text = "Datenstelle:"
        '
        'IKKostentrLabel
        '
        IKKostentrLabel.AutoSize = True
        IKKostentrLabel.BackColor = System.Drawing.SystemColors.Window
        IKKostentrLabel.Location = New System.Drawing.Point(8, 194)
        IKKostentrLabel.Name = "IKKostentrLabel"
        IKKostentrLabel.Size = New System.Drawing.Size(83, 13)
        IKKostentrLabel.TabIndex = 13
        IKKostentrLabel.Text = "Kostenträger IK:"
        '
        'PfplzLabel
        '
        PfplzLabel.AutoSize = True
        PfplzLabel.BackColor = System.Drawing.SystemColors.Window
        PfplzLabel.Location = New System.Drawing.Point(14, 39)
        PfplzLabel.Name = "PfplzLabel"
        PfplzLabel.Size = New System.Drawing.Size(75, 13)
        PfplzLabel.TabIndex = 1
        PfplzLabel.Text = "PLZ Postfach:"
        '
        'PfnrLabel
        '
        PfnrLabel.AutoSize = True
        PfnrLabel.BackColor = System.Drawing.SystemColors.Window
        PfnrLabel.Location = New System.Drawing.Point(14, 65)
        PfnrLabel.Name = "PfnrLabel"
        PfnrLabel.Size = New System.Drawing.Size(89, 13)
        PfnrLabel.TabIndex = 3
        PfnrLabel.Text = "Postfachnummer:"
        '
        'StrasseLabel
        '
        StrasseLabel.AutoSize = True
        StrasseLabel.BackColor = System.Drawing.SystemColors.Window
        StrasseLabel.Location = New System.Drawing.Point(14, 91)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(45, 13)
        StrasseLabel.TabIndex = 5
        StrasseLabel.Text = "Strasse:"
        '
        'PlzLabel
        '
        PlzLabel.AutoSize = True
        PlzLabel.BackColor = System.Drawing.SystemColors.Window
        PlzLabel.Location = New System.Drawing.Point(14, 117)
        PlzLabel.Name = "PlzLabel"
        PlzLabel.Size = New System.Drawing.Size(30, 13)
        PlzLabel.TabIndex = 7
        PlzLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.AutoSize = True
        OrtLabel.BackColor = System.Drawing.SystemColors.Window
        OrtLabel.Location = New System.Drawing.Point(14, 143)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(24, 13)
        OrtLabel.TabIndex = 9
        OrtLabel.Text = "Ort:"
        '
        'TelefonLabel
        '
        TelefonLabel.AutoSize = True
        TelefonLabel.BackColor = System.Drawing.SystemColors.Window
        TelefonLabel.Location = New System.Drawing.Point(14, 169)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(46, 13)
        TelefonLabel.TabIndex = 11
        TelefonLabel.Text = "Telefon:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.BackColor = System.Drawing.SystemColors.Window
        FaxLabel.Location = New System.Drawing.Point(14, 195)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 13
        FaxLabel.Text = "Fax:"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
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
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.KrankenkassenBindingSource
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
        Me.SuperGridControl1.Size = New System.Drawing.Size(1370, 153)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn2
        '
        Me.GridColumn2.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn2.DataPropertyName = "Kurzbez"
        Me.GridColumn2.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn2.HeaderText = "Nr."
        Me.GridColumn2.Name = "Kurzbez"
        '
        'GridColumn1
        '
        Me.GridColumn1.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn1.DataPropertyName = "Anrede"
        Me.GridColumn1.EnableFiltering = DevComponents.DotNetBar.SuperGrid.Style.Tbool.True
        Me.GridColumn1.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn1.HeaderText = "Anrede"
        Me.GridColumn1.Name = "Anrede"
        '
        'GridColumn5
        '
        Me.GridColumn5.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn5.DataPropertyName = "Zuhd"
        Me.GridColumn5.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn5.HeaderText = "Zu Händen"
        Me.GridColumn5.Name = "Zuhd"
        '
        'GridColumn3
        '
        Me.GridColumn3.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn3.DataPropertyName = "Kassennr"
        Me.GridColumn3.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn3.HeaderText = "IK Kasse"
        Me.GridColumn3.Name = "Kassennr"
        '
        'GridColumn4
        '
        Me.GridColumn4.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn4.DataPropertyName = "Kassenname"
        Me.GridColumn4.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn4.HeaderText = "Kassenname"
        Me.GridColumn4.Name = "Kassenname"
        '
        'GridColumn6
        '
        Me.GridColumn6.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn6.DataPropertyName = "Pfplz"
        Me.GridColumn6.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn6.HeaderText = "PLZ Postfach"
        Me.GridColumn6.Name = "Pfplz"
        '
        'GridColumn7
        '
        Me.GridColumn7.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn7.DataPropertyName = "Pfnr"
        Me.GridColumn7.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn7.HeaderText = "Postfachnummer"
        Me.GridColumn7.Name = "Pfnr"
        '
        'GridColumn8
        '
        Me.GridColumn8.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn8.DataPropertyName = "Strasse"
        Me.GridColumn8.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn8.HeaderText = "Strasse"
        Me.GridColumn8.Name = "Strasse"
        '
        'GridColumn9
        '
        Me.GridColumn9.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn9.DataPropertyName = "Plz"
        Me.GridColumn9.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn9.HeaderText = "Plz"
        Me.GridColumn9.Name = "Plz"
        '
        'GridColumn10
        '
        Me.GridColumn10.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn10.DataPropertyName = "Ort"
        Me.GridColumn10.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn10.HeaderText = "Ort"
        Me.GridColumn10.Name = "Ort"
        '
        'GridColumn11
        '
        Me.GridColumn11.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn11.DataPropertyName = "Telefon"
        Me.GridColumn11.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn11.HeaderText = "Telefon"
        Me.GridColumn11.Name = "Telefon"
        '
        'GridColumn12
        '
        Me.GridColumn12.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn12.DataPropertyName = "Fax"
        Me.GridColumn12.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn12.HeaderText = "Fax"
        Me.GridColumn12.Name = "Fax"
        '
        'GridColumn13
        '
        Me.GridColumn13.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn13.DataPropertyName = ""
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridComboBoxExEditControl)
        Me.GridColumn13.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn13.HeaderText = "Vergütungssätze"
        Me.GridColumn13.Name = "Saetze"
        '
        'GridColumn14
        '
        Me.GridColumn14.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn14.DataPropertyName = "Formular"
        Me.GridColumn14.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn14.HeaderText = "Formular"
        Me.GridColumn14.Name = "Formular"
        '
        'GridColumn15
        '
        Me.GridColumn15.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn15.DataPropertyName = "Textbaustein"
        Me.GridColumn15.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn15.HeaderText = "Textbaustein"
        Me.GridColumn15.Name = "Textbaustein"
        '
        'GridColumn16
        '
        Me.GridColumn16.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn16.DataPropertyName = "SelbstSatz"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn16.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn16.HeaderText = "SelbstSatz"
        Me.GridColumn16.Name = "SelbstSatz"
        '
        'GridColumn17
        '
        Me.GridColumn17.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn17.DataPropertyName = "Datenstelle"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn17.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn17.HeaderText = "Datenstelle"
        Me.GridColumn17.Name = "Datenstelle"
        '
        'GridColumn18
        '
        Me.GridColumn18.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn18.DataPropertyName = "SelbstSatz_2"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn18.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn18.HeaderText = "SelbstSatz_2"
        Me.GridColumn18.Name = "SelbstSatz_2"
        '
        'GridColumn19
        '
        Me.GridColumn19.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn19.DataPropertyName = "gueltig_ab"
        Me.GridColumn19.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn19.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn19.HeaderText = "gueltig_ab"
        Me.GridColumn19.Name = "gueltig_ab"
        '
        'GridColumn20
        '
        Me.GridColumn20.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn20.DataPropertyName = "IKKostentr"
        Me.GridColumn20.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn20.HeaderText = "IKKostentr"
        Me.GridColumn20.Name = "IKKostentr"
        '
        'GridColumn21
        '
        Me.GridColumn21.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn21.DataPropertyName = "Tarifbereich"
        Me.GridColumn21.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn21.HeaderText = "Tarifbereich"
        Me.GridColumn21.Name = "Tarifbereich"
        '
        'GridColumn22
        '
        Me.GridColumn22.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn22.DataPropertyName = "Sondertarif"
        Me.GridColumn22.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn22.HeaderText = "Sondertarif"
        Me.GridColumn22.Name = "Sondertarif"
        '
        'GridColumn23
        '
        Me.GridColumn23.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn23.DataPropertyName = "AbrgCode"
        Me.GridColumn23.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn23.HeaderText = "AbrgCode"
        Me.GridColumn23.Name = "AbrgCode"
        '
        'GridColumn24
        '
        Me.GridColumn24.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn24.DataPropertyName = "BerOpt"
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn24.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn24.HeaderText = "BerOpt"
        Me.GridColumn24.Name = "BerOpt"
        '
        'GridColumn25
        '
        Me.GridColumn25.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn25.DataPropertyName = "Papierstelle"
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn25.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.GridColumn25.HeaderText = "Papierstelle"
        Me.GridColumn25.Name = "Papierstelle"
        '
        'KrankenkassenBindingSource
        '
        Me.KrankenkassenBindingSource.DataMember = "Krankenkassen"
        Me.KrankenkassenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KrankenkassenBindingSource, "Saetze", True))
        Me.ComboBoxEx1.DataSource = Me.VerguetungssaetzeFuerBindingSource
        Me.ComboBoxEx1.DisplayMember = "Txt"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx1.FocusHighlightEnabled = True
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 14
        Me.ComboBoxEx1.Location = New System.Drawing.Point(97, 38)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(201, 20)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx1.TabIndex = 51
        Me.ComboBoxEx1.ValueMember = "Idx"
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
        'KrankenkassenBindingNavigator
        '
        Me.KrankenkassenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KrankenkassenBindingNavigator.BindingSource = Me.KrankenkassenBindingSource
        Me.KrankenkassenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KrankenkassenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KrankenkassenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.KrankenkassenBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonRefresh})
        Me.KrankenkassenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.KrankenkassenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KrankenkassenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KrankenkassenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KrankenkassenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KrankenkassenBindingNavigator.Name = "KrankenkassenBindingNavigator"
        Me.KrankenkassenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KrankenkassenBindingNavigator.Size = New System.Drawing.Size(1370, 25)
        Me.KrankenkassenBindingNavigator.TabIndex = 1
        Me.KrankenkassenBindingNavigator.Text = "BindingNavigator1"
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
        'KrankenkassenBindingNavigatorSaveItem
        '
        Me.KrankenkassenBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.KrankenkassenBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.KrankenkassenBindingNavigatorSaveItem.Name = "KrankenkassenBindingNavigatorSaveItem"
        Me.KrankenkassenBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.KrankenkassenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonRefresh.Text = "Aktuelisieren"
        '
        'KrankenkassenTableAdapter
        '
        Me.KrankenkassenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KrankenkassenTableAdapter = Me.KrankenkassenTableAdapter
        Me.TableAdapterManager.PatientenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Nothing
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'Verguetungssaetze_FuerTableAdapter
        '
        Me.Verguetungssaetze_FuerTableAdapter.ClearBeforeFill = True
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.BackColor = System.Drawing.SystemColors.Window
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
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.StatusStrip1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LayoutControl1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1370, 716)
        Me.CollapsibleSplitContainer1.SplitterDistance = 153
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 521)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1370, 22)
        Me.StatusStrip1.TabIndex = 63
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'LayoutControl1
        '
        Me.LayoutControl1.BackColor = System.Drawing.Color.White
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel1)
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel2)
        Me.LayoutControl1.Controls.Add(Me.ExpandablePanel3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.RootGroup.Items.AddRange(New DevComponents.DotNetBar.Layout.LayoutItemBase() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.LayoutControl1.Size = New System.Drawing.Size(1370, 543)
        Me.LayoutControl1.TabIndex = 56
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(IKKostentrLabel)
        Me.ExpandablePanel1.Controls.Add(Me.IKKostentrTextBoxX)
        Me.ExpandablePanel1.Controls.Add(DatenstelleLabel)
        Me.ExpandablePanel1.Controls.Add(Me.DatenstelleTextBoxX)
        Me.ExpandablePanel1.Controls.Add(KassennameLabel)
        Me.ExpandablePanel1.Controls.Add(Me.KassennameTextBoxX)
        Me.ExpandablePanel1.Controls.Add(KassennrLabel)
        Me.ExpandablePanel1.Controls.Add(Me.KassennrTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.KurzbezTextBoxX)
        Me.ExpandablePanel1.Controls.Add(ZuhdLabel)
        Me.ExpandablePanel1.Controls.Add(Me.ZuhdTextBoxX)
        Me.ExpandablePanel1.Controls.Add(AnredeLabel)
        Me.ExpandablePanel1.Controls.Add(Me.AnredeTextBoxX)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(325, 340)
        '
        '
        '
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
        Me.ExpandablePanel1.TabIndex = 0
        '
        '
        '
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Stammdaten Krankenkasse"
        '
        'IKKostentrTextBoxX
        '
        Me.IKKostentrTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.IKKostentrTextBoxX.Border.Class = "TextBoxBorder"
        Me.IKKostentrTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IKKostentrTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "IKKostentr", True))
        Me.IKKostentrTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.IKKostentrTextBoxX.FocusHighlightEnabled = True
        Me.IKKostentrTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.IKKostentrTextBoxX.Location = New System.Drawing.Point(106, 192)
        Me.IKKostentrTextBoxX.MaxLength = 9
        Me.IKKostentrTextBoxX.Name = "IKKostentrTextBoxX"
        Me.IKKostentrTextBoxX.PreventEnterBeep = True
        Me.IKKostentrTextBoxX.Size = New System.Drawing.Size(112, 20)
        Me.IKKostentrTextBoxX.TabIndex = 14
        Me.SuperValidatorRequired.SetValidator1(Me.IKKostentrTextBoxX, Me.RequiredFieldValidator6)
        '
        'DatenstelleTextBoxX
        '
        Me.DatenstelleTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.DatenstelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.DatenstelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DatenstelleTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Datenstelle", True))
        Me.DatenstelleTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.DatenstelleTextBoxX.FocusHighlightEnabled = True
        Me.DatenstelleTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.DatenstelleTextBoxX.Location = New System.Drawing.Point(106, 166)
        Me.DatenstelleTextBoxX.Name = "DatenstelleTextBoxX"
        Me.DatenstelleTextBoxX.PreventEnterBeep = True
        Me.DatenstelleTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.DatenstelleTextBoxX.TabIndex = 12
        '
        'KassennameTextBoxX
        '
        Me.KassennameTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.KassennameTextBoxX.Border.Class = "TextBoxBorder"
        Me.KassennameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KassennameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Kassenname", True))
        Me.KassennameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.KassennameTextBoxX.FocusHighlightEnabled = True
        Me.KassennameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.KassennameTextBoxX.Location = New System.Drawing.Point(106, 140)
        Me.KassennameTextBoxX.Name = "KassennameTextBoxX"
        Me.KassennameTextBoxX.PreventEnterBeep = True
        Me.KassennameTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.KassennameTextBoxX.TabIndex = 10
        Me.SuperValidatorRequired.SetValidator1(Me.KassennameTextBoxX, Me.RequiredFieldValidator4)
        '
        'KassennrTextBoxX
        '
        Me.KassennrTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.KassennrTextBoxX.Border.Class = "TextBoxBorder"
        Me.KassennrTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KassennrTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Kassennr", True))
        Me.KassennrTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.KassennrTextBoxX.FocusHighlightEnabled = True
        Me.KassennrTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.KassennrTextBoxX.Location = New System.Drawing.Point(106, 114)
        Me.KassennrTextBoxX.MaxLength = 9
        Me.KassennrTextBoxX.Name = "KassennrTextBoxX"
        Me.KassennrTextBoxX.PreventEnterBeep = True
        Me.KassennrTextBoxX.Size = New System.Drawing.Size(112, 20)
        Me.KassennrTextBoxX.TabIndex = 8
        Me.SuperValidatorRequired.SetValidator1(Me.KassennrTextBoxX, Me.RequiredFieldValidator3)
        '
        'KurzbezTextBoxX
        '
        Me.KurzbezTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.KurzbezTextBoxX.Border.Class = "TextBoxBorder"
        Me.KurzbezTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.KurzbezTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Kurzbez", True))
        Me.KurzbezTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.KurzbezTextBoxX.FocusHighlightEnabled = True
        Me.KurzbezTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.KurzbezTextBoxX.Location = New System.Drawing.Point(8, 32)
        Me.KurzbezTextBoxX.Name = "KurzbezTextBoxX"
        Me.KurzbezTextBoxX.PreventEnterBeep = True
        Me.KurzbezTextBoxX.ReadOnly = True
        Me.KurzbezTextBoxX.Size = New System.Drawing.Size(112, 20)
        Me.KurzbezTextBoxX.TabIndex = 6
        '
        'ZuhdTextBoxX
        '
        Me.ZuhdTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.ZuhdTextBoxX.Border.Class = "TextBoxBorder"
        Me.ZuhdTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ZuhdTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Zuhd", True))
        Me.ZuhdTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.ZuhdTextBoxX.FocusHighlightEnabled = True
        Me.ZuhdTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.ZuhdTextBoxX.Location = New System.Drawing.Point(106, 86)
        Me.ZuhdTextBoxX.Name = "ZuhdTextBoxX"
        Me.ZuhdTextBoxX.PreventEnterBeep = True
        Me.ZuhdTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.ZuhdTextBoxX.TabIndex = 4
        '
        'AnredeTextBoxX
        '
        Me.AnredeTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AnredeTextBoxX.Border.Class = "TextBoxBorder"
        Me.AnredeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AnredeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Anrede", True))
        Me.AnredeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AnredeTextBoxX.FocusHighlightEnabled = True
        Me.AnredeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AnredeTextBoxX.Location = New System.Drawing.Point(106, 60)
        Me.AnredeTextBoxX.Name = "AnredeTextBoxX"
        Me.AnredeTextBoxX.PreventEnterBeep = True
        Me.AnredeTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.AnredeTextBoxX.TabIndex = 2
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(FaxLabel)
        Me.ExpandablePanel2.Controls.Add(Me.FaxTextBoxX)
        Me.ExpandablePanel2.Controls.Add(TelefonLabel)
        Me.ExpandablePanel2.Controls.Add(Me.TelefonTextBoxX)
        Me.ExpandablePanel2.Controls.Add(OrtLabel)
        Me.ExpandablePanel2.Controls.Add(Me.OrtTextBoxX)
        Me.ExpandablePanel2.Controls.Add(PlzLabel)
        Me.ExpandablePanel2.Controls.Add(Me.PlzTextBoxX)
        Me.ExpandablePanel2.Controls.Add(StrasseLabel)
        Me.ExpandablePanel2.Controls.Add(Me.StrasseTextBoxX)
        Me.ExpandablePanel2.Controls.Add(PfnrLabel)
        Me.ExpandablePanel2.Controls.Add(Me.PfnrTextBoxX)
        Me.ExpandablePanel2.Controls.Add(PfplzLabel)
        Me.ExpandablePanel2.Controls.Add(Me.PfplzTextBoxX)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(337, 4)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(325, 340)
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
        Me.ExpandablePanel2.TabIndex = 1
        '
        '
        '
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Adresse"
        '
        'FaxTextBoxX
        '
        Me.FaxTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.FaxTextBoxX.Border.Class = "TextBoxBorder"
        Me.FaxTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FaxTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Fax", True))
        Me.FaxTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.FaxTextBoxX.FocusHighlightEnabled = True
        Me.FaxTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.FaxTextBoxX.Location = New System.Drawing.Point(65, 193)
        Me.FaxTextBoxX.Name = "FaxTextBoxX"
        Me.FaxTextBoxX.PreventEnterBeep = True
        Me.FaxTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.FaxTextBoxX.TabIndex = 14
        '
        'TelefonTextBoxX
        '
        Me.TelefonTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TelefonTextBoxX.Border.Class = "TextBoxBorder"
        Me.TelefonTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TelefonTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Telefon", True))
        Me.TelefonTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.TelefonTextBoxX.FocusHighlightEnabled = True
        Me.TelefonTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.TelefonTextBoxX.Location = New System.Drawing.Point(65, 167)
        Me.TelefonTextBoxX.Name = "TelefonTextBoxX"
        Me.TelefonTextBoxX.PreventEnterBeep = True
        Me.TelefonTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.TelefonTextBoxX.TabIndex = 12
        '
        'OrtTextBoxX
        '
        Me.OrtTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.OrtTextBoxX.Border.Class = "TextBoxBorder"
        Me.OrtTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.OrtTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Ort", True))
        Me.OrtTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.OrtTextBoxX.FocusHighlightEnabled = True
        Me.OrtTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.OrtTextBoxX.Location = New System.Drawing.Point(65, 141)
        Me.OrtTextBoxX.Name = "OrtTextBoxX"
        Me.OrtTextBoxX.PreventEnterBeep = True
        Me.OrtTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.OrtTextBoxX.TabIndex = 10
        '
        'PlzTextBoxX
        '
        Me.PlzTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PlzTextBoxX.Border.Class = "TextBoxBorder"
        Me.PlzTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PlzTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Plz", True))
        Me.PlzTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PlzTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PlzTextBoxX.Location = New System.Drawing.Point(65, 115)
        Me.PlzTextBoxX.Name = "PlzTextBoxX"
        Me.PlzTextBoxX.PreventEnterBeep = True
        Me.PlzTextBoxX.Size = New System.Drawing.Size(86, 20)
        Me.PlzTextBoxX.TabIndex = 8
        '
        'StrasseTextBoxX
        '
        Me.StrasseTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.StrasseTextBoxX.Border.Class = "TextBoxBorder"
        Me.StrasseTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.StrasseTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Strasse", True))
        Me.StrasseTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.StrasseTextBoxX.FocusHighlightEnabled = True
        Me.StrasseTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.StrasseTextBoxX.Location = New System.Drawing.Point(65, 89)
        Me.StrasseTextBoxX.Name = "StrasseTextBoxX"
        Me.StrasseTextBoxX.PreventEnterBeep = True
        Me.StrasseTextBoxX.Size = New System.Drawing.Size(227, 20)
        Me.StrasseTextBoxX.TabIndex = 6
        '
        'PfnrTextBoxX
        '
        Me.PfnrTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PfnrTextBoxX.Border.Class = "TextBoxBorder"
        Me.PfnrTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PfnrTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Pfnr", True))
        Me.PfnrTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PfnrTextBoxX.FocusHighlightEnabled = True
        Me.PfnrTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PfnrTextBoxX.Location = New System.Drawing.Point(109, 63)
        Me.PfnrTextBoxX.Name = "PfnrTextBoxX"
        Me.PfnrTextBoxX.PreventEnterBeep = True
        Me.PfnrTextBoxX.Size = New System.Drawing.Size(183, 20)
        Me.PfnrTextBoxX.TabIndex = 4
        '
        'PfplzTextBoxX
        '
        Me.PfplzTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PfplzTextBoxX.Border.Class = "TextBoxBorder"
        Me.PfplzTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PfplzTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Pfplz", True))
        Me.PfplzTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PfplzTextBoxX.FocusHighlightEnabled = True
        Me.PfplzTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PfplzTextBoxX.Location = New System.Drawing.Point(109, 37)
        Me.PfplzTextBoxX.Name = "PfplzTextBoxX"
        Me.PfplzTextBoxX.PreventEnterBeep = True
        Me.PfplzTextBoxX.Size = New System.Drawing.Size(183, 20)
        Me.PfplzTextBoxX.TabIndex = 2
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AutoScroll = True
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.TextbausteinTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.FormularTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.BerOptIntegerInput)
        Me.ExpandablePanel3.Controls.Add(Me.AbrgCodeTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.SondertarifTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.TarifbereichTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.Gueltig_abIntegerInput)
        Me.ExpandablePanel3.Controls.Add(Me.SelbstSatz_2DoubleInput)
        Me.ExpandablePanel3.Controls.Add(Me.SelbstSatzDoubleInput)
        Me.ExpandablePanel3.Controls.Add(TextbausteinLabel)
        Me.ExpandablePanel3.Controls.Add(FormularLabel)
        Me.ExpandablePanel3.Controls.Add(Me.ComboBoxEx1)
        Me.ExpandablePanel3.Controls.Add(SaetzeLabel1)
        Me.ExpandablePanel3.Controls.Add(SelbstSatzLabel)
        Me.ExpandablePanel3.Controls.Add(BerOptLabel)
        Me.ExpandablePanel3.Controls.Add(SelbstSatz_2Label)
        Me.ExpandablePanel3.Controls.Add(AbrgCodeLabel)
        Me.ExpandablePanel3.Controls.Add(Gueltig_abLabel)
        Me.ExpandablePanel3.Controls.Add(SondertarifLabel)
        Me.ExpandablePanel3.Controls.Add(TarifbereichLabel)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(670, 4)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(325, 340)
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
        Me.ExpandablePanel3.TabIndex = 2
        '
        '
        '
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Tarife"
        '
        'TextbausteinTextBoxX
        '
        Me.TextbausteinTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextbausteinTextBoxX.Border.Class = "TextBoxBorder"
        Me.TextbausteinTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextbausteinTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Textbaustein", True))
        Me.TextbausteinTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.TextbausteinTextBoxX.FocusHighlightEnabled = True
        Me.TextbausteinTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.TextbausteinTextBoxX.Location = New System.Drawing.Point(97, 288)
        Me.TextbausteinTextBoxX.Name = "TextbausteinTextBoxX"
        Me.TextbausteinTextBoxX.PreventEnterBeep = True
        Me.TextbausteinTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.TextbausteinTextBoxX.TabIndex = 60
        '
        'FormularTextBoxX
        '
        Me.FormularTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.FormularTextBoxX.Border.Class = "TextBoxBorder"
        Me.FormularTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.FormularTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Formular", True))
        Me.FormularTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.FormularTextBoxX.FocusHighlightEnabled = True
        Me.FormularTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.FormularTextBoxX.Location = New System.Drawing.Point(97, 262)
        Me.FormularTextBoxX.Name = "FormularTextBoxX"
        Me.FormularTextBoxX.PreventEnterBeep = True
        Me.FormularTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.FormularTextBoxX.TabIndex = 59
        '
        'BerOptIntegerInput
        '
        '
        '
        '
        Me.BerOptIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.BerOptIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.BerOptIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.BerOptIntegerInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.KrankenkassenBindingSource, "BerOpt", True))
        Me.BerOptIntegerInput.FocusHighlightEnabled = True
        Me.BerOptIntegerInput.Location = New System.Drawing.Point(97, 220)
        Me.BerOptIntegerInput.Name = "BerOptIntegerInput"
        Me.BerOptIntegerInput.Size = New System.Drawing.Size(201, 20)
        Me.BerOptIntegerInput.TabIndex = 58
        '
        'AbrgCodeTextBoxX
        '
        Me.AbrgCodeTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AbrgCodeTextBoxX.Border.Class = "TextBoxBorder"
        Me.AbrgCodeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AbrgCodeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "AbrgCode", True))
        Me.AbrgCodeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AbrgCodeTextBoxX.FocusHighlightEnabled = True
        Me.AbrgCodeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AbrgCodeTextBoxX.Location = New System.Drawing.Point(97, 194)
        Me.AbrgCodeTextBoxX.Name = "AbrgCodeTextBoxX"
        Me.AbrgCodeTextBoxX.PreventEnterBeep = True
        Me.AbrgCodeTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.AbrgCodeTextBoxX.TabIndex = 57
        '
        'SondertarifTextBoxX
        '
        Me.SondertarifTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.SondertarifTextBoxX.Border.Class = "TextBoxBorder"
        Me.SondertarifTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SondertarifTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Sondertarif", True))
        Me.SondertarifTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.SondertarifTextBoxX.FocusHighlightEnabled = True
        Me.SondertarifTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.SondertarifTextBoxX.Location = New System.Drawing.Point(97, 168)
        Me.SondertarifTextBoxX.Name = "SondertarifTextBoxX"
        Me.SondertarifTextBoxX.PreventEnterBeep = True
        Me.SondertarifTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.SondertarifTextBoxX.TabIndex = 56
        '
        'TarifbereichTextBoxX
        '
        Me.TarifbereichTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TarifbereichTextBoxX.Border.Class = "TextBoxBorder"
        Me.TarifbereichTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TarifbereichTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KrankenkassenBindingSource, "Tarifbereich", True))
        Me.TarifbereichTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.TarifbereichTextBoxX.FocusHighlightEnabled = True
        Me.TarifbereichTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.TarifbereichTextBoxX.Location = New System.Drawing.Point(97, 142)
        Me.TarifbereichTextBoxX.Name = "TarifbereichTextBoxX"
        Me.TarifbereichTextBoxX.PreventEnterBeep = True
        Me.TarifbereichTextBoxX.Size = New System.Drawing.Size(201, 20)
        Me.TarifbereichTextBoxX.TabIndex = 55
        '
        'Gueltig_abIntegerInput
        '
        '
        '
        '
        Me.Gueltig_abIntegerInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Gueltig_abIntegerInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.Gueltig_abIntegerInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Gueltig_abIntegerInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.KrankenkassenBindingSource, "gueltig_ab", True))
        Me.Gueltig_abIntegerInput.FocusHighlightEnabled = True
        Me.Gueltig_abIntegerInput.Location = New System.Drawing.Point(97, 116)
        Me.Gueltig_abIntegerInput.Name = "Gueltig_abIntegerInput"
        Me.Gueltig_abIntegerInput.Size = New System.Drawing.Size(201, 20)
        Me.Gueltig_abIntegerInput.TabIndex = 54
        '
        'SelbstSatz_2DoubleInput
        '
        '
        '
        '
        Me.SelbstSatz_2DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SelbstSatz_2DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.SelbstSatz_2DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SelbstSatz_2DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.KrankenkassenBindingSource, "SelbstSatz_2", True))
        Me.SelbstSatz_2DoubleInput.FocusHighlightEnabled = True
        Me.SelbstSatz_2DoubleInput.Increment = 1.0R
        Me.SelbstSatz_2DoubleInput.Location = New System.Drawing.Point(97, 90)
        Me.SelbstSatz_2DoubleInput.Name = "SelbstSatz_2DoubleInput"
        Me.SelbstSatz_2DoubleInput.Size = New System.Drawing.Size(201, 20)
        Me.SelbstSatz_2DoubleInput.TabIndex = 53
        '
        'SelbstSatzDoubleInput
        '
        '
        '
        '
        Me.SelbstSatzDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SelbstSatzDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.SelbstSatzDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SelbstSatzDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.KrankenkassenBindingSource, "SelbstSatz", True))
        Me.SelbstSatzDoubleInput.FocusHighlightEnabled = True
        Me.SelbstSatzDoubleInput.Increment = 1.0R
        Me.SelbstSatzDoubleInput.Location = New System.Drawing.Point(97, 64)
        Me.SelbstSatzDoubleInput.Name = "SelbstSatzDoubleInput"
        Me.SelbstSatzDoubleInput.Size = New System.Drawing.Size(201, 20)
        Me.SelbstSatzDoubleInput.TabIndex = 52
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ExpandablePanel1
        Me.LayoutControlItem1.Height = 348
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Width = 333
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ExpandablePanel2
        Me.LayoutControlItem2.Height = 348
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Width = 333
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ExpandablePanel3
        Me.LayoutControlItem3.Height = 348
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Width = 333
        '
        'SuperValidatorRequired
        '
        Me.SuperValidatorRequired.ContainerControl = Me
        Me.SuperValidatorRequired.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidatorRequired.Highlighter = Me.Highlighter1
        Me.SuperValidatorRequired.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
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
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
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
        'FormKrankenkassen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1370, 741)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.KrankenkassenBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormKrankenkassen"
        Me.Tag = "FormKrankenkassen"
        Me.Text = "Krankenkassen"
        CType(Me.KrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerguetungssaetzeFuerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinezoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KrankenkassenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KrankenkassenBindingNavigator.ResumeLayout(False)
        Me.KrankenkassenBindingNavigator.PerformLayout()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.PerformLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.LayoutControl1.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
        CType(Me.BerOptIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gueltig_abIntegerInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelbstSatz_2DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelbstSatzDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    Friend WithEvents KrankenkassenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KrankenkassenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents KrankenkassenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KrankenkassenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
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
    Friend WithEvents MinezoDataSet As Minezo.MinezoDataSet
    Friend WithEvents VerguetungssaetzeFuerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Verguetungssaetze_FuerTableAdapter As Minezo.MinezoDataSetTableAdapters.Verguetungssaetze_FuerTableAdapter
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents LayoutControl1 As DevComponents.DotNetBar.Layout.LayoutControl
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel3 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents LayoutControlItem1 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButtonRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents IKKostentrTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DatenstelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents KassennameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents KassennrTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents KurzbezTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ZuhdTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AnredeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FaxTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TelefonTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents OrtTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PlzTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents StrasseTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PfnrTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PfplzTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextbausteinTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FormularTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BerOptIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents AbrgCodeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SondertarifTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TarifbereichTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Gueltig_abIntegerInput As DevComponents.Editors.IntegerInput
    Friend WithEvents SelbstSatz_2DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents SelbstSatzDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents SuperValidatorRequired As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator6 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
End Class
