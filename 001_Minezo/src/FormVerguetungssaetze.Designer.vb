Partial Class FormVerguetungssaetze
    Inherits DevComponents.DotNetBar.Office2007Form


    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim PositionLabel As System.Windows.Forms.Label
        Dim LeistungLabel As System.Windows.Forms.Label
        Dim SelbstbeteiligungLabel As System.Windows.Forms.Label
        Dim KategorieLabel As System.Windows.Forms.Label
        Dim DauerLabel As System.Windows.Forms.Label
        Dim WertstellungLabel1 As System.Windows.Forms.Label
        Dim Zuordnung_HMKLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormVerguetungssaetze))
        Me.Verguetungssaetze_NeuBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.Verguetungssaetze_NeuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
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
        Me.Verguetungssaetze_NeuBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonKategorieEinrichten = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDataImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg3 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg4 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg5 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg6 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg7 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg8 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerg1 = New System.Windows.Forms.TextBox()
        Me.PositionTextBox = New System.Windows.Forms.TextBox()
        Me.Verguetungssaetze_NeuTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.Verguetungssaetze_NeuTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn20 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Kategorie_txt = New DevComponents.DotNetBar.SuperGrid.GridColumn()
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
        Me.GridColumn21 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn22 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LayoutControl1 = New DevComponents.DotNetBar.Layout.LayoutControl()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.DauerNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.LeistungTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DateTimePickerBis8 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis7 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis6 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis5 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis4 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis3 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerBis1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab8 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab7 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab6 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab5 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab4 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab3 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab2 = New System.Windows.Forms.DateTimePicker()
        Me.TextBoxGab1 = New System.Windows.Forms.DateTimePicker()
        Me.Privat_2_AltDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Privat_1_AltDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_Alt_3DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_Alt_2DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_Alt_1DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_AltDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.VDAK_AltDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.AOK_AltDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Privat_2DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Privat_1DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_3DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_2DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Sonstige_1DoubleInput = New DevComponents.Editors.DoubleInput()
        Me.SonstigeDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.VDAKDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.AOKDoubleInput = New DevComponents.Editors.DoubleInput()
        Me.Zuordnung_HMKComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.HeilmittelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HmkDataSet = New Minezo.hmkDataSet()
        Me.SelbstbeteiligungComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.KategorieComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VerguetungssaetzeKategorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetKategorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetKategorie = New Minezo.DataSetKategorie()
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VerguetungssaetzeberechnungsoptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetWertstellung = New Minezo.DataSetWertstellung()
        Me.LayoutControlItem1 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.VerguetungssaetzeFuerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MinezoDataSet = New Minezo.MinezoDataSet()
        Me.Verguetungssaetze_FuerTableAdapter = New Minezo.MinezoDataSetTableAdapters.Verguetungssaetze_FuerTableAdapter()
        Me.GridRow1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridRow2 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.Verguetungssaetze_berechnungsoptionTableAdapter = New Minezo.DataSetWertstellungTableAdapters.verguetungssaetze_berechnungsoptionTableAdapter()
        Me.Verguetungssaetze_KategorieTableAdapter = New Minezo.DataSetKategorieTableAdapters.Verguetungssaetze_KategorieTableAdapter()
        Me.HeilmittelTableAdapter = New Minezo.hmkDataSetTableAdapters.HeilmittelTableAdapter()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn26 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn27 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn28 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.HighlighterListChanged = New DevComponents.DotNetBar.Validator.Highlighter()
        PositionLabel = New System.Windows.Forms.Label()
        LeistungLabel = New System.Windows.Forms.Label()
        SelbstbeteiligungLabel = New System.Windows.Forms.Label()
        KategorieLabel = New System.Windows.Forms.Label()
        DauerLabel = New System.Windows.Forms.Label()
        WertstellungLabel1 = New System.Windows.Forms.Label()
        Zuordnung_HMKLabel = New System.Windows.Forms.Label()
        CType(Me.Verguetungssaetze_NeuBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Verguetungssaetze_NeuBindingNavigator.SuspendLayout()
        CType(Me.Verguetungssaetze_NeuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        CType(Me.DauerNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Privat_2_AltDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Privat_1_AltDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_Alt_3DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_Alt_2DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_Alt_1DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_AltDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDAK_AltDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AOK_AltDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Privat_2DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Privat_1DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_3DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_2DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sonstige_1DoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonstigeDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VDAKDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AOKDoubleInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeilmittelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerguetungssaetzeKategorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKategorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKategorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerguetungssaetzeberechnungsoptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetWertstellung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerguetungssaetzeFuerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinezoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PositionLabel
        '
        PositionLabel.AutoSize = True
        PositionLabel.BackColor = System.Drawing.SystemColors.Window
        PositionLabel.Location = New System.Drawing.Point(20, 41)
        PositionLabel.Name = "PositionLabel"
        PositionLabel.Size = New System.Drawing.Size(47, 13)
        PositionLabel.TabIndex = 0
        PositionLabel.Text = "Position:"
        '
        'LeistungLabel
        '
        LeistungLabel.AutoSize = True
        LeistungLabel.BackColor = System.Drawing.SystemColors.Window
        LeistungLabel.Location = New System.Drawing.Point(193, 70)
        LeistungLabel.Name = "LeistungLabel"
        LeistungLabel.Size = New System.Drawing.Size(50, 13)
        LeistungLabel.TabIndex = 2
        LeistungLabel.Text = "Leistung:"
        '
        'SelbstbeteiligungLabel
        '
        SelbstbeteiligungLabel.AutoSize = True
        SelbstbeteiligungLabel.BackColor = System.Drawing.SystemColors.Window
        SelbstbeteiligungLabel.Location = New System.Drawing.Point(499, 44)
        SelbstbeteiligungLabel.Name = "SelbstbeteiligungLabel"
        SelbstbeteiligungLabel.Size = New System.Drawing.Size(90, 13)
        SelbstbeteiligungLabel.TabIndex = 4
        SelbstbeteiligungLabel.Text = "Selbstbeteiligung:"
        '
        'KategorieLabel
        '
        KategorieLabel.AutoSize = True
        KategorieLabel.BackColor = System.Drawing.SystemColors.Window
        KategorieLabel.Location = New System.Drawing.Point(193, 41)
        KategorieLabel.Name = "KategorieLabel"
        KategorieLabel.Size = New System.Drawing.Size(55, 13)
        KategorieLabel.TabIndex = 38
        KategorieLabel.Text = "Kategorie:"
        '
        'DauerLabel
        '
        DauerLabel.AutoSize = True
        DauerLabel.BackColor = System.Drawing.SystemColors.Window
        DauerLabel.Location = New System.Drawing.Point(20, 70)
        DauerLabel.Name = "DauerLabel"
        DauerLabel.Size = New System.Drawing.Size(39, 13)
        DauerLabel.TabIndex = 40
        DauerLabel.Text = "Dauer:"
        '
        'WertstellungLabel1
        '
        WertstellungLabel1.AutoSize = True
        WertstellungLabel1.BackColor = System.Drawing.SystemColors.Window
        WertstellungLabel1.Location = New System.Drawing.Point(179, 96)
        WertstellungLabel1.Name = "WertstellungLabel1"
        WertstellungLabel1.Size = New System.Drawing.Size(69, 13)
        WertstellungLabel1.TabIndex = 99
        WertstellungLabel1.Text = "Wertstellung:"
        '
        'Zuordnung_HMKLabel
        '
        Zuordnung_HMKLabel.AutoSize = True
        Zuordnung_HMKLabel.Location = New System.Drawing.Point(159, 122)
        Zuordnung_HMKLabel.Name = "Zuordnung_HMKLabel"
        Zuordnung_HMKLabel.Size = New System.Drawing.Size(89, 13)
        Zuordnung_HMKLabel.TabIndex = 102
        Zuordnung_HMKLabel.Text = "Zuordnung HMK:"
        '
        'Verguetungssaetze_NeuBindingNavigator
        '
        Me.Verguetungssaetze_NeuBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Verguetungssaetze_NeuBindingNavigator.BindingSource = Me.Verguetungssaetze_NeuBindingSource
        Me.Verguetungssaetze_NeuBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Verguetungssaetze_NeuBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Verguetungssaetze_NeuBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Verguetungssaetze_NeuBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.Verguetungssaetze_NeuBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.ToolStripButtonKategorieEinrichten, Me.ToolStripButtonDataImport, Me.ToolStripButtonRefresh})
        Me.Verguetungssaetze_NeuBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Verguetungssaetze_NeuBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Verguetungssaetze_NeuBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Verguetungssaetze_NeuBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Verguetungssaetze_NeuBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Verguetungssaetze_NeuBindingNavigator.Name = "Verguetungssaetze_NeuBindingNavigator"
        Me.Verguetungssaetze_NeuBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Verguetungssaetze_NeuBindingNavigator.Size = New System.Drawing.Size(1271, 25)
        Me.Verguetungssaetze_NeuBindingNavigator.TabIndex = 1
        Me.Verguetungssaetze_NeuBindingNavigator.Text = "BindingNavigator1"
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
        'Verguetungssaetze_NeuBindingSource
        '
        Me.Verguetungssaetze_NeuBindingSource.DataMember = "Verguetungssaetze_Neu"
        Me.Verguetungssaetze_NeuBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(82, 22)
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
        'Verguetungssaetze_NeuBindingNavigatorSaveItem
        '
        Me.Verguetungssaetze_NeuBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.Verguetungssaetze_NeuBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.Verguetungssaetze_NeuBindingNavigatorSaveItem.Name = "Verguetungssaetze_NeuBindingNavigatorSaveItem"
        Me.Verguetungssaetze_NeuBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.Verguetungssaetze_NeuBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonKategorieEinrichten
        '
        Me.ToolStripButtonKategorieEinrichten.Image = My.Resources.Resources.category_item_select
        Me.ToolStripButtonKategorieEinrichten.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonKategorieEinrichten.Name = "ToolStripButtonKategorieEinrichten"
        Me.ToolStripButtonKategorieEinrichten.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripButtonKategorieEinrichten.Text = "Kategorien einrichten"
        '
        'ToolStripButtonDataImport
        '
        Me.ToolStripButtonDataImport.Image = My.Resources.Resources.table_import
        Me.ToolStripButtonDataImport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDataImport.Name = "ToolStripButtonDataImport"
        Me.ToolStripButtonDataImport.Size = New System.Drawing.Size(123, 22)
        Me.ToolStripButtonDataImport.Text = "Daten importieren"
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonRefresh.Text = "Aktualisieren"
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(145, 366)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox8.TabIndex = 75
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(145, 340)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox7.TabIndex = 74
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(145, 313)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 73
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(145, 287)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 72
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(145, 261)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 71
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(145, 235)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 70
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(145, 209)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 69
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(145, 183)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 68
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(18, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 38)
        Me.Button1.TabIndex = 67
        Me.Button1.Text = "Vergütungssätze einrichten"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.Orange
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox16.Location = New System.Drawing.Point(393, 156)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(200, 20)
        Me.TextBox16.TabIndex = 58
        Me.TextBox16.Text = "gültig bis"
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Orange
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Location = New System.Drawing.Point(187, 156)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(200, 20)
        Me.TextBox15.TabIndex = 57
        Me.TextBox15.Text = "gültig ab"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.Orange
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Location = New System.Drawing.Point(123, 156)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(58, 20)
        Me.TextBox14.TabIndex = 56
        Me.TextBox14.Text = "Eigenanteil"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.Coral
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox11.Location = New System.Drawing.Point(706, 156)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 53
        Me.TextBox11.Text = "alt"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.LimeGreen
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Location = New System.Drawing.Point(600, 156)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 52
        Me.TextBox10.Text = "aktuell"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Orange
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(18, 156)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 51
        Me.TextBox2.Text = "Vergütungssätze für"
        '
        'TextBoxVerg2
        '
        Me.TextBoxVerg2.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg2.Location = New System.Drawing.Point(18, 207)
        Me.TextBoxVerg2.MaxLength = 50
        Me.TextBoxVerg2.Name = "TextBoxVerg2"
        Me.TextBoxVerg2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg2.TabIndex = 50
        '
        'TextBoxVerg3
        '
        Me.TextBoxVerg3.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg3.Location = New System.Drawing.Point(18, 233)
        Me.TextBoxVerg3.MaxLength = 50
        Me.TextBoxVerg3.Name = "TextBoxVerg3"
        Me.TextBoxVerg3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg3.TabIndex = 49
        '
        'TextBoxVerg4
        '
        Me.TextBoxVerg4.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg4.Location = New System.Drawing.Point(18, 259)
        Me.TextBoxVerg4.MaxLength = 50
        Me.TextBoxVerg4.Name = "TextBoxVerg4"
        Me.TextBoxVerg4.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg4.TabIndex = 48
        '
        'TextBoxVerg5
        '
        Me.TextBoxVerg5.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg5.Location = New System.Drawing.Point(18, 285)
        Me.TextBoxVerg5.MaxLength = 50
        Me.TextBoxVerg5.Name = "TextBoxVerg5"
        Me.TextBoxVerg5.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg5.TabIndex = 47
        '
        'TextBoxVerg6
        '
        Me.TextBoxVerg6.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg6.Location = New System.Drawing.Point(18, 311)
        Me.TextBoxVerg6.MaxLength = 50
        Me.TextBoxVerg6.Name = "TextBoxVerg6"
        Me.TextBoxVerg6.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg6.TabIndex = 46
        '
        'TextBoxVerg7
        '
        Me.TextBoxVerg7.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg7.Location = New System.Drawing.Point(18, 338)
        Me.TextBoxVerg7.MaxLength = 50
        Me.TextBoxVerg7.Name = "TextBoxVerg7"
        Me.TextBoxVerg7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg7.TabIndex = 45
        '
        'TextBoxVerg8
        '
        Me.TextBoxVerg8.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg8.Location = New System.Drawing.Point(18, 364)
        Me.TextBoxVerg8.MaxLength = 50
        Me.TextBoxVerg8.Name = "TextBoxVerg8"
        Me.TextBoxVerg8.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg8.TabIndex = 44
        '
        'TextBoxVerg1
        '
        Me.TextBoxVerg1.BackColor = System.Drawing.Color.DarkOrange
        Me.TextBoxVerg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxVerg1.Location = New System.Drawing.Point(18, 181)
        Me.TextBoxVerg1.MaxLength = 50
        Me.TextBoxVerg1.Name = "TextBoxVerg1"
        Me.TextBoxVerg1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxVerg1.TabIndex = 42
        '
        'PositionTextBox
        '
        Me.PositionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Verguetungssaetze_NeuBindingSource, "Position", True))
        Me.PositionTextBox.Location = New System.Drawing.Point(73, 38)
        Me.PositionTextBox.MaxLength = 5
        Me.PositionTextBox.Name = "PositionTextBox"
        Me.PositionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PositionTextBox.TabIndex = 1
        '
        'Verguetungssaetze_NeuTableAdapter
        '
        Me.Verguetungssaetze_NeuTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.PatientenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Me.Verguetungssaetze_NeuTableAdapter
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.FilterUseExtendedCustomDialog = True
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn20)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Kategorie_txt)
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn21)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn22)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.Verguetungssaetze_NeuBindingSource
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.PrimaryGrid.FilterMatchType = DevComponents.DotNetBar.SuperGrid.FilterMatchType.RegularExpressions
        Me.SuperGridControl1.Size = New System.Drawing.Size(1271, 64)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "Position"
        Me.GridColumn1.HeaderText = "Position"
        Me.GridColumn1.Name = "Position"
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Kategorie"
        Me.GridColumn20.HeaderText = "Kategorie"
        Me.GridColumn20.Name = "Kategorie"
        Me.GridColumn20.Visible = False
        '
        'Kategorie_txt
        '
        Me.Kategorie_txt.AllowEdit = False
        Me.Kategorie_txt.HeaderText = "Kategorie"
        Me.Kategorie_txt.Name = "Kategorie_txt"
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Leistung"
        Me.GridColumn2.HeaderText = "Leistung"
        Me.GridColumn2.Name = "Leistung"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Selbstbeteiligung"
        Me.GridColumn3.HeaderText = "Selbstbeteiligung"
        Me.GridColumn3.Name = "Selbstbeteiligung"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "AOK"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn4.HeaderText = "AOK"
        Me.GridColumn4.Name = "AOK"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "VDAK"
        Me.GridColumn5.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn5.HeaderText = "VDAK"
        Me.GridColumn5.Name = "VDAK"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Sonstige"
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn6.HeaderText = "Sonstige"
        Me.GridColumn6.Name = "Sonstige"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Sonstige_1"
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn7.HeaderText = "Sonstige_1"
        Me.GridColumn7.Name = "Sonstige_1"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Sonstige_2"
        Me.GridColumn8.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn8.HeaderText = "Sonstige_2"
        Me.GridColumn8.Name = "Sonstige_2"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Sonstige_3"
        Me.GridColumn9.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn9.HeaderText = "Sonstige_3"
        Me.GridColumn9.Name = "Sonstige_3"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Privat_1"
        Me.GridColumn10.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn10.HeaderText = "Privat_1"
        Me.GridColumn10.Name = "Privat_1"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Privat_2"
        Me.GridColumn11.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn11.HeaderText = "Privat_2"
        Me.GridColumn11.Name = "Privat_2"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "AOK_Alt"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn12.HeaderText = "AOK_Alt"
        Me.GridColumn12.Name = "AOK_Alt"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "VDAK_Alt"
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn13.HeaderText = "VDAK_Alt"
        Me.GridColumn13.Name = "VDAK_Alt"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Sonstige_Alt"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn14.HeaderText = "Sonstige_Alt"
        Me.GridColumn14.Name = "Sonstige_Alt"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Sonstige_Alt_1"
        Me.GridColumn15.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn15.HeaderText = "Sonstige_Alt_1"
        Me.GridColumn15.Name = "Sonstige_Alt_1"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Sonstige_Alt_2"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn16.HeaderText = "Sonstige_Alt_2"
        Me.GridColumn16.Name = "Sonstige_Alt_2"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Sonstige_Alt_3"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn17.HeaderText = "Sonstige_Alt_3"
        Me.GridColumn17.Name = "Sonstige_Alt_3"
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Privat_1_Alt"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn18.HeaderText = "Privat_1_Alt"
        Me.GridColumn18.Name = "Privat_1_Alt"
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Privat_2_Alt"
        Me.GridColumn19.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn19.HeaderText = "Privat_2_Alt"
        Me.GridColumn19.Name = "Privat_2_Alt"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Dauer"
        Me.GridColumn21.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn21.HeaderText = "Dauer"
        Me.GridColumn21.Name = "Dauer"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Wertstellung"
        Me.GridColumn22.Name = "Wertstellung"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.BackColor = System.Drawing.Color.White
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
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1271, 755)
        Me.CollapsibleSplitContainer1.SplitterDistance = 64
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 1
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 649)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1271, 22)
        Me.StatusStrip1.TabIndex = 103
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
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        '
        '
        Me.LayoutControl1.RootGroup.Items.AddRange(New DevComponents.DotNetBar.Layout.LayoutItemBase() {Me.LayoutControlItem1})
        Me.LayoutControl1.Size = New System.Drawing.Size(1271, 671)
        Me.LayoutControl1.TabIndex = 102
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.DauerNumericUpDown)
        Me.ExpandablePanel1.Controls.Add(Me.LeistungTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis8)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis7)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis6)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis5)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis4)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis3)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis2)
        Me.ExpandablePanel1.Controls.Add(Me.DateTimePickerBis1)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab8)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab7)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab6)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab5)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab4)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab3)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab2)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxGab1)
        Me.ExpandablePanel1.Controls.Add(Me.Privat_2_AltDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Privat_1_AltDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_Alt_3DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_Alt_2DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_Alt_1DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_AltDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.VDAK_AltDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.AOK_AltDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Privat_2DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Privat_1DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_3DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_2DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.Sonstige_1DoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.SonstigeDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.VDAKDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Me.AOKDoubleInput)
        Me.ExpandablePanel1.Controls.Add(Zuordnung_HMKLabel)
        Me.ExpandablePanel1.Controls.Add(Me.Zuordnung_HMKComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.SelbstbeteiligungComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.KategorieComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.ComboBoxEx1)
        Me.ExpandablePanel1.Controls.Add(Me.PositionTextBox)
        Me.ExpandablePanel1.Controls.Add(WertstellungLabel1)
        Me.ExpandablePanel1.Controls.Add(DauerLabel)
        Me.ExpandablePanel1.Controls.Add(KategorieLabel)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox8)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox7)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox6)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox5)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox4)
        Me.ExpandablePanel1.Controls.Add(SelbstbeteiligungLabel)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox3)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox2)
        Me.ExpandablePanel1.Controls.Add(LeistungLabel)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox1)
        Me.ExpandablePanel1.Controls.Add(PositionLabel)
        Me.ExpandablePanel1.Controls.Add(Me.Button1)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg1)
        Me.ExpandablePanel1.Controls.Add(Me.TextBox16)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg8)
        Me.ExpandablePanel1.Controls.Add(Me.TextBox15)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg7)
        Me.ExpandablePanel1.Controls.Add(Me.TextBox14)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg6)
        Me.ExpandablePanel1.Controls.Add(Me.TextBox11)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg5)
        Me.ExpandablePanel1.Controls.Add(Me.TextBox10)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg4)
        Me.ExpandablePanel1.Controls.Add(Me.TextBox2)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg3)
        Me.ExpandablePanel1.Controls.Add(Me.TextBoxVerg2)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(829, 408)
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
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Vergütungssätze"
        '
        'DauerNumericUpDown
        '
        Me.DauerNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Verguetungssaetze_NeuBindingSource, "Dauer", True))
        Me.DauerNumericUpDown.Location = New System.Drawing.Point(73, 68)
        Me.DauerNumericUpDown.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.DauerNumericUpDown.Name = "DauerNumericUpDown"
        Me.DauerNumericUpDown.Size = New System.Drawing.Size(100, 20)
        Me.DauerNumericUpDown.TabIndex = 139
        '
        'LeistungTextBoxX
        '
        Me.LeistungTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.LeistungTextBoxX.Border.Class = "TextBoxBorder"
        Me.LeistungTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LeistungTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Verguetungssaetze_NeuBindingSource, "Leistung", True))
        Me.LeistungTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.LeistungTextBoxX.FocusHighlightEnabled = True
        Me.LeistungTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.LeistungTextBoxX.Location = New System.Drawing.Point(254, 68)
        Me.LeistungTextBoxX.Name = "LeistungTextBoxX"
        Me.LeistungTextBoxX.PreventEnterBeep = True
        Me.LeistungTextBoxX.Size = New System.Drawing.Size(446, 20)
        Me.LeistungTextBoxX.TabIndex = 138
        '
        'DateTimePickerBis8
        '
        Me.DateTimePickerBis8.Location = New System.Drawing.Point(393, 364)
        Me.DateTimePickerBis8.Name = "DateTimePickerBis8"
        Me.DateTimePickerBis8.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis8.TabIndex = 137
        '
        'DateTimePickerBis7
        '
        Me.DateTimePickerBis7.Location = New System.Drawing.Point(393, 338)
        Me.DateTimePickerBis7.Name = "DateTimePickerBis7"
        Me.DateTimePickerBis7.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis7.TabIndex = 136
        '
        'DateTimePickerBis6
        '
        Me.DateTimePickerBis6.Location = New System.Drawing.Point(393, 311)
        Me.DateTimePickerBis6.Name = "DateTimePickerBis6"
        Me.DateTimePickerBis6.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis6.TabIndex = 135
        '
        'DateTimePickerBis5
        '
        Me.DateTimePickerBis5.Location = New System.Drawing.Point(393, 285)
        Me.DateTimePickerBis5.Name = "DateTimePickerBis5"
        Me.DateTimePickerBis5.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis5.TabIndex = 134
        '
        'DateTimePickerBis4
        '
        Me.DateTimePickerBis4.Location = New System.Drawing.Point(393, 259)
        Me.DateTimePickerBis4.Name = "DateTimePickerBis4"
        Me.DateTimePickerBis4.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis4.TabIndex = 133
        '
        'DateTimePickerBis3
        '
        Me.DateTimePickerBis3.Location = New System.Drawing.Point(393, 233)
        Me.DateTimePickerBis3.Name = "DateTimePickerBis3"
        Me.DateTimePickerBis3.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis3.TabIndex = 132
        '
        'DateTimePickerBis2
        '
        Me.DateTimePickerBis2.Location = New System.Drawing.Point(393, 207)
        Me.DateTimePickerBis2.Name = "DateTimePickerBis2"
        Me.DateTimePickerBis2.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis2.TabIndex = 131
        '
        'DateTimePickerBis1
        '
        Me.DateTimePickerBis1.Location = New System.Drawing.Point(393, 181)
        Me.DateTimePickerBis1.Name = "DateTimePickerBis1"
        Me.DateTimePickerBis1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerBis1.TabIndex = 130
        '
        'TextBoxGab8
        '
        Me.TextBoxGab8.Location = New System.Drawing.Point(187, 364)
        Me.TextBoxGab8.Name = "TextBoxGab8"
        Me.TextBoxGab8.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab8.TabIndex = 129
        '
        'TextBoxGab7
        '
        Me.TextBoxGab7.Location = New System.Drawing.Point(187, 338)
        Me.TextBoxGab7.Name = "TextBoxGab7"
        Me.TextBoxGab7.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab7.TabIndex = 128
        '
        'TextBoxGab6
        '
        Me.TextBoxGab6.Location = New System.Drawing.Point(187, 311)
        Me.TextBoxGab6.Name = "TextBoxGab6"
        Me.TextBoxGab6.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab6.TabIndex = 127
        '
        'TextBoxGab5
        '
        Me.TextBoxGab5.Location = New System.Drawing.Point(187, 285)
        Me.TextBoxGab5.Name = "TextBoxGab5"
        Me.TextBoxGab5.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab5.TabIndex = 126
        '
        'TextBoxGab4
        '
        Me.TextBoxGab4.Location = New System.Drawing.Point(187, 259)
        Me.TextBoxGab4.Name = "TextBoxGab4"
        Me.TextBoxGab4.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab4.TabIndex = 125
        '
        'TextBoxGab3
        '
        Me.TextBoxGab3.Location = New System.Drawing.Point(187, 233)
        Me.TextBoxGab3.Name = "TextBoxGab3"
        Me.TextBoxGab3.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab3.TabIndex = 124
        '
        'TextBoxGab2
        '
        Me.TextBoxGab2.Location = New System.Drawing.Point(187, 207)
        Me.TextBoxGab2.Name = "TextBoxGab2"
        Me.TextBoxGab2.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab2.TabIndex = 123
        '
        'TextBoxGab1
        '
        Me.HighlighterListChanged.SetHighlightOnFocus(Me.TextBoxGab1, True)
        Me.TextBoxGab1.Location = New System.Drawing.Point(187, 181)
        Me.TextBoxGab1.Name = "TextBoxGab1"
        Me.TextBoxGab1.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxGab1.TabIndex = 122
        '
        'Privat_2_AltDoubleInput
        '
        '
        '
        '
        Me.Privat_2_AltDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Privat_2_AltDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Privat_2_AltDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Privat_2_AltDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Privat_2_Alt", True))
        Me.Privat_2_AltDoubleInput.FocusHighlightEnabled = True
        Me.Privat_2_AltDoubleInput.Increment = 1.0R
        Me.Privat_2_AltDoubleInput.Location = New System.Drawing.Point(706, 364)
        Me.Privat_2_AltDoubleInput.Name = "Privat_2_AltDoubleInput"
        Me.Privat_2_AltDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Privat_2_AltDoubleInput.TabIndex = 119
        '
        'Privat_1_AltDoubleInput
        '
        '
        '
        '
        Me.Privat_1_AltDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Privat_1_AltDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Privat_1_AltDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Privat_1_AltDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Privat_1_Alt", True))
        Me.Privat_1_AltDoubleInput.FocusHighlightEnabled = True
        Me.Privat_1_AltDoubleInput.Increment = 1.0R
        Me.Privat_1_AltDoubleInput.Location = New System.Drawing.Point(706, 338)
        Me.Privat_1_AltDoubleInput.Name = "Privat_1_AltDoubleInput"
        Me.Privat_1_AltDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Privat_1_AltDoubleInput.TabIndex = 118
        '
        'Sonstige_Alt_3DoubleInput
        '
        '
        '
        '
        Me.Sonstige_Alt_3DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_Alt_3DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_Alt_3DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_Alt_3DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_Alt_3", True))
        Me.Sonstige_Alt_3DoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_Alt_3DoubleInput.Increment = 1.0R
        Me.Sonstige_Alt_3DoubleInput.Location = New System.Drawing.Point(706, 311)
        Me.Sonstige_Alt_3DoubleInput.Name = "Sonstige_Alt_3DoubleInput"
        Me.Sonstige_Alt_3DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_Alt_3DoubleInput.TabIndex = 117
        '
        'Sonstige_Alt_2DoubleInput
        '
        '
        '
        '
        Me.Sonstige_Alt_2DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_Alt_2DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_Alt_2DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_Alt_2DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_Alt_2", True))
        Me.Sonstige_Alt_2DoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_Alt_2DoubleInput.Increment = 1.0R
        Me.Sonstige_Alt_2DoubleInput.Location = New System.Drawing.Point(706, 285)
        Me.Sonstige_Alt_2DoubleInput.Name = "Sonstige_Alt_2DoubleInput"
        Me.Sonstige_Alt_2DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_Alt_2DoubleInput.TabIndex = 116
        '
        'Sonstige_Alt_1DoubleInput
        '
        '
        '
        '
        Me.Sonstige_Alt_1DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_Alt_1DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_Alt_1DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_Alt_1DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_Alt_1", True))
        Me.Sonstige_Alt_1DoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_Alt_1DoubleInput.Increment = 1.0R
        Me.Sonstige_Alt_1DoubleInput.Location = New System.Drawing.Point(706, 259)
        Me.Sonstige_Alt_1DoubleInput.Name = "Sonstige_Alt_1DoubleInput"
        Me.Sonstige_Alt_1DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_Alt_1DoubleInput.TabIndex = 115
        '
        'Sonstige_AltDoubleInput
        '
        '
        '
        '
        Me.Sonstige_AltDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_AltDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_AltDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_AltDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_Alt", True))
        Me.Sonstige_AltDoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_AltDoubleInput.Increment = 1.0R
        Me.Sonstige_AltDoubleInput.Location = New System.Drawing.Point(706, 233)
        Me.Sonstige_AltDoubleInput.Name = "Sonstige_AltDoubleInput"
        Me.Sonstige_AltDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_AltDoubleInput.TabIndex = 114
        '
        'VDAK_AltDoubleInput
        '
        '
        '
        '
        Me.VDAK_AltDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VDAK_AltDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VDAK_AltDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VDAK_AltDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "VDAK_Alt", True))
        Me.VDAK_AltDoubleInput.FocusHighlightEnabled = True
        Me.VDAK_AltDoubleInput.Increment = 1.0R
        Me.VDAK_AltDoubleInput.Location = New System.Drawing.Point(706, 207)
        Me.VDAK_AltDoubleInput.Name = "VDAK_AltDoubleInput"
        Me.VDAK_AltDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.VDAK_AltDoubleInput.TabIndex = 113
        '
        'AOK_AltDoubleInput
        '
        '
        '
        '
        Me.AOK_AltDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AOK_AltDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AOK_AltDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AOK_AltDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "AOK_Alt", True))
        Me.AOK_AltDoubleInput.FocusHighlightEnabled = True
        Me.AOK_AltDoubleInput.Increment = 1.0R
        Me.AOK_AltDoubleInput.Location = New System.Drawing.Point(706, 181)
        Me.AOK_AltDoubleInput.Name = "AOK_AltDoubleInput"
        Me.AOK_AltDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.AOK_AltDoubleInput.TabIndex = 112
        '
        'Privat_2DoubleInput
        '
        '
        '
        '
        Me.Privat_2DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Privat_2DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Privat_2DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Privat_2DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Privat_2", True))
        Me.Privat_2DoubleInput.FocusHighlightEnabled = True
        Me.Privat_2DoubleInput.Increment = 1.0R
        Me.Privat_2DoubleInput.Location = New System.Drawing.Point(600, 364)
        Me.Privat_2DoubleInput.Name = "Privat_2DoubleInput"
        Me.Privat_2DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Privat_2DoubleInput.TabIndex = 111
        '
        'Privat_1DoubleInput
        '
        '
        '
        '
        Me.Privat_1DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Privat_1DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Privat_1DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Privat_1DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Privat_1", True))
        Me.Privat_1DoubleInput.FocusHighlightEnabled = True
        Me.Privat_1DoubleInput.Increment = 1.0R
        Me.Privat_1DoubleInput.Location = New System.Drawing.Point(600, 338)
        Me.Privat_1DoubleInput.Name = "Privat_1DoubleInput"
        Me.Privat_1DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Privat_1DoubleInput.TabIndex = 110
        '
        'Sonstige_3DoubleInput
        '
        '
        '
        '
        Me.Sonstige_3DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_3DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_3DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_3DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_3", True))
        Me.Sonstige_3DoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_3DoubleInput.Increment = 1.0R
        Me.Sonstige_3DoubleInput.Location = New System.Drawing.Point(600, 311)
        Me.Sonstige_3DoubleInput.Name = "Sonstige_3DoubleInput"
        Me.Sonstige_3DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_3DoubleInput.TabIndex = 109
        '
        'Sonstige_2DoubleInput
        '
        '
        '
        '
        Me.Sonstige_2DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_2DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_2DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_2DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_2", True))
        Me.Sonstige_2DoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_2DoubleInput.Increment = 1.0R
        Me.Sonstige_2DoubleInput.Location = New System.Drawing.Point(600, 285)
        Me.Sonstige_2DoubleInput.Name = "Sonstige_2DoubleInput"
        Me.Sonstige_2DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_2DoubleInput.TabIndex = 108
        '
        'Sonstige_1DoubleInput
        '
        '
        '
        '
        Me.Sonstige_1DoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.Sonstige_1DoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Sonstige_1DoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.Sonstige_1DoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige_1", True))
        Me.Sonstige_1DoubleInput.FocusHighlightEnabled = True
        Me.Sonstige_1DoubleInput.Increment = 1.0R
        Me.Sonstige_1DoubleInput.Location = New System.Drawing.Point(600, 259)
        Me.Sonstige_1DoubleInput.Name = "Sonstige_1DoubleInput"
        Me.Sonstige_1DoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.Sonstige_1DoubleInput.TabIndex = 107
        '
        'SonstigeDoubleInput
        '
        '
        '
        '
        Me.SonstigeDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.SonstigeDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.SonstigeDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.SonstigeDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "Sonstige", True))
        Me.SonstigeDoubleInput.FocusHighlightEnabled = True
        Me.SonstigeDoubleInput.Increment = 1.0R
        Me.SonstigeDoubleInput.Location = New System.Drawing.Point(600, 233)
        Me.SonstigeDoubleInput.Name = "SonstigeDoubleInput"
        Me.SonstigeDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.SonstigeDoubleInput.TabIndex = 106
        '
        'VDAKDoubleInput
        '
        '
        '
        '
        Me.VDAKDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.VDAKDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.VDAKDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.VDAKDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "VDAK", True))
        Me.VDAKDoubleInput.FocusHighlightEnabled = True
        Me.VDAKDoubleInput.Increment = 1.0R
        Me.VDAKDoubleInput.Location = New System.Drawing.Point(600, 207)
        Me.VDAKDoubleInput.Name = "VDAKDoubleInput"
        Me.VDAKDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.VDAKDoubleInput.TabIndex = 105
        '
        'AOKDoubleInput
        '
        '
        '
        '
        Me.AOKDoubleInput.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.AOKDoubleInput.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AOKDoubleInput.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.AOKDoubleInput.DataBindings.Add(New System.Windows.Forms.Binding("ValueObject", Me.Verguetungssaetze_NeuBindingSource, "AOK", True))
        Me.AOKDoubleInput.FocusHighlightEnabled = True
        Me.AOKDoubleInput.Increment = 1.0R
        Me.AOKDoubleInput.Location = New System.Drawing.Point(600, 181)
        Me.AOKDoubleInput.Name = "AOKDoubleInput"
        Me.AOKDoubleInput.Size = New System.Drawing.Size(100, 20)
        Me.AOKDoubleInput.TabIndex = 104
        '
        'Zuordnung_HMKComboBoxEx
        '
        Me.Zuordnung_HMKComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Verguetungssaetze_NeuBindingSource, "Zuordnung_HMK", True))
        Me.Zuordnung_HMKComboBoxEx.DataSource = Me.HeilmittelBindingSource
        Me.Zuordnung_HMKComboBoxEx.DisplayMember = "heilmittel"
        Me.Zuordnung_HMKComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Zuordnung_HMKComboBoxEx.DropDownColumns = "bemerkung,heilmittel,heilmittel_text"
        Me.Zuordnung_HMKComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Zuordnung_HMKComboBoxEx.FormattingEnabled = True
        Me.Zuordnung_HMKComboBoxEx.ItemHeight = 14
        Me.Zuordnung_HMKComboBoxEx.Location = New System.Drawing.Point(254, 119)
        Me.Zuordnung_HMKComboBoxEx.Name = "Zuordnung_HMKComboBoxEx"
        Me.Zuordnung_HMKComboBoxEx.Size = New System.Drawing.Size(446, 20)
        Me.Zuordnung_HMKComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Zuordnung_HMKComboBoxEx.TabIndex = 103
        Me.Zuordnung_HMKComboBoxEx.ValueMember = "IDX"
        '
        'HeilmittelBindingSource
        '
        Me.HeilmittelBindingSource.DataMember = "Heilmittel"
        Me.HeilmittelBindingSource.DataSource = Me.HmkDataSet
        '
        'HmkDataSet
        '
        Me.HmkDataSet.DataSetName = "hmkDataSet"
        Me.HmkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelbstbeteiligungComboBoxEx
        '
        Me.SelbstbeteiligungComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Verguetungssaetze_NeuBindingSource, "Selbstbeteiligung", True))
        Me.SelbstbeteiligungComboBoxEx.DisplayMember = "Text"
        Me.SelbstbeteiligungComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.SelbstbeteiligungComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SelbstbeteiligungComboBoxEx.FormattingEnabled = True
        Me.SelbstbeteiligungComboBoxEx.ItemHeight = 14
        Me.SelbstbeteiligungComboBoxEx.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2})
        Me.SelbstbeteiligungComboBoxEx.Location = New System.Drawing.Point(595, 41)
        Me.SelbstbeteiligungComboBoxEx.Name = "SelbstbeteiligungComboBoxEx"
        Me.SelbstbeteiligungComboBoxEx.Size = New System.Drawing.Size(105, 20)
        Me.SelbstbeteiligungComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SelbstbeteiligungComboBoxEx.TabIndex = 102
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "J"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "N"
        '
        'KategorieComboBoxEx
        '
        Me.KategorieComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Verguetungssaetze_NeuBindingSource, "Kategorie", True))
        Me.KategorieComboBoxEx.DataSource = Me.VerguetungssaetzeKategorieBindingSource
        Me.KategorieComboBoxEx.DisplayMember = "Kategorie"
        Me.KategorieComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.KategorieComboBoxEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KategorieComboBoxEx.FormattingEnabled = True
        Me.KategorieComboBoxEx.ItemHeight = 14
        Me.KategorieComboBoxEx.Location = New System.Drawing.Point(254, 38)
        Me.KategorieComboBoxEx.Name = "KategorieComboBoxEx"
        Me.KategorieComboBoxEx.Size = New System.Drawing.Size(181, 20)
        Me.KategorieComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.KategorieComboBoxEx.TabIndex = 101
        Me.KategorieComboBoxEx.ValueMember = "ID"
        '
        'VerguetungssaetzeKategorieBindingSource
        '
        Me.VerguetungssaetzeKategorieBindingSource.DataMember = "Verguetungssaetze_Kategorie"
        Me.VerguetungssaetzeKategorieBindingSource.DataSource = Me.DataSetKategorie
        '
        'DataSetKategorieBindingSource
        '
        Me.DataSetKategorieBindingSource.DataSource = Me.DataSetKategorie
        Me.DataSetKategorieBindingSource.Position = 0
        '
        'DataSetKategorie
        '
        Me.DataSetKategorie.DataSetName = "DataSetKategorie"
        Me.DataSetKategorie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Verguetungssaetze_NeuBindingSource, "Wertstellung", True))
        Me.ComboBoxEx1.DataSource = Me.VerguetungssaetzeberechnungsoptionBindingSource
        Me.ComboBoxEx1.DisplayMember = "berechnung"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 14
        Me.ComboBoxEx1.Location = New System.Drawing.Point(254, 93)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(446, 20)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxEx1.TabIndex = 100
        Me.ComboBoxEx1.ValueMember = "ID"
        '
        'VerguetungssaetzeberechnungsoptionBindingSource
        '
        Me.VerguetungssaetzeberechnungsoptionBindingSource.DataMember = "verguetungssaetze_berechnungsoption"
        Me.VerguetungssaetzeberechnungsoptionBindingSource.DataSource = Me.DataSetWertstellung
        '
        'DataSetWertstellung
        '
        Me.DataSetWertstellung.DataSetName = "DataSetWertstellung"
        Me.DataSetWertstellung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ExpandablePanel1
        Me.LayoutControlItem1.Height = 416
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Width = 837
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
        'Verguetungssaetze_FuerTableAdapter
        '
        Me.Verguetungssaetze_FuerTableAdapter.ClearBeforeFill = True
        '
        'GridRow1
        '
        '
        'GridRow2
        '
        '
        'Verguetungssaetze_berechnungsoptionTableAdapter
        '
        Me.Verguetungssaetze_berechnungsoptionTableAdapter.ClearBeforeFill = True
        '
        'Verguetungssaetze_KategorieTableAdapter
        '
        Me.Verguetungssaetze_KategorieTableAdapter.ClearBeforeFill = True
        '
        'HeilmittelTableAdapter
        '
        Me.HeilmittelTableAdapter.ClearBeforeFill = True
        '
        'GridColumn23
        '
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn24
        '
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn25
        '
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn26
        '
        Me.GridColumn26.Name = "GridColumn26"
        '
        'GridColumn27
        '
        Me.GridColumn27.Name = "GridColumn27"
        '
        'GridColumn28
        '
        Me.GridColumn28.Name = "GridColumn28"
        '
        'HighlighterListChanged
        '
        Me.HighlighterListChanged.ContainerControl = Me
        Me.HighlighterListChanged.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'FormVerguetungssaetze
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ClientSize = New System.Drawing.Size(1271, 780)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.Verguetungssaetze_NeuBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormVerguetungssaetze"
        Me.Tag = "FormVerguetungssaetze"
        Me.Text = "Verguetungssaetze"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Verguetungssaetze_NeuBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Verguetungssaetze_NeuBindingNavigator.ResumeLayout(False)
        Me.Verguetungssaetze_NeuBindingNavigator.PerformLayout()
        CType(Me.Verguetungssaetze_NeuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DauerNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Privat_2_AltDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Privat_1_AltDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_Alt_3DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_Alt_2DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_Alt_1DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_AltDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDAK_AltDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AOK_AltDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Privat_2DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Privat_1DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_3DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_2DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sonstige_1DoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonstigeDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VDAKDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AOKDoubleInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeilmittelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerguetungssaetzeKategorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKategorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKategorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerguetungssaetzeberechnungsoptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetWertstellung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerguetungssaetzeFuerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinezoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
