<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFormulare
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
        Dim IDXLabel As System.Windows.Forms.Label
        Dim PathLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Dim UseForLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFormulare))
        Me.FormulareDataSet = New Minezo.FormulareDataSet()
        Me.FormulareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FormulareTableAdapter = New Minezo.FormulareDataSetTableAdapters.FormulareTableAdapter()
        Me.TableAdapterManager = New Minezo.FormulareDataSetTableAdapters.TableAdapterManager()
        Me.FormulareBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.FormulareBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonNeueVerknuepfung = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FormatvorlageAuswählenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDXTextBox = New System.Windows.Forms.TextBox()
        Me.PathTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.NameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PropertyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PropertyTableAdapter = New Minezo.FormulareDataSetTableAdapters.PropertyTableAdapter()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridPanel1 = New DevComponents.DotNetBar.SuperGrid.GridPanel()
        Me.SuperGridControlTextmarken = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperGridControlVerknuepfungen = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.ContextMenuStripVerknuepfungen = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VerknüpfungLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn10 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn11 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn12 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperGridControlVordefinitionen = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.Werte = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.UseForComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        IDXLabel = New System.Windows.Forms.Label()
        PathLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        UseForLabel = New System.Windows.Forms.Label()
        CType(Me.FormulareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormulareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormulareBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FormulareBindingNavigator.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStripVerknuepfungen.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDXLabel
        '
        IDXLabel.AutoSize = True
        IDXLabel.Location = New System.Drawing.Point(19, 38)
        IDXLabel.Name = "IDXLabel"
        IDXLabel.Size = New System.Drawing.Size(64, 13)
        IDXLabel.TabIndex = 2
        IDXLabel.Text = "Formular Nr."
        '
        'PathLabel
        '
        PathLabel.AutoSize = True
        PathLabel.Location = New System.Drawing.Point(19, 64)
        PathLabel.Name = "PathLabel"
        PathLabel.Size = New System.Drawing.Size(74, 13)
        PathLabel.TabIndex = 4
        PathLabel.Text = "Formatvorlage"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(19, 90)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(69, 13)
        NameLabel.TabIndex = 6
        NameLabel.Text = "Bezeichnung"
        '
        'UseForLabel
        '
        UseForLabel.AutoSize = True
        UseForLabel.Location = New System.Drawing.Point(19, 116)
        UseForLabel.Name = "UseForLabel"
        UseForLabel.Size = New System.Drawing.Size(79, 13)
        UseForLabel.TabIndex = 8
        UseForLabel.Text = "Verwenden für:"
        '
        'FormulareDataSet
        '
        Me.FormulareDataSet.DataSetName = "FormulareDataSet"
        Me.FormulareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormulareBindingSource
        '
        Me.FormulareBindingSource.DataMember = "Formulare"
        Me.FormulareBindingSource.DataSource = Me.FormulareDataSet
        '
        'FormulareTableAdapter
        '
        Me.FormulareTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FormulareTableAdapter = Me.FormulareTableAdapter
        Me.TableAdapterManager.PropertyTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.FormulareDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormulareBindingNavigator
        '
        Me.FormulareBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FormulareBindingNavigator.BindingSource = Me.FormulareBindingSource
        Me.FormulareBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FormulareBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FormulareBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.FormulareBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonNeueVerknuepfung, Me.ToolStripButtonRefresh})
        Me.FormulareBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FormulareBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FormulareBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FormulareBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FormulareBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FormulareBindingNavigator.Name = "FormulareBindingNavigator"
        Me.FormulareBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FormulareBindingNavigator.Size = New System.Drawing.Size(1424, 25)
        Me.FormulareBindingNavigator.TabIndex = 0
        Me.FormulareBindingNavigator.Text = "BindingNavigator1"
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
        'FormulareBindingNavigatorSaveItem
        '
        Me.FormulareBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.FormulareBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.FormulareBindingNavigatorSaveItem.Name = "FormulareBindingNavigatorSaveItem"
        Me.FormulareBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.FormulareBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonNeueVerknuepfung
        '
        Me.ToolStripButtonNeueVerknuepfung.Image = My.Resources.Resources.link_add
        Me.ToolStripButtonNeueVerknuepfung.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNeueVerknuepfung.Name = "ToolStripButtonNeueVerknuepfung"
        Me.ToolStripButtonNeueVerknuepfung.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripButtonNeueVerknuepfung.Text = "Neue Verknüpfung anlegen"
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonRefresh.Text = "Aktualisieren"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FormatvorlageAuswählenToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(211, 26)
        '
        'FormatvorlageAuswählenToolStripMenuItem
        '
        Me.FormatvorlageAuswählenToolStripMenuItem.Name = "FormatvorlageAuswählenToolStripMenuItem"
        Me.FormatvorlageAuswählenToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.FormatvorlageAuswählenToolStripMenuItem.Text = "Formatvorlage auswählen"
        '
        'IDXTextBox
        '
        Me.IDXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulareBindingSource, "IDX", True))
        Me.IDXTextBox.Location = New System.Drawing.Point(99, 35)
        Me.IDXTextBox.Name = "IDXTextBox"
        Me.IDXTextBox.Size = New System.Drawing.Size(79, 20)
        Me.IDXTextBox.TabIndex = 3
        '
        'PathTextBoxX
        '
        Me.PathTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.PathTextBoxX.Border.Class = "TextBoxBorder"
        Me.PathTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PathTextBoxX.ButtonCustom.Visible = True
        Me.PathTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulareBindingSource, "Path", True))
        Me.PathTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PathTextBoxX.FocusHighlightEnabled = True
        Me.PathTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PathTextBoxX.Location = New System.Drawing.Point(99, 61)
        Me.PathTextBoxX.Name = "PathTextBoxX"
        Me.PathTextBoxX.PreventEnterBeep = True
        Me.PathTextBoxX.Size = New System.Drawing.Size(322, 20)
        Me.PathTextBoxX.TabIndex = 5
        '
        'NameTextBoxX
        '
        Me.NameTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.NameTextBoxX.Border.Class = "TextBoxBorder"
        Me.NameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.NameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulareBindingSource, "Name", True))
        Me.NameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.NameTextBoxX.FocusHighlightEnabled = True
        Me.NameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.NameTextBoxX.Location = New System.Drawing.Point(99, 87)
        Me.NameTextBoxX.Name = "NameTextBoxX"
        Me.NameTextBoxX.PreventEnterBeep = True
        Me.NameTextBoxX.Size = New System.Drawing.Size(322, 20)
        Me.NameTextBoxX.TabIndex = 7
        '
        'PropertyBindingSource
        '
        Me.PropertyBindingSource.DataMember = "Property"
        Me.PropertyBindingSource.DataSource = Me.FormulareDataSet
        '
        'PropertyTableAdapter
        '
        Me.PropertyTableAdapter.ClearBeforeFill = True
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Path"
        Me.GridColumn2.HeaderText = "Path"
        Me.GridColumn2.Name = "Path"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Name"
        Me.GridColumn3.HeaderText = "Name"
        Me.GridColumn3.Name = "Name"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "UseFor"
        Me.GridColumn4.HeaderText = "UseFor"
        Me.GridColumn4.Name = "UseFor"
        '
        'SuperGridControlTextmarken
        '
        Me.SuperGridControlTextmarken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControlTextmarken.BackColor = System.Drawing.Color.White
        Me.SuperGridControlTextmarken.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlTextmarken.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlTextmarken.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlTextmarken.Location = New System.Drawing.Point(453, 116)
        Me.SuperGridControlTextmarken.Name = "SuperGridControlTextmarken"
        '
        '
        '
        Me.SuperGridControlTextmarken.PrimaryGrid.ActiveRowIndicatorStyle = DevComponents.DotNetBar.SuperGrid.ActiveRowIndicatorStyle.Arrow
        Me.SuperGridControlTextmarken.PrimaryGrid.Caption.Text = "<font color=""#1F497D"">Definierte Textmarken</font>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SuperGridControlTextmarken.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControlTextmarken.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.Near
        Me.SuperGridControlTextmarken.PrimaryGrid.MultiSelect = False
        Me.SuperGridControlTextmarken.Size = New System.Drawing.Size(237, 551)
        Me.SuperGridControlTextmarken.TabIndex = 12
        Me.SuperGridControlTextmarken.Text = "SuperGridControl1"
        '
        'GridColumn5
        '
        Me.GridColumn5.AllowEdit = False
        Me.GridColumn5.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn5.HeaderText = "Textmarken"
        Me.GridColumn5.Name = "GridColumnTextMarker"
        Me.GridColumn5.Width = 200
        '
        'SuperGridControlVerknuepfungen
        '
        Me.SuperGridControlVerknuepfungen.AllowDrop = True
        Me.SuperGridControlVerknuepfungen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControlVerknuepfungen.BackColor = System.Drawing.Color.White
        Me.SuperGridControlVerknuepfungen.ContextMenuStrip = Me.ContextMenuStripVerknuepfungen
        Me.SuperGridControlVerknuepfungen.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlVerknuepfungen.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlVerknuepfungen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlVerknuepfungen.Location = New System.Drawing.Point(696, 116)
        Me.SuperGridControlVerknuepfungen.Name = "SuperGridControlVerknuepfungen"
        '
        '
        '
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.ActiveRowIndicatorStyle = DevComponents.DotNetBar.SuperGrid.ActiveRowIndicatorStyle.Arrow
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.Caption.Text = "<font color=""#1F497D"">Verknüpfungen</font>"
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.Columns.Add(Me.GridColumn9)
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.DataSource = Me.PropertyBindingSource
        Me.SuperGridControlVerknuepfungen.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.Near
        Me.SuperGridControlVerknuepfungen.Size = New System.Drawing.Size(455, 551)
        Me.SuperGridControlVerknuepfungen.TabIndex = 13
        Me.SuperGridControlVerknuepfungen.Text = "SuperGridControl2"
        '
        'ContextMenuStripVerknuepfungen
        '
        Me.ContextMenuStripVerknuepfungen.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerknüpfungLöschenToolStripMenuItem})
        Me.ContextMenuStripVerknuepfungen.Name = "ContextMenuStripVerknuepfungen"
        Me.ContextMenuStripVerknuepfungen.Size = New System.Drawing.Size(187, 26)
        '
        'VerknüpfungLöschenToolStripMenuItem
        '
        Me.VerknüpfungLöschenToolStripMenuItem.Name = "VerknüpfungLöschenToolStripMenuItem"
        Me.VerknüpfungLöschenToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.VerknüpfungLöschenToolStripMenuItem.Text = "Verknüpfung löschen"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "IDX"
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn6.HeaderText = "IDX"
        Me.GridColumn6.Name = "IDX"
        Me.GridColumn6.ReadOnly = True
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "IDX_Formulare"
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn7.HeaderText = "IDX_Formulare"
        Me.GridColumn7.Name = "IDX_Formulare"
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn8.DataPropertyName = "Name"
        Me.GridColumn8.FillWeight = 50
        Me.GridColumn8.HeaderText = "Textmarke"
        Me.GridColumn8.Name = "Name"
        '
        'GridColumn9
        '
        Me.GridColumn9.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn9.DataPropertyName = "LinkTo"
        Me.GridColumn9.FillWeight = 50
        Me.GridColumn9.HeaderText = "Verknüpfen mit"
        Me.GridColumn9.Name = "LinkTo"
        Me.GridColumn9.Tag = "Link"
        Me.GridColumn9.Width = 200
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(12, 28)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.Caption.Text = "<font color=""#1F497D"">Formatvorlagen</font>"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn10)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn11)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn12)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.FormulareBindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.Near
        Me.SuperGridControl1.PrimaryGrid.MultiSelect = False
        Me.SuperGridControl1.Size = New System.Drawing.Size(435, 471)
        Me.SuperGridControl1.TabIndex = 14
        Me.SuperGridControl1.Text = "SuperGridControl3"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "IDX"
        Me.GridColumn10.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn10.HeaderText = "IDX"
        Me.GridColumn10.Name = "IDX"
        Me.GridColumn10.ReadOnly = True
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Path"
        Me.GridColumn11.HeaderText = "Path"
        Me.GridColumn11.Name = "Path"
        Me.GridColumn11.Visible = False
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Name"
        Me.GridColumn12.HeaderText = "Formular Vorlage"
        Me.GridColumn12.Name = "Name"
        Me.GridColumn12.Width = 200
        '
        'GridColumn13
        '
        Me.GridColumn13.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn13.DataPropertyName = "UseFor"
        Me.GridColumn13.HeaderText = "Verwendet für"
        Me.GridColumn13.Name = "UseFor"
        Me.GridColumn13.Width = 200
        '
        'SuperGridControlVordefinitionen
        '
        Me.SuperGridControlVordefinitionen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControlVordefinitionen.BackColor = System.Drawing.Color.White
        Me.SuperGridControlVordefinitionen.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlVordefinitionen.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlVordefinitionen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlVordefinitionen.Location = New System.Drawing.Point(1157, 116)
        Me.SuperGridControlVordefinitionen.Name = "SuperGridControlVordefinitionen"
        '
        '
        '
        Me.SuperGridControlVordefinitionen.PrimaryGrid.ActiveRowIndicatorStyle = DevComponents.DotNetBar.SuperGrid.ActiveRowIndicatorStyle.Arrow
        Me.SuperGridControlVordefinitionen.PrimaryGrid.AllowEdit = False
        Me.SuperGridControlVordefinitionen.PrimaryGrid.Caption.Text = "<font color=""#1F497D"">vorhandene Werte</font>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.SuperGridControlVordefinitionen.PrimaryGrid.Columns.Add(Me.Werte)
        Me.SuperGridControlVordefinitionen.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.Near
        Me.SuperGridControlVordefinitionen.PrimaryGrid.MultiSelect = False
        Me.SuperGridControlVordefinitionen.Size = New System.Drawing.Size(237, 564)
        Me.SuperGridControlVordefinitionen.TabIndex = 16
        Me.SuperGridControlVordefinitionen.Text = "SuperGridControl1"
        '
        'Werte
        '
        Me.Werte.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.Werte.HeaderText = "Werte"
        Me.Werte.Name = "GridColumn14"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 684)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1424, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.UseForComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.PathTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.IDXTextBox)
        Me.ExpandablePanel1.Controls.Add(IDXLabel)
        Me.ExpandablePanel1.Controls.Add(UseForLabel)
        Me.ExpandablePanel1.Controls.Add(PathLabel)
        Me.ExpandablePanel1.Controls.Add(Me.NameTextBoxX)
        Me.ExpandablePanel1.Controls.Add(NameLabel)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(12, 505)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(441, 162)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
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
        Me.ExpandablePanel1.TabIndex = 63
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Left
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.DockSiteBackColor
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.DockSiteBackColor2
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Formular"
        '
        'UseForComboBoxEx
        '
        Me.UseForComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormulareBindingSource, "UseFor", True))
        Me.UseForComboBoxEx.DisplayMember = "Text"
        Me.UseForComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.UseForComboBoxEx.FocusHighlightEnabled = True
        Me.UseForComboBoxEx.FormattingEnabled = True
        Me.UseForComboBoxEx.ItemHeight = 14
        Me.UseForComboBoxEx.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.UseForComboBoxEx.Location = New System.Drawing.Point(99, 113)
        Me.UseForComboBoxEx.Name = "UseForComboBoxEx"
        Me.UseForComboBoxEx.Size = New System.Drawing.Size(322, 20)
        Me.UseForComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.UseForComboBoxEx.TabIndex = 9
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Ausfallrechnung"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "Begleitschein"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Kassenrechnung"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Privatrechnung"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(453, 28)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(237, 82)
        Me.RichTextBox1.TabIndex = 64
        Me.RichTextBox1.Text = "Hier sehen Sie die in Ihrer Formatforlage vorhandenen Textmarken" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Location = New System.Drawing.Point(1157, 28)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(237, 82)
        Me.RichTextBox2.TabIndex = 65
        Me.RichTextBox2.Text = "Hier sehen Sie die Daten die ALGE für diese Art von Formular bereitstellt. Die Art" & _
    " der Daten ist abhängig von der Einstellung die " & Global.Microsoft.VisualBasic.ChrW(10) & "Sie bei ""Verw" & _
    "enden für..."" vorgenommen haben" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Location = New System.Drawing.Point(696, 28)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(455, 82)
        Me.RichTextBox3.TabIndex = 66
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Zuzahlungsrechnung"
        '
        'FormFormulare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1424, 706)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.SuperGridControlVordefinitionen)
        Me.Controls.Add(Me.SuperGridControlVerknuepfungen)
        Me.Controls.Add(Me.SuperGridControlTextmarken)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.FormulareBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormFormulare"
        Me.Tag = "FormFormulare"
        Me.Text = "Formulare"
        CType(Me.FormulareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormulareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormulareBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FormulareBindingNavigator.ResumeLayout(False)
        Me.FormulareBindingNavigator.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PropertyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStripVerknuepfungen.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormulareDataSet As Minezo.FormulareDataSet
    Friend WithEvents FormulareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FormulareTableAdapter As Minezo.FormulareDataSetTableAdapters.FormulareTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.FormulareDataSetTableAdapters.TableAdapterManager
    Friend WithEvents FormulareBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FormulareBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PropertyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PropertyTableAdapter As Minezo.FormulareDataSetTableAdapters.PropertyTableAdapter
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridPanel1 As DevComponents.DotNetBar.SuperGrid.GridPanel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FormatvorlageAuswählenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuperGridControlTextmarken As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperGridControlVerknuepfungen As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn10 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn11 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn12 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn13 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperGridControlVordefinitionen As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents Werte As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStripButtonNeueVerknuepfung As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButtonRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents UseForComboBoxEx As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ContextMenuStripVerknuepfungen As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VerknüpfungLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem

End Class
