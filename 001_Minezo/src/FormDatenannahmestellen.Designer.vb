<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDatenannahmestellen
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
        Dim LfdnrLabel As System.Windows.Forms.Label
        Dim AnredeLabel As System.Windows.Forms.Label
        Dim Name_1Label As System.Windows.Forms.Label
        Dim Name_2Label As System.Windows.Forms.Label
        Dim Name_3Label As System.Windows.Forms.Label
        Dim IKDatenstelleLabel As System.Windows.Forms.Label
        Dim InstitutionsartLabel As System.Windows.Forms.Label
        Dim AnsprechpartnerLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDatenannahmestellen))
        Me.DatenannahmestellenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnevan32DataSet = New Minezo.Jalnevan32DataSet()
        Me.Name_1TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AnsprechpartnerTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LfdnrTextBox = New System.Windows.Forms.TextBox()
        Me.InstitutionsartTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AnredeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.IKDatenstelleTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Name_3TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Name_2TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DatenannahmestellenTableAdapter = New Minezo.Jalnevan32DataSetTableAdapters.DatenannahmestellenTableAdapter()
        Me.TableAdapterManager = New Minezo.Jalnevan32DataSetTableAdapters.TableAdapterManager()
        Me.DatenannahmestellenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.DatenannahmestellenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRefresh = New System.Windows.Forms.ToolStripButton()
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
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LayoutControl1 = New DevComponents.DotNetBar.Layout.LayoutControl()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX12 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX13 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LayoutControlItem1 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevComponents.DotNetBar.Layout.LayoutControlItem()
        LfdnrLabel = New System.Windows.Forms.Label()
        AnredeLabel = New System.Windows.Forms.Label()
        Name_1Label = New System.Windows.Forms.Label()
        Name_2Label = New System.Windows.Forms.Label()
        Name_3Label = New System.Windows.Forms.Label()
        IKDatenstelleLabel = New System.Windows.Forms.Label()
        InstitutionsartLabel = New System.Windows.Forms.Label()
        AnsprechpartnerLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        CType(Me.DatenannahmestellenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatenannahmestellenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DatenannahmestellenBindingNavigator.SuspendLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.LayoutControl1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'LfdnrLabel
        '
        LfdnrLabel.AutoSize = True
        LfdnrLabel.BackColor = System.Drawing.SystemColors.Window
        LfdnrLabel.Location = New System.Drawing.Point(16, 38)
        LfdnrLabel.Name = "LfdnrLabel"
        LfdnrLabel.Size = New System.Drawing.Size(24, 13)
        LfdnrLabel.TabIndex = 0
        LfdnrLabel.Text = "Nr.:"
        '
        'AnredeLabel
        '
        AnredeLabel.AutoSize = True
        AnredeLabel.BackColor = System.Drawing.SystemColors.Window
        AnredeLabel.Location = New System.Drawing.Point(16, 239)
        AnredeLabel.Name = "AnredeLabel"
        AnredeLabel.Size = New System.Drawing.Size(44, 13)
        AnredeLabel.TabIndex = 2
        AnredeLabel.Text = "Anrede:"
        '
        'Name_1Label
        '
        Name_1Label.AutoSize = True
        Name_1Label.BackColor = System.Drawing.SystemColors.Window
        Name_1Label.Location = New System.Drawing.Point(16, 146)
        Name_1Label.Name = "Name_1Label"
        Name_1Label.Size = New System.Drawing.Size(47, 13)
        Name_1Label.TabIndex = 4
        Name_1Label.Text = "Name 1:"
        '
        'Name_2Label
        '
        Name_2Label.AutoSize = True
        Name_2Label.BackColor = System.Drawing.SystemColors.Window
        Name_2Label.Location = New System.Drawing.Point(16, 172)
        Name_2Label.Name = "Name_2Label"
        Name_2Label.Size = New System.Drawing.Size(47, 13)
        Name_2Label.TabIndex = 6
        Name_2Label.Text = "Name 2:"
        '
        'Name_3Label
        '
        Name_3Label.AutoSize = True
        Name_3Label.BackColor = System.Drawing.SystemColors.Window
        Name_3Label.Location = New System.Drawing.Point(16, 198)
        Name_3Label.Name = "Name_3Label"
        Name_3Label.Size = New System.Drawing.Size(47, 13)
        Name_3Label.TabIndex = 8
        Name_3Label.Text = "Name 3:"
        '
        'IKDatenstelleLabel
        '
        IKDatenstelleLabel.AutoSize = True
        IKDatenstelleLabel.BackColor = System.Drawing.SystemColors.Window
        IKDatenstelleLabel.Location = New System.Drawing.Point(16, 65)
        IKDatenstelleLabel.Name = "IKDatenstelleLabel"
        IKDatenstelleLabel.Size = New System.Drawing.Size(76, 13)
        IKDatenstelleLabel.TabIndex = 10
        IKDatenstelleLabel.Text = "IK Datenstelle:"
        '
        'InstitutionsartLabel
        '
        InstitutionsartLabel.AutoSize = True
        InstitutionsartLabel.BackColor = System.Drawing.SystemColors.Window
        InstitutionsartLabel.Location = New System.Drawing.Point(16, 90)
        InstitutionsartLabel.Name = "InstitutionsartLabel"
        InstitutionsartLabel.Size = New System.Drawing.Size(72, 13)
        InstitutionsartLabel.TabIndex = 26
        InstitutionsartLabel.Text = "Institutionsart:"
        '
        'AnsprechpartnerLabel
        '
        AnsprechpartnerLabel.AutoSize = True
        AnsprechpartnerLabel.BackColor = System.Drawing.SystemColors.Window
        AnsprechpartnerLabel.Location = New System.Drawing.Point(16, 264)
        AnsprechpartnerLabel.Name = "AnsprechpartnerLabel"
        AnsprechpartnerLabel.Size = New System.Drawing.Size(88, 13)
        AnsprechpartnerLabel.TabIndex = 30
        AnsprechpartnerLabel.Text = "Ansprechpartner:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.SystemColors.Window
        Label1.Location = New System.Drawing.Point(21, 47)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(75, 13)
        Label1.TabIndex = 12
        Label1.Text = "PLZ Postfach:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.SystemColors.Window
        Label2.Location = New System.Drawing.Point(227, 47)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(61, 13)
        Label2.TabIndex = 14
        Label2.Text = "Postfachnr:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.SystemColors.Window
        Label4.Location = New System.Drawing.Point(21, 73)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(45, 13)
        Label4.TabIndex = 16
        Label4.Text = "Strasse:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.SystemColors.Window
        Label6.Location = New System.Drawing.Point(21, 99)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(47, 13)
        Label6.TabIndex = 18
        Label6.Text = "PLZ Ort:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.SystemColors.Window
        Label7.Location = New System.Drawing.Point(21, 125)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(24, 13)
        Label7.TabIndex = 20
        Label7.Text = "Ort:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.SystemColors.Window
        Label10.Location = New System.Drawing.Point(21, 151)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(46, 13)
        Label10.TabIndex = 22
        Label10.Text = "Telefon:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.SystemColors.Window
        Label13.Location = New System.Drawing.Point(21, 176)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(27, 13)
        Label13.TabIndex = 24
        Label13.Text = "Fax:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.SystemColors.Window
        Label15.Location = New System.Drawing.Point(21, 201)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(35, 13)
        Label15.TabIndex = 28
        Label15.Text = "Email:"
        '
        'DatenannahmestellenBindingSource
        '
        Me.DatenannahmestellenBindingSource.DataMember = "Datenannahmestellen"
        Me.DatenannahmestellenBindingSource.DataSource = Me.Jalnevan32DataSet
        '
        'Jalnevan32DataSet
        '
        Me.Jalnevan32DataSet.DataSetName = "Jalnevan32DataSet"
        Me.Jalnevan32DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Name_1TextBoxX
        '
        Me.Name_1TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Name_1TextBoxX.Border.Class = "TextBoxBorder"
        Me.Name_1TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Name_1TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Name_1", True))
        Me.Name_1TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Name_1TextBoxX.FocusHighlightEnabled = True
        Me.Name_1TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Name_1TextBoxX.Location = New System.Drawing.Point(110, 143)
        Me.Name_1TextBoxX.MaxLength = 50
        Me.Name_1TextBoxX.Name = "Name_1TextBoxX"
        Me.Name_1TextBoxX.PreventEnterBeep = True
        Me.Name_1TextBoxX.Size = New System.Drawing.Size(306, 20)
        Me.Name_1TextBoxX.TabIndex = 3
        '
        'AnsprechpartnerTextBoxX
        '
        Me.AnsprechpartnerTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AnsprechpartnerTextBoxX.Border.Class = "TextBoxBorder"
        Me.AnsprechpartnerTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AnsprechpartnerTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Ansprechpartner", True))
        Me.AnsprechpartnerTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AnsprechpartnerTextBoxX.FocusHighlightEnabled = True
        Me.AnsprechpartnerTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AnsprechpartnerTextBoxX.Location = New System.Drawing.Point(110, 262)
        Me.AnsprechpartnerTextBoxX.MaxLength = 50
        Me.AnsprechpartnerTextBoxX.Name = "AnsprechpartnerTextBoxX"
        Me.AnsprechpartnerTextBoxX.PreventEnterBeep = True
        Me.AnsprechpartnerTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.AnsprechpartnerTextBoxX.TabIndex = 7
        '
        'LfdnrTextBox
        '
        Me.LfdnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "lfdnr", True))
        Me.LfdnrTextBox.Location = New System.Drawing.Point(110, 35)
        Me.LfdnrTextBox.Name = "LfdnrTextBox"
        Me.LfdnrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.LfdnrTextBox.TabIndex = 1
        '
        'InstitutionsartTextBoxX
        '
        Me.InstitutionsartTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.InstitutionsartTextBoxX.Border.Class = "TextBoxBorder"
        Me.InstitutionsartTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.InstitutionsartTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Institutionsart", True))
        Me.InstitutionsartTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.InstitutionsartTextBoxX.FocusHighlightEnabled = True
        Me.InstitutionsartTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.InstitutionsartTextBoxX.Location = New System.Drawing.Point(110, 87)
        Me.InstitutionsartTextBoxX.MaxLength = 2
        Me.InstitutionsartTextBoxX.Name = "InstitutionsartTextBoxX"
        Me.InstitutionsartTextBoxX.PreventEnterBeep = True
        Me.InstitutionsartTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.InstitutionsartTextBoxX.TabIndex = 2
        '
        'AnredeTextBoxX
        '
        Me.AnredeTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.AnredeTextBoxX.Border.Class = "TextBoxBorder"
        Me.AnredeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AnredeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Anrede", True))
        Me.AnredeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AnredeTextBoxX.FocusHighlightEnabled = True
        Me.AnredeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AnredeTextBoxX.Location = New System.Drawing.Point(110, 236)
        Me.AnredeTextBoxX.MaxLength = 6
        Me.AnredeTextBoxX.Name = "AnredeTextBoxX"
        Me.AnredeTextBoxX.PreventEnterBeep = True
        Me.AnredeTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.AnredeTextBoxX.TabIndex = 6
        '
        'IKDatenstelleTextBoxX
        '
        Me.IKDatenstelleTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.IKDatenstelleTextBoxX.Border.Class = "TextBoxBorder"
        Me.IKDatenstelleTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IKDatenstelleTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "IKDatenstelle", True))
        Me.IKDatenstelleTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.IKDatenstelleTextBoxX.FocusHighlightEnabled = True
        Me.IKDatenstelleTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.IKDatenstelleTextBoxX.Location = New System.Drawing.Point(110, 61)
        Me.IKDatenstelleTextBoxX.MaxLength = 9
        Me.IKDatenstelleTextBoxX.Name = "IKDatenstelleTextBoxX"
        Me.IKDatenstelleTextBoxX.PreventEnterBeep = True
        Me.IKDatenstelleTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.IKDatenstelleTextBoxX.TabIndex = 1
        '
        'Name_3TextBoxX
        '
        Me.Name_3TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Name_3TextBoxX.Border.Class = "TextBoxBorder"
        Me.Name_3TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Name_3TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Name_3", True))
        Me.Name_3TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Name_3TextBoxX.FocusHighlightEnabled = True
        Me.Name_3TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Name_3TextBoxX.Location = New System.Drawing.Point(110, 195)
        Me.Name_3TextBoxX.MaxLength = 50
        Me.Name_3TextBoxX.Name = "Name_3TextBoxX"
        Me.Name_3TextBoxX.PreventEnterBeep = True
        Me.Name_3TextBoxX.Size = New System.Drawing.Size(306, 20)
        Me.Name_3TextBoxX.TabIndex = 5
        '
        'Name_2TextBoxX
        '
        Me.Name_2TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Name_2TextBoxX.Border.Class = "TextBoxBorder"
        Me.Name_2TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Name_2TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Name_2", True))
        Me.Name_2TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Name_2TextBoxX.FocusHighlightEnabled = True
        Me.Name_2TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Name_2TextBoxX.Location = New System.Drawing.Point(110, 169)
        Me.Name_2TextBoxX.MaxLength = 50
        Me.Name_2TextBoxX.Name = "Name_2TextBoxX"
        Me.Name_2TextBoxX.PreventEnterBeep = True
        Me.Name_2TextBoxX.Size = New System.Drawing.Size(306, 20)
        Me.Name_2TextBoxX.TabIndex = 4
        '
        'DatenannahmestellenTableAdapter
        '
        Me.DatenannahmestellenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BenutzerTableAdapter = Nothing
        Me.TableAdapterManager.DatenannahmestellenTableAdapter = Me.DatenannahmestellenTableAdapter
        Me.TableAdapterManager.DruckerparameterTableAdapter = Nothing
        Me.TableAdapterManager.EDV_UserTableAdapter = Nothing
        Me.TableAdapterManager.NutzdatenTableAdapter = Nothing
        Me.TableAdapterManager.ProgrammeTableAdapter = Nothing
        Me.TableAdapterManager.StartparameterTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.Jalnevan32DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DatenannahmestellenBindingNavigator
        '
        Me.DatenannahmestellenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DatenannahmestellenBindingNavigator.BindingSource = Me.DatenannahmestellenBindingSource
        Me.DatenannahmestellenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DatenannahmestellenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DatenannahmestellenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.DatenannahmestellenBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonRefresh})
        Me.DatenannahmestellenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DatenannahmestellenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DatenannahmestellenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DatenannahmestellenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DatenannahmestellenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DatenannahmestellenBindingNavigator.Name = "DatenannahmestellenBindingNavigator"
        Me.DatenannahmestellenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DatenannahmestellenBindingNavigator.Size = New System.Drawing.Size(1391, 25)
        Me.DatenannahmestellenBindingNavigator.TabIndex = 1
        Me.DatenannahmestellenBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(58, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'DatenannahmestellenBindingNavigatorSaveItem
        '
        Me.DatenannahmestellenBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.DatenannahmestellenBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.DatenannahmestellenBindingNavigatorSaveItem.Name = "DatenannahmestellenBindingNavigatorSaveItem"
        Me.DatenannahmestellenBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.DatenannahmestellenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonRefresh
        '
        Me.ToolStripButtonRefresh.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefresh.Name = "ToolStripButtonRefresh"
        Me.ToolStripButtonRefresh.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonRefresh.Text = "Aktualisieren"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn14)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn15)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn16)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.DatenannahmestellenBindingSource
        Me.SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
        Me.SuperGridControl1.Size = New System.Drawing.Size(1391, 114)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "lfdnr"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "Nr."
        Me.GridColumn1.Name = "lfdnr"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Anrede"
        Me.GridColumn2.HeaderText = "Anrede"
        Me.GridColumn2.Name = "Anrede"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Name_1"
        Me.GridColumn3.HeaderText = "Name 1"
        Me.GridColumn3.Name = "Name_1"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "Name_2"
        Me.GridColumn4.HeaderText = "Name 2"
        Me.GridColumn4.Name = "Name_2"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "Name_3"
        Me.GridColumn5.HeaderText = "Name 3"
        Me.GridColumn5.Name = "Name_3"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "IKDatenstelle"
        Me.GridColumn6.HeaderText = "IK Datenstelle"
        Me.GridColumn6.Name = "IKDatenstelle"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "PLZ_Postfach"
        Me.GridColumn7.HeaderText = "PLZ Postfach"
        Me.GridColumn7.Name = "PLZ_Postfach"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Postfachnr"
        Me.GridColumn8.HeaderText = "Postfachnummer"
        Me.GridColumn8.Name = "Postfachnr"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Strasse"
        Me.GridColumn9.HeaderText = "Strasse"
        Me.GridColumn9.Name = "Strasse"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "PLZ_Ort"
        Me.GridColumn10.HeaderText = "PLZ"
        Me.GridColumn10.Name = "PLZ_Ort"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Ort"
        Me.GridColumn11.HeaderText = "Ort"
        Me.GridColumn11.Name = "Ort"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Telefon"
        Me.GridColumn12.HeaderText = "Telefon"
        Me.GridColumn12.Name = "Telefon"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Fax"
        Me.GridColumn13.HeaderText = "Fax"
        Me.GridColumn13.Name = "Fax"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Institutionsart"
        Me.GridColumn14.HeaderText = "Institutionsart"
        Me.GridColumn14.Name = "Institutionsart"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Email"
        Me.GridColumn15.HeaderText = "Email"
        Me.GridColumn15.Name = "Email"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Ansprechpartner"
        Me.GridColumn16.HeaderText = "Ansprechpartner"
        Me.GridColumn16.Name = "Ansprechpartner"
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
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.StatusStrip1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LayoutControl1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1391, 558)
        Me.CollapsibleSplitContainer1.SplitterDistance = 114
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 2
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 402)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1391, 22)
        Me.StatusStrip1.TabIndex = 104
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
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.ForeColor = System.Drawing.Color.Black
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        '
        '
        '
        Me.LayoutControl1.RootGroup.Items.AddRange(New DevComponents.DotNetBar.Layout.LayoutItemBase() {Me.LayoutControlItem1, Me.LayoutControlItem2})
        Me.LayoutControl1.Size = New System.Drawing.Size(1391, 424)
        Me.LayoutControl1.TabIndex = 34
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.Name_1TextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.LfdnrTextBox)
        Me.ExpandablePanel1.Controls.Add(Name_3Label)
        Me.ExpandablePanel1.Controls.Add(Me.AnsprechpartnerTextBoxX)
        Me.ExpandablePanel1.Controls.Add(LfdnrLabel)
        Me.ExpandablePanel1.Controls.Add(Me.Name_2TextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.Name_3TextBoxX)
        Me.ExpandablePanel1.Controls.Add(AnsprechpartnerLabel)
        Me.ExpandablePanel1.Controls.Add(Name_2Label)
        Me.ExpandablePanel1.Controls.Add(IKDatenstelleLabel)
        Me.ExpandablePanel1.Controls.Add(AnredeLabel)
        Me.ExpandablePanel1.Controls.Add(Me.IKDatenstelleTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Name_1Label)
        Me.ExpandablePanel1.Controls.Add(InstitutionsartLabel)
        Me.ExpandablePanel1.Controls.Add(Me.AnredeTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.InstitutionsartTextBoxX)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(445, 340)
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
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Stammdaten Datenannahmestelle"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Label1)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX2)
        Me.ExpandablePanel2.Controls.Add(Label2)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX3)
        Me.ExpandablePanel2.Controls.Add(Label4)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX5)
        Me.ExpandablePanel2.Controls.Add(Label6)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX7)
        Me.ExpandablePanel2.Controls.Add(Label7)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX9)
        Me.ExpandablePanel2.Controls.Add(Label10)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX10)
        Me.ExpandablePanel2.Controls.Add(Label13)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX12)
        Me.ExpandablePanel2.Controls.Add(Label15)
        Me.ExpandablePanel2.Controls.Add(Me.TextBoxX13)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(457, 4)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(445, 340)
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
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Adresse"
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "PLZ_Postfach", True))
        Me.TextBoxX2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX2.FocusHighlightEnabled = True
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(115, 44)
        Me.TextBoxX2.MaxLength = 6
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxX2.TabIndex = 8
        '
        'TextBoxX3
        '
        Me.TextBoxX3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Postfachnr", True))
        Me.TextBoxX3.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX3.FocusHighlightEnabled = True
        Me.TextBoxX3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX3.Location = New System.Drawing.Point(321, 44)
        Me.TextBoxX3.MaxLength = 10
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.PreventEnterBeep = True
        Me.TextBoxX3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxX3.TabIndex = 9
        '
        'TextBoxX5
        '
        Me.TextBoxX5.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Strasse", True))
        Me.TextBoxX5.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX5.FocusHighlightEnabled = True
        Me.TextBoxX5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX5.Location = New System.Drawing.Point(115, 70)
        Me.TextBoxX5.MaxLength = 50
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.PreventEnterBeep = True
        Me.TextBoxX5.Size = New System.Drawing.Size(306, 20)
        Me.TextBoxX5.TabIndex = 10
        '
        'TextBoxX7
        '
        Me.TextBoxX7.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "PLZ_Ort", True))
        Me.TextBoxX7.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX7.FocusHighlightEnabled = True
        Me.TextBoxX7.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX7.Location = New System.Drawing.Point(115, 96)
        Me.TextBoxX7.MaxLength = 5
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.PreventEnterBeep = True
        Me.TextBoxX7.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxX7.TabIndex = 11
        '
        'TextBoxX9
        '
        Me.TextBoxX9.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX9.Border.Class = "TextBoxBorder"
        Me.TextBoxX9.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Ort", True))
        Me.TextBoxX9.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX9.FocusHighlightEnabled = True
        Me.TextBoxX9.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX9.Location = New System.Drawing.Point(115, 122)
        Me.TextBoxX9.MaxLength = 50
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.PreventEnterBeep = True
        Me.TextBoxX9.Size = New System.Drawing.Size(306, 20)
        Me.TextBoxX9.TabIndex = 12
        '
        'TextBoxX10
        '
        Me.TextBoxX10.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX10.Border.Class = "TextBoxBorder"
        Me.TextBoxX10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Telefon", True))
        Me.TextBoxX10.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX10.FocusHighlightEnabled = True
        Me.TextBoxX10.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX10.Location = New System.Drawing.Point(115, 148)
        Me.TextBoxX10.MaxLength = 15
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.PreventEnterBeep = True
        Me.TextBoxX10.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxX10.TabIndex = 13
        '
        'TextBoxX12
        '
        Me.TextBoxX12.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX12.Border.Class = "TextBoxBorder"
        Me.TextBoxX12.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Fax", True))
        Me.TextBoxX12.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX12.FocusHighlightEnabled = True
        Me.TextBoxX12.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX12.Location = New System.Drawing.Point(115, 174)
        Me.TextBoxX12.MaxLength = 15
        Me.TextBoxX12.Name = "TextBoxX12"
        Me.TextBoxX12.PreventEnterBeep = True
        Me.TextBoxX12.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxX12.TabIndex = 14
        '
        'TextBoxX13
        '
        Me.TextBoxX13.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX13.Border.Class = "TextBoxBorder"
        Me.TextBoxX13.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DatenannahmestellenBindingSource, "Email", True))
        Me.TextBoxX13.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX13.FocusHighlightEnabled = True
        Me.TextBoxX13.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX13.Location = New System.Drawing.Point(115, 200)
        Me.TextBoxX13.MaxLength = 80
        Me.TextBoxX13.Name = "TextBoxX13"
        Me.TextBoxX13.PreventEnterBeep = True
        Me.TextBoxX13.Size = New System.Drawing.Size(210, 20)
        Me.TextBoxX13.TabIndex = 15
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ExpandablePanel1
        Me.LayoutControlItem1.Height = 348
        Me.LayoutControlItem1.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Width = 453
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.ExpandablePanel2
        Me.LayoutControlItem2.Height = 348
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(32, 20)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Width = 453
        '
        'FormDatenannahmestellen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1391, 583)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.DatenannahmestellenBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDatenannahmestellen"
        Me.Tag = "FormDatenannahmestellen"
        Me.Text = "Datenannahmestellen"
        CType(Me.DatenannahmestellenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatenannahmestellenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DatenannahmestellenBindingNavigator.ResumeLayout(False)
        Me.DatenannahmestellenBindingNavigator.PerformLayout()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Jalnevan32DataSet As Minezo.Jalnevan32DataSet
    Friend WithEvents DatenannahmestellenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatenannahmestellenTableAdapter As Minezo.Jalnevan32DataSetTableAdapters.DatenannahmestellenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.Jalnevan32DataSetTableAdapters.TableAdapterManager
    Friend WithEvents DatenannahmestellenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DatenannahmestellenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LfdnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AnredeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Name_1TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Name_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Name_3TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IKDatenstelleTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents InstitutionsartTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AnsprechpartnerTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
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
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents LayoutControl1 As DevComponents.DotNetBar.Layout.LayoutControl
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX12 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX13 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LayoutControlItem1 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents ToolStripButtonRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
End Class
