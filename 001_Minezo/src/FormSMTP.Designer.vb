<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSMTP
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim PasswortLabel As System.Windows.Forms.Label
        Dim HostLabel As System.Windows.Forms.Label
        Dim PortLabel As System.Windows.Forms.Label
        Dim AbsenderLabel As System.Windows.Forms.Label
        Dim User_IDXLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSMTP))
        Me.SMTPDataSet = New Minezo.SMTPDataSet()
        Me.SmtpProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SmtpProfileTableAdapter = New Minezo.SMTPDataSetTableAdapters.smtpProfileTableAdapter()
        Me.TableAdapterManager = New Minezo.SMTPDataSetTableAdapters.TableAdapterManager()
        Me.SmtpProfileBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.SmtpProfileBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.fuerBenutzer = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.PortTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.User_IDXComboBoxEx = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnevan32DataSet = New Minezo.Jalnevan32DataSet()
        Me.IDXTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PasswortTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.HostTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AbsenderTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.BenutzerTableAdapter = New Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        UserNameLabel = New System.Windows.Forms.Label()
        PasswortLabel = New System.Windows.Forms.Label()
        HostLabel = New System.Windows.Forms.Label()
        PortLabel = New System.Windows.Forms.Label()
        AbsenderLabel = New System.Windows.Forms.Label()
        User_IDXLabel1 = New System.Windows.Forms.Label()
        CType(Me.SMTPDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmtpProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SmtpProfileBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SmtpProfileBindingNavigator.SuspendLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        'UserNameLabel
        UserNameLabel.AutoSize = True
        UserNameLabel.BackColor = System.Drawing.SystemColors.Window
        UserNameLabel.Location = New System.Drawing.Point(12, 75)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(77, 13)
        UserNameLabel.TabIndex = 5
        UserNameLabel.Text = "Anmeldename:"
        'PasswortLabel
        PasswortLabel.AutoSize = True
        PasswortLabel.BackColor = System.Drawing.SystemColors.Window
        PasswortLabel.Location = New System.Drawing.Point(276, 77)
        PasswortLabel.Name = "PasswortLabel"
        PasswortLabel.Size = New System.Drawing.Size(53, 13)
        PasswortLabel.TabIndex = 7
        PasswortLabel.Text = "Passwort:"
        'HostLabel
        HostLabel.AutoSize = True
        HostLabel.BackColor = System.Drawing.SystemColors.Window
        HostLabel.Location = New System.Drawing.Point(12, 101)
        HostLabel.Name = "HostLabel"
        HostLabel.Size = New System.Drawing.Size(32, 13)
        HostLabel.TabIndex = 9
        HostLabel.Text = "Host:"
        'PortLabel
        PortLabel.AutoSize = True
        PortLabel.BackColor = System.Drawing.SystemColors.Window
        PortLabel.Location = New System.Drawing.Point(12, 127)
        PortLabel.Name = "PortLabel"
        PortLabel.Size = New System.Drawing.Size(29, 13)
        PortLabel.TabIndex = 11
        PortLabel.Text = "Port:"
        'AbsenderLabel
        AbsenderLabel.AutoSize = True
        AbsenderLabel.BackColor = System.Drawing.SystemColors.Window
        AbsenderLabel.Location = New System.Drawing.Point(12, 153)
        AbsenderLabel.Name = "AbsenderLabel"
        AbsenderLabel.Size = New System.Drawing.Size(55, 13)
        AbsenderLabel.TabIndex = 13
        AbsenderLabel.Text = "Absender:"
        'User_IDXLabel1
        User_IDXLabel1.AutoSize = True
        User_IDXLabel1.BackColor = System.Drawing.SystemColors.Window
        User_IDXLabel1.Location = New System.Drawing.Point(94, 40)
        User_IDXLabel1.Name = "User_IDXLabel1"
        User_IDXLabel1.Size = New System.Drawing.Size(67, 13)
        User_IDXLabel1.TabIndex = 14
        User_IDXLabel1.Text = "für Benutzer:"
        'SMTPDataSet
        Me.SMTPDataSet.DataSetName = "SMTPDataSet"
        Me.SMTPDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'SmtpProfileBindingSource
        Me.SmtpProfileBindingSource.DataMember = "smtpProfile"
        Me.SmtpProfileBindingSource.DataSource = Me.SMTPDataSet
        'SmtpProfileTableAdapter
        Me.SmtpProfileTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.smtpProfileTableAdapter = Me.SmtpProfileTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.SMTPDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'SmtpProfileBindingNavigator
        Me.SmtpProfileBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.SmtpProfileBindingNavigator.BindingSource = Me.SmtpProfileBindingSource
        Me.SmtpProfileBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SmtpProfileBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.SmtpProfileBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.SmtpProfileBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.SmtpProfileBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem})
        Me.SmtpProfileBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SmtpProfileBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SmtpProfileBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SmtpProfileBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SmtpProfileBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SmtpProfileBindingNavigator.Name = "SmtpProfileBindingNavigator"
        Me.SmtpProfileBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SmtpProfileBindingNavigator.Size = New System.Drawing.Size(818, 25)
        Me.SmtpProfileBindingNavigator.TabIndex = 0
        Me.SmtpProfileBindingNavigator.Text = "BindingNavigator1"
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.ForeColor = System.Drawing.Color.DodgerBlue
        Me.BindingNavigatorAddNewItem.Image = My.Resources.Resources.addition2
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(112, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.ForeColor = System.Drawing.Color.Red
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(71, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.beginning1
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erster"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.controls1
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(82, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorheriger"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.beginning2
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(62, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzter"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'SmtpProfileBindingNavigatorSaveItem
        Me.SmtpProfileBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.SmtpProfileBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.SmtpProfileBindingNavigatorSaveItem.Name = "SmtpProfileBindingNavigatorSaveItem"
        Me.SmtpProfileBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.SmtpProfileBindingNavigatorSaveItem.Text = "Daten speichern"
        'SuperGridControl1
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.AllowEdit = False
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.fuerBenutzer)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.SmtpProfileBindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.NotSet
        Me.SuperGridControl1.Size = New System.Drawing.Size(818, 152)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        'GridColumn1
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        'GridColumn2
        Me.GridColumn2.DataPropertyName = "User_IDX"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "User_IDX"
        Me.GridColumn2.Name = "User_IDX"
        Me.GridColumn2.Visible = False
        'fuerBenutzer
        Me.fuerBenutzer.HeaderText = "für Benutzer"
        Me.fuerBenutzer.Name = "fuerBenutzer"
        'GridColumn3
        Me.GridColumn3.DataPropertyName = "UserName"
        Me.GridColumn3.HeaderText = "Anmeldename"
        Me.GridColumn3.Name = "UserName"
        'GridColumn4
        Me.GridColumn4.DataPropertyName = "Passwort"
        Me.GridColumn4.HeaderText = "Passwort"
        Me.GridColumn4.Name = "Passwort"
        'GridColumn5
        Me.GridColumn5.DataPropertyName = "Host"
        Me.GridColumn5.HeaderText = "Host"
        Me.GridColumn5.Name = "Host"
        'GridColumn6
        Me.GridColumn6.DataPropertyName = "Port"
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn6.HeaderText = "Port"
        Me.GridColumn6.Name = "Port"
        'GridColumn7
        Me.GridColumn7.DataPropertyName = "Absender"
        Me.GridColumn7.HeaderText = "Absender"
        Me.GridColumn7.Name = "Absender"
        'CollapsibleSplitContainer1
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        'CollapsibleSplitContainer1.Panel1
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        'CollapsibleSplitContainer1.Panel2
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.RichTextBox1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(818, 484)
        Me.CollapsibleSplitContainer1.SplitterDistance = 152
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 2
        'RichTextBox1
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 221)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(818, 66)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        'ExpandablePanel1
        Me.ExpandablePanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.PortTextBoxX)
        Me.ExpandablePanel1.Controls.Add(User_IDXLabel1)
        Me.ExpandablePanel1.Controls.Add(Me.User_IDXComboBoxEx)
        Me.ExpandablePanel1.Controls.Add(Me.IDXTextBox)
        Me.ExpandablePanel1.Controls.Add(UserNameLabel)
        Me.ExpandablePanel1.Controls.Add(Me.UserNameTextBoxX)
        Me.ExpandablePanel1.Controls.Add(PasswortLabel)
        Me.ExpandablePanel1.Controls.Add(Me.PasswortTextBoxX)
        Me.ExpandablePanel1.Controls.Add(HostLabel)
        Me.ExpandablePanel1.Controls.Add(Me.HostTextBoxX)
        Me.ExpandablePanel1.Controls.Add(PortLabel)
        Me.ExpandablePanel1.Controls.Add(AbsenderLabel)
        Me.ExpandablePanel1.Controls.Add(Me.AbsenderTextBoxX)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(0, 0)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(818, 201)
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
        Me.ExpandablePanel1.TabIndex = 1
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "SMTP Server Einstellungen"
        'PortTextBoxX
        Me.PortTextBoxX.BackColor = System.Drawing.Color.White
        Me.PortTextBoxX.Border.Class = "TextBoxBorder"
        Me.PortTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PortTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmtpProfileBindingSource, "Port", True))
        Me.PortTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PortTextBoxX.FocusHighlightEnabled = True
        Me.PortTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PortTextBoxX.Location = New System.Drawing.Point(95, 125)
        Me.PortTextBoxX.Name = "PortTextBoxX"
        Me.PortTextBoxX.PreventEnterBeep = True
        Me.PortTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.PortTextBoxX.TabIndex = 16
        'User_IDXComboBoxEx
        Me.User_IDXComboBoxEx.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.SmtpProfileBindingSource, "User_IDX", True))
        Me.User_IDXComboBoxEx.DataSource = Me.BenutzerBindingSource
        Me.User_IDXComboBoxEx.DisplayMember = "Vorname"
        Me.User_IDXComboBoxEx.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.User_IDXComboBoxEx.FocusHighlightEnabled = True
        Me.User_IDXComboBoxEx.FormattingEnabled = True
        Me.User_IDXComboBoxEx.ItemHeight = 14
        Me.User_IDXComboBoxEx.Location = New System.Drawing.Point(167, 37)
        Me.User_IDXComboBoxEx.Name = "User_IDXComboBoxEx"
        Me.User_IDXComboBoxEx.Size = New System.Drawing.Size(214, 20)
        Me.User_IDXComboBoxEx.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.User_IDXComboBoxEx.TabIndex = 15
        Me.User_IDXComboBoxEx.ValueMember = "lfdnr"
        'BenutzerBindingSource
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.Jalnevan32DataSet
        'Jalnevan32DataSet
        Me.Jalnevan32DataSet.DataSetName = "Jalnevan32DataSet"
        Me.Jalnevan32DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'IDXTextBox
        Me.IDXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmtpProfileBindingSource, "IDX", True))
        Me.IDXTextBox.Location = New System.Drawing.Point(12, 37)
        Me.IDXTextBox.Name = "IDXTextBox"
        Me.IDXTextBox.Size = New System.Drawing.Size(68, 20)
        Me.IDXTextBox.TabIndex = 2
        'UserNameTextBoxX
        Me.UserNameTextBoxX.BackColor = System.Drawing.Color.White
        Me.UserNameTextBoxX.Border.Class = "TextBoxBorder"
        Me.UserNameTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.UserNameTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmtpProfileBindingSource, "UserName", True))
        Me.UserNameTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.UserNameTextBoxX.FocusHighlightEnabled = True
        Me.UserNameTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.UserNameTextBoxX.Location = New System.Drawing.Point(95, 73)
        Me.UserNameTextBoxX.Name = "UserNameTextBoxX"
        Me.UserNameTextBoxX.PreventEnterBeep = True
        Me.UserNameTextBoxX.Size = New System.Drawing.Size(171, 20)
        Me.UserNameTextBoxX.TabIndex = 6
        'PasswortTextBoxX
        Me.PasswortTextBoxX.BackColor = System.Drawing.Color.White
        Me.PasswortTextBoxX.Border.Class = "TextBoxBorder"
        Me.PasswortTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.PasswortTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmtpProfileBindingSource, "Passwort", True))
        Me.PasswortTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.PasswortTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.PasswortTextBoxX.Location = New System.Drawing.Point(345, 74)
        Me.PasswortTextBoxX.Name = "PasswortTextBoxX"
        Me.PasswortTextBoxX.PreventEnterBeep = True
        Me.PasswortTextBoxX.Size = New System.Drawing.Size(171, 20)
        Me.PasswortTextBoxX.TabIndex = 8
        'HostTextBoxX
        Me.HostTextBoxX.BackColor = System.Drawing.Color.White
        Me.HostTextBoxX.Border.Class = "TextBoxBorder"
        Me.HostTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.HostTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmtpProfileBindingSource, "Host", True))
        Me.HostTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.HostTextBoxX.FocusHighlightEnabled = True
        Me.HostTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.HostTextBoxX.Location = New System.Drawing.Point(95, 99)
        Me.HostTextBoxX.Name = "HostTextBoxX"
        Me.HostTextBoxX.PreventEnterBeep = True
        Me.HostTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.HostTextBoxX.TabIndex = 10
        'AbsenderTextBoxX
        Me.AbsenderTextBoxX.BackColor = System.Drawing.Color.White
        Me.AbsenderTextBoxX.Border.Class = "TextBoxBorder"
        Me.AbsenderTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AbsenderTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SmtpProfileBindingSource, "Absender", True))
        Me.AbsenderTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.AbsenderTextBoxX.FocusHighlightEnabled = True
        Me.AbsenderTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.AbsenderTextBoxX.Location = New System.Drawing.Point(95, 151)
        Me.AbsenderTextBoxX.Name = "AbsenderTextBoxX"
        Me.AbsenderTextBoxX.PreventEnterBeep = True
        Me.AbsenderTextBoxX.Size = New System.Drawing.Size(421, 20)
        Me.AbsenderTextBoxX.TabIndex = 14
        'BenutzerTableAdapter
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        'StatusStrip1
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 487)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(818, 22)
        Me.StatusStrip1.TabIndex = 63
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        'FormSMTP
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 509)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.SmtpProfileBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSMTP"
        Me.Text = "SMTP (Mail) Profile"
        CType(Me.SMTPDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmtpProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SmtpProfileBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SmtpProfileBindingNavigator.ResumeLayout(False)
        Me.SmtpProfileBindingNavigator.PerformLayout()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SMTPDataSet As Minezo.SMTPDataSet
    Friend WithEvents SmtpProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SmtpProfileTableAdapter As Minezo.SMTPDataSetTableAdapters.smtpProfileTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.SMTPDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SmtpProfileBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SmtpProfileBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents fuerBenutzer As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents User_IDXComboBoxEx As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents IDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PasswortTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HostTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AbsenderTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Jalnevan32DataSet As Minezo.Jalnevan32DataSet
    Friend WithEvents BenutzerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BenutzerTableAdapter As Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PortTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
End Class
