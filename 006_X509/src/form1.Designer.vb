<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxUser = New System.Windows.Forms.ComboBox
        Me.TextBoxXUserIK = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxXPw2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxXPw1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxXHash = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxXOrganisation = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxXPraxisbezeichnung = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxXIKNummer = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxXAnsprechpartner = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxXLandeskennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator5 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX4.Location = New System.Drawing.Point(12, 145)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(131, 35)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 3
        Me.ButtonX4.Text = "Einlesen..."
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX5.Location = New System.Drawing.Point(12, 195)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(173, 35)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 4
        Me.ButtonX5.Text = "Zertifikate importieren"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.Size = New System.Drawing.Size(936, 159)
        Me.SuperGridControl1.TabIndex = 5
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn1.HeaderText = "Zertifikatsinhaber"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.HeaderText = "Alias (IK)"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn3.HeaderText = "Ansprechpartner"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn4.HeaderText = "gültig bis"
        Me.GridColumn4.Name = "GridColumn4"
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
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.TabControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.SuperGridControl1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(936, 550)
        Me.CollapsibleSplitContainer1.SplitterDistance = 371
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 6
        '
        'TabControl1
        '
        Me.TabControl1.BackColor = System.Drawing.Color.White
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ForeColor = System.Drawing.Color.Black
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 2
        Me.TabControl1.Size = New System.Drawing.Size(936, 371)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Metro
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Text = "Öffentliche Zertifikate importieren"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.RichTextBox3)
        Me.TabControlPanel3.Controls.Add(Me.Label3)
        Me.TabControlPanel3.Controls.Add(Me.ComboBoxUser)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXUserIK)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXPw2)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXPw1)
        Me.TabControlPanel3.Controls.Add(Me.Label12)
        Me.TabControlPanel3.Controls.Add(Me.ButtonX7)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXHash)
        Me.TabControlPanel3.Controls.Add(Me.Label9)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXOrganisation)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXPraxisbezeichnung)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXIKNummer)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXAnsprechpartner)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxXLandeskennzeichen)
        Me.TabControlPanel3.Controls.Add(Me.Label6)
        Me.TabControlPanel3.Controls.Add(Me.Label5)
        Me.TabControlPanel3.Controls.Add(Me.Label4)
        Me.TabControlPanel3.Controls.Add(Me.Label2)
        Me.TabControlPanel3.Controls.Add(Me.Label1)
        Me.TabControlPanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(936, 344)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Bottom Or DevComponents.DotNetBar.eBorderSide.Left) _
                    Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 3
        Me.TabControlPanel3.TabItem = Me.TabItem3
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(490, 19)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Size = New System.Drawing.Size(424, 259)
        Me.RichTextBox3.TabIndex = 67
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(28, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Mandant/Therapeut"
        '
        'ComboBoxUser
        '
        Me.ComboBoxUser.FormattingEnabled = True
        Me.ComboBoxUser.Location = New System.Drawing.Point(137, 24)
        Me.ComboBoxUser.Name = "ComboBoxUser"
        Me.ComboBoxUser.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxUser.TabIndex = 64
        '
        'TextBoxXUserIK
        '
        Me.TextBoxXUserIK.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXUserIK.Border.Class = "TextBoxBorder"
        Me.TextBoxXUserIK.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXUserIK.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXUserIK.Enabled = False
        Me.TextBoxXUserIK.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXUserIK.Location = New System.Drawing.Point(319, 24)
        Me.TextBoxXUserIK.Name = "TextBoxXUserIK"
        Me.TextBoxXUserIK.PreventEnterBeep = True
        Me.TextBoxXUserIK.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxXUserIK.TabIndex = 65
        Me.SuperValidator1.SetValidator1(Me.TextBoxXUserIK, Me.RequiredFieldValidator3)
        '
        'TextBoxXPw2
        '
        Me.TextBoxXPw2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPw2.Border.Class = "TextBoxBorder"
        Me.TextBoxXPw2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPw2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPw2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPw2.Location = New System.Drawing.Point(328, 211)
        Me.TextBoxXPw2.Name = "TextBoxXPw2"
        Me.TextBoxXPw2.PreventEnterBeep = True
        Me.TextBoxXPw2.Size = New System.Drawing.Size(141, 20)
        Me.TextBoxXPw2.TabIndex = 62
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPw2, Me.RequiredFieldValidator2)
        '
        'TextBoxXPw1
        '
        Me.TextBoxXPw1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPw1.Border.Class = "TextBoxBorder"
        Me.TextBoxXPw1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPw1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPw1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPw1.Location = New System.Drawing.Point(182, 211)
        Me.TextBoxXPw1.Name = "TextBoxXPw1"
        Me.TextBoxXPw1.PreventEnterBeep = True
        Me.TextBoxXPw1.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxXPw1.TabIndex = 61
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPw1, Me.RequiredFieldValidator1)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(28, 213)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(139, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Passwort (bitte wiederholen)"
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX7.Location = New System.Drawing.Point(516, 295)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(145, 23)
        Me.ButtonX7.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX7.TabIndex = 58
        Me.ButtonX7.Text = "Anfrage erstellen"
        '
        'TextBoxXHash
        '
        Me.TextBoxXHash.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXHash.Border.Class = "TextBoxBorder"
        Me.TextBoxXHash.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHash.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHash.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHash.Location = New System.Drawing.Point(31, 258)
        Me.TextBoxXHash.Name = "TextBoxXHash"
        Me.TextBoxXHash.PreventEnterBeep = True
        Me.TextBoxXHash.Size = New System.Drawing.Size(438, 20)
        Me.TextBoxXHash.TabIndex = 57
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(28, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 13)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Fingerprint Hash-Code"
        '
        'TextBoxXOrganisation
        '
        Me.TextBoxXOrganisation.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXOrganisation.Border.Class = "TextBoxBorder"
        Me.TextBoxXOrganisation.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXOrganisation.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXOrganisation.Enabled = False
        Me.TextBoxXOrganisation.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXOrganisation.Location = New System.Drawing.Point(182, 107)
        Me.TextBoxXOrganisation.Name = "TextBoxXOrganisation"
        Me.TextBoxXOrganisation.PreventEnterBeep = True
        Me.TextBoxXOrganisation.Size = New System.Drawing.Size(287, 20)
        Me.TextBoxXOrganisation.TabIndex = 50
        Me.TextBoxXOrganisation.Text = "ITSG TrustCenter fuer sonstige Leistungserbringer"
        '
        'TextBoxXPraxisbezeichnung
        '
        Me.TextBoxXPraxisbezeichnung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPraxisbezeichnung.Border.Class = "TextBoxBorder"
        Me.TextBoxXPraxisbezeichnung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPraxisbezeichnung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPraxisbezeichnung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPraxisbezeichnung.Location = New System.Drawing.Point(182, 133)
        Me.TextBoxXPraxisbezeichnung.Name = "TextBoxXPraxisbezeichnung"
        Me.TextBoxXPraxisbezeichnung.PreventEnterBeep = True
        Me.TextBoxXPraxisbezeichnung.Size = New System.Drawing.Size(287, 20)
        Me.TextBoxXPraxisbezeichnung.TabIndex = 49
        Me.TextBoxXPraxisbezeichnung.Text = "Eine Praxis"
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPraxisbezeichnung, Me.RequiredFieldValidator4)
        '
        'TextBoxXIKNummer
        '
        Me.TextBoxXIKNummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIKNummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKNummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIKNummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIKNummer.Enabled = False
        Me.TextBoxXIKNummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIKNummer.Location = New System.Drawing.Point(182, 159)
        Me.TextBoxXIKNummer.Name = "TextBoxXIKNummer"
        Me.TextBoxXIKNummer.PreventEnterBeep = True
        Me.TextBoxXIKNummer.Size = New System.Drawing.Size(156, 20)
        Me.TextBoxXIKNummer.TabIndex = 48
        Me.SuperValidator1.SetValidator1(Me.TextBoxXIKNummer, Me.RequiredFieldValidator5)
        '
        'TextBoxXAnsprechpartner
        '
        Me.TextBoxXAnsprechpartner.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXAnsprechpartner.Border.Class = "TextBoxBorder"
        Me.TextBoxXAnsprechpartner.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAnsprechpartner.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXAnsprechpartner.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXAnsprechpartner.Location = New System.Drawing.Point(182, 185)
        Me.TextBoxXAnsprechpartner.Name = "TextBoxXAnsprechpartner"
        Me.TextBoxXAnsprechpartner.PreventEnterBeep = True
        Me.TextBoxXAnsprechpartner.Size = New System.Drawing.Size(287, 20)
        Me.TextBoxXAnsprechpartner.TabIndex = 47
        Me.TextBoxXAnsprechpartner.Text = "Eine Person"
        Me.SuperValidator1.SetValidator1(Me.TextBoxXAnsprechpartner, Me.RequiredFieldValidator6)
        '
        'TextBoxXLandeskennzeichen
        '
        Me.TextBoxXLandeskennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXLandeskennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXLandeskennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXLandeskennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXLandeskennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXLandeskennzeichen.Location = New System.Drawing.Point(182, 81)
        Me.TextBoxXLandeskennzeichen.Name = "TextBoxXLandeskennzeichen"
        Me.TextBoxXLandeskennzeichen.PreventEnterBeep = True
        Me.TextBoxXLandeskennzeichen.Size = New System.Drawing.Size(63, 20)
        Me.TextBoxXLandeskennzeichen.TabIndex = 46
        Me.TextBoxXLandeskennzeichen.Text = "DE"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Ansprechpartner"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "IK Nummer"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Praxisbezeichnung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Organisation"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(28, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Landeskennzeichen"
        '
        'TabItem3
        '
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "Zertifizierungsantrag erstellen"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.RichTextBox2)
        Me.TabControlPanel1.Controls.Add(Me.ButtonX5)
        Me.TabControlPanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(936, 344)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Bottom Or DevComponents.DotNetBar.eBorderSide.Left) _
                    Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(12, 16)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(490, 160)
        Me.RichTextBox2.TabIndex = 5
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "Öffentlichen Zertifikate importieren"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.RichTextBox1)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX4)
        Me.TabControlPanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 27)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(936, 344)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Bottom Or DevComponents.DotNetBar.eBorderSide.Left) _
                    Or DevComponents.DotNetBar.eBorderSide.Right), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 16)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(490, 123)
        Me.RichTextBox1.TabIndex = 4
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "Zertifizierungsantwort einlesen..."
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 550)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Schlüsselverwaltung"
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel3.PerformLayout()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TextBoxXPw2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPw1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonX7 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxXHash As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXOrganisation As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPraxisbezeichnung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXIKNummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXAnsprechpartner As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXLandeskennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUser As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxXUserIK As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator5 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator6 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox

End Class
