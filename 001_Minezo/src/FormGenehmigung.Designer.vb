<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGenehmigung
    Inherits System.Windows.Forms.Form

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
        Dim VerordngIDXLabel As System.Windows.Forms.Label
        Dim GenKennzeichenLabel As System.Windows.Forms.Label
        Dim GenDatumLabel As System.Windows.Forms.Label
        Dim GenSchreibenFilePathLabel As System.Windows.Forms.Label
        Dim GenSendeberichtFilePathLabel As System.Windows.Forms.Label
        Dim Reserve1Label As System.Windows.Forms.Label
        Dim Reserve2Label As System.Windows.Forms.Label
        Me.GenehmigungBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.GenehmigungBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IDXTextBox = New System.Windows.Forms.TextBox()
        Me.VerordngIDXTextBox = New System.Windows.Forms.TextBox()
        Me.GenKennzeichenTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GenDatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.GenSchreibenFilePathTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GenSendeberichtFilePathTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Reserve1TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Reserve2TextBox = New System.Windows.Forms.TextBox()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem()
        Me.CheckBoxItemGenehmigung = New DevComponents.DotNetBar.CheckBoxItem()
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem()
        Me.CheckBoxItemGenErteilt = New DevComponents.DotNetBar.CheckBoxItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.GenehmigungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetGenehmigung = New Minezo.DataSetGenehmigung()
        Me.GenehmigungTableAdapter = New Minezo.DataSetGenehmigungTableAdapters.GenehmigungTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSetGenehmigungTableAdapters.TableAdapterManager()
        Me.ButtonXGenCreate = New DevComponents.DotNetBar.ButtonX()
        IDXLabel = New System.Windows.Forms.Label()
        VerordngIDXLabel = New System.Windows.Forms.Label()
        GenKennzeichenLabel = New System.Windows.Forms.Label()
        GenDatumLabel = New System.Windows.Forms.Label()
        GenSchreibenFilePathLabel = New System.Windows.Forms.Label()
        GenSendeberichtFilePathLabel = New System.Windows.Forms.Label()
        Reserve1Label = New System.Windows.Forms.Label()
        Reserve2Label = New System.Windows.Forms.Label()
        CType(Me.GenehmigungBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GenehmigungBindingNavigator.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.GenehmigungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetGenehmigung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IDXLabel
        '
        IDXLabel.AutoSize = True
        IDXLabel.BackColor = System.Drawing.SystemColors.Window
        IDXLabel.Location = New System.Drawing.Point(36, 86)
        IDXLabel.Name = "IDXLabel"
        IDXLabel.Size = New System.Drawing.Size(28, 13)
        IDXLabel.TabIndex = 1
        IDXLabel.Text = "IDX:"
        '
        'VerordngIDXLabel
        '
        VerordngIDXLabel.AutoSize = True
        VerordngIDXLabel.BackColor = System.Drawing.SystemColors.Window
        VerordngIDXLabel.Location = New System.Drawing.Point(21, 44)
        VerordngIDXLabel.Name = "VerordngIDXLabel"
        VerordngIDXLabel.Size = New System.Drawing.Size(89, 13)
        VerordngIDXLabel.TabIndex = 3
        VerordngIDXLabel.Text = "Zur Verordng Nr.:"
        '
        'GenKennzeichenLabel
        '
        GenKennzeichenLabel.AutoSize = True
        GenKennzeichenLabel.BackColor = System.Drawing.SystemColors.Window
        GenKennzeichenLabel.Location = New System.Drawing.Point(14, 48)
        GenKennzeichenLabel.Name = "GenKennzeichenLabel"
        GenKennzeichenLabel.Size = New System.Drawing.Size(146, 13)
        GenKennzeichenLabel.TabIndex = 5
        GenKennzeichenLabel.Text = "Genehmigungs Kennzeichen:"
        '
        'GenDatumLabel
        '
        GenDatumLabel.AutoSize = True
        GenDatumLabel.BackColor = System.Drawing.SystemColors.Window
        GenDatumLabel.Location = New System.Drawing.Point(14, 75)
        GenDatumLabel.Name = "GenDatumLabel"
        GenDatumLabel.Size = New System.Drawing.Size(115, 13)
        GenDatumLabel.TabIndex = 7
        GenDatumLabel.Text = "Genehmigungs Datum:"
        '
        'GenSchreibenFilePathLabel
        '
        GenSchreibenFilePathLabel.AutoSize = True
        GenSchreibenFilePathLabel.BackColor = System.Drawing.SystemColors.Window
        GenSchreibenFilePathLabel.Location = New System.Drawing.Point(21, 78)
        GenSchreibenFilePathLabel.Name = "GenSchreibenFilePathLabel"
        GenSchreibenFilePathLabel.Size = New System.Drawing.Size(127, 13)
        GenSchreibenFilePathLabel.TabIndex = 9
        GenSchreibenFilePathLabel.Text = "Genehmigungsschreigen:"
        '
        'GenSendeberichtFilePathLabel
        '
        GenSendeberichtFilePathLabel.AutoSize = True
        GenSendeberichtFilePathLabel.BackColor = System.Drawing.SystemColors.Window
        GenSendeberichtFilePathLabel.Location = New System.Drawing.Point(21, 178)
        GenSendeberichtFilePathLabel.Name = "GenSendeberichtFilePathLabel"
        GenSendeberichtFilePathLabel.Size = New System.Drawing.Size(73, 13)
        GenSendeberichtFilePathLabel.TabIndex = 11
        GenSendeberichtFilePathLabel.Text = "Sendebericht:"
        '
        'Reserve1Label
        '
        Reserve1Label.AutoSize = True
        Reserve1Label.BackColor = System.Drawing.SystemColors.Window
        Reserve1Label.Location = New System.Drawing.Point(21, 204)
        Reserve1Label.Name = "Reserve1Label"
        Reserve1Label.Size = New System.Drawing.Size(56, 13)
        Reserve1Label.TabIndex = 13
        Reserve1Label.Text = "Reserve1:"
        '
        'Reserve2Label
        '
        Reserve2Label.AutoSize = True
        Reserve2Label.BackColor = System.Drawing.SystemColors.Window
        Reserve2Label.Location = New System.Drawing.Point(21, 230)
        Reserve2Label.Name = "Reserve2Label"
        Reserve2Label.Size = New System.Drawing.Size(56, 13)
        Reserve2Label.TabIndex = 15
        Reserve2Label.Text = "Reserve2:"
        '
        'GenehmigungBindingNavigator
        '
        Me.GenehmigungBindingNavigator.AddNewItem = Nothing
        Me.GenehmigungBindingNavigator.BindingSource = Me.GenehmigungBindingSource
        Me.GenehmigungBindingNavigator.CountItem = Nothing
        Me.GenehmigungBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GenehmigungBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.GenehmigungBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem})
        Me.GenehmigungBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.GenehmigungBindingNavigator.MoveFirstItem = Nothing
        Me.GenehmigungBindingNavigator.MoveLastItem = Nothing
        Me.GenehmigungBindingNavigator.MoveNextItem = Nothing
        Me.GenehmigungBindingNavigator.MovePreviousItem = Nothing
        Me.GenehmigungBindingNavigator.Name = "GenehmigungBindingNavigator"
        Me.GenehmigungBindingNavigator.PositionItem = Nothing
        Me.GenehmigungBindingNavigator.Size = New System.Drawing.Size(668, 25)
        Me.GenehmigungBindingNavigator.TabIndex = 0
        Me.GenehmigungBindingNavigator.Text = "BindingNavigator1"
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
        'GenehmigungBindingNavigatorSaveItem
        '
        Me.GenehmigungBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.GenehmigungBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.GenehmigungBindingNavigatorSaveItem.Name = "GenehmigungBindingNavigatorSaveItem"
        Me.GenehmigungBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.GenehmigungBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'IDXTextBox
        '
        Me.IDXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "IDX", True))
        Me.IDXTextBox.Location = New System.Drawing.Point(182, 83)
        Me.IDXTextBox.Name = "IDXTextBox"
        Me.IDXTextBox.Size = New System.Drawing.Size(130, 20)
        Me.IDXTextBox.TabIndex = 2
        '
        'VerordngIDXTextBox
        '
        Me.VerordngIDXTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "VerordngIDX", True))
        Me.VerordngIDXTextBox.Location = New System.Drawing.Point(167, 41)
        Me.VerordngIDXTextBox.Name = "VerordngIDXTextBox"
        Me.VerordngIDXTextBox.ReadOnly = True
        Me.VerordngIDXTextBox.Size = New System.Drawing.Size(130, 20)
        Me.VerordngIDXTextBox.TabIndex = 4
        '
        'GenKennzeichenTextBoxX
        '
        Me.GenKennzeichenTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GenKennzeichenTextBoxX.Border.Class = "TextBoxBorder"
        Me.GenKennzeichenTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GenKennzeichenTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "GenKennzeichen", True))
        Me.GenKennzeichenTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.GenKennzeichenTextBoxX.FocusHighlightEnabled = True
        Me.GenKennzeichenTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.GenKennzeichenTextBoxX.Location = New System.Drawing.Point(160, 45)
        Me.GenKennzeichenTextBoxX.MaxLength = 20
        Me.GenKennzeichenTextBoxX.Name = "GenKennzeichenTextBoxX"
        Me.GenKennzeichenTextBoxX.PreventEnterBeep = True
        Me.GenKennzeichenTextBoxX.Size = New System.Drawing.Size(130, 20)
        Me.GenKennzeichenTextBoxX.TabIndex = 6
        '
        'GenDatumDateTimePicker
        '
        Me.GenDatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GenehmigungBindingSource, "GenDatum", True))
        Me.GenDatumDateTimePicker.Location = New System.Drawing.Point(160, 71)
        Me.GenDatumDateTimePicker.Name = "GenDatumDateTimePicker"
        Me.GenDatumDateTimePicker.Size = New System.Drawing.Size(130, 20)
        Me.GenDatumDateTimePicker.TabIndex = 8
        '
        'GenSchreibenFilePathTextBoxX
        '
        Me.GenSchreibenFilePathTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GenSchreibenFilePathTextBoxX.Border.Class = "TextBoxBorder"
        Me.GenSchreibenFilePathTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GenSchreibenFilePathTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "GenSchreibenFilePath", True))
        Me.GenSchreibenFilePathTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.GenSchreibenFilePathTextBoxX.FocusHighlightEnabled = True
        Me.GenSchreibenFilePathTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.GenSchreibenFilePathTextBoxX.Location = New System.Drawing.Point(167, 75)
        Me.GenSchreibenFilePathTextBoxX.Name = "GenSchreibenFilePathTextBoxX"
        Me.GenSchreibenFilePathTextBoxX.PreventEnterBeep = True
        Me.GenSchreibenFilePathTextBoxX.Size = New System.Drawing.Size(130, 20)
        Me.GenSchreibenFilePathTextBoxX.TabIndex = 10
        '
        'GenSendeberichtFilePathTextBoxX
        '
        Me.GenSendeberichtFilePathTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GenSendeberichtFilePathTextBoxX.Border.Class = "TextBoxBorder"
        Me.GenSendeberichtFilePathTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GenSendeberichtFilePathTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "GenSendeberichtFilePath", True))
        Me.GenSendeberichtFilePathTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.GenSendeberichtFilePathTextBoxX.FocusHighlightEnabled = True
        Me.GenSendeberichtFilePathTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.GenSendeberichtFilePathTextBoxX.Location = New System.Drawing.Point(167, 175)
        Me.GenSendeberichtFilePathTextBoxX.Name = "GenSendeberichtFilePathTextBoxX"
        Me.GenSendeberichtFilePathTextBoxX.PreventEnterBeep = True
        Me.GenSendeberichtFilePathTextBoxX.Size = New System.Drawing.Size(130, 20)
        Me.GenSendeberichtFilePathTextBoxX.TabIndex = 12
        '
        'Reserve1TextBoxX
        '
        Me.Reserve1TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Reserve1TextBoxX.Border.Class = "TextBoxBorder"
        Me.Reserve1TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Reserve1TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "Reserve1", True))
        Me.Reserve1TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Reserve1TextBoxX.FocusHighlightEnabled = True
        Me.Reserve1TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Reserve1TextBoxX.Location = New System.Drawing.Point(167, 201)
        Me.Reserve1TextBoxX.MaxLength = 50
        Me.Reserve1TextBoxX.Name = "Reserve1TextBoxX"
        Me.Reserve1TextBoxX.PreventEnterBeep = True
        Me.Reserve1TextBoxX.Size = New System.Drawing.Size(130, 20)
        Me.Reserve1TextBoxX.TabIndex = 14
        '
        'Reserve2TextBox
        '
        Me.Reserve2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenehmigungBindingSource, "Reserve2", True))
        Me.Reserve2TextBox.Location = New System.Drawing.Point(167, 227)
        Me.Reserve2TextBox.Name = "Reserve2TextBox"
        Me.Reserve2TextBox.Size = New System.Drawing.Size(130, 20)
        Me.Reserve2TextBox.TabIndex = 16
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        '
        '
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.ButtonXGenCreate)
        Me.ExpandablePanel1.Controls.Add(Me.Reserve2TextBox)
        Me.ExpandablePanel1.Controls.Add(Reserve2Label)
        Me.ExpandablePanel1.Controls.Add(Me.Reserve1TextBoxX)
        Me.ExpandablePanel1.Controls.Add(VerordngIDXLabel)
        Me.ExpandablePanel1.Controls.Add(Reserve1Label)
        Me.ExpandablePanel1.Controls.Add(Me.VerordngIDXTextBox)
        Me.ExpandablePanel1.Controls.Add(Me.GenSendeberichtFilePathTextBoxX)
        Me.ExpandablePanel1.Controls.Add(GenSendeberichtFilePathLabel)
        Me.ExpandablePanel1.Controls.Add(Me.GenSchreibenFilePathTextBoxX)
        Me.ExpandablePanel1.Controls.Add(GenSchreibenFilePathLabel)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(9, 59)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(317, 285)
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
        Me.ExpandablePanel1.TabIndex = 18
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Genehmigungantrag erstellen"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        '
        '
        '
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Me.GenKennzeichenTextBoxX)
        Me.ExpandablePanel2.Controls.Add(Me.GenDatumDateTimePicker)
        Me.ExpandablePanel2.Controls.Add(GenDatumLabel)
        Me.ExpandablePanel2.Controls.Add(GenKennzeichenLabel)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(336, 59)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(317, 285)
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
        Me.ExpandablePanel2.TabIndex = 19
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Genehmigung Eingang/erteilt/abgelehnt"
        '
        'MetroStatusBar1
        '
        '
        '
        '
        Me.MetroStatusBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroStatusBar1.ContainerControlProcessDialogKey = True
        Me.MetroStatusBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.MetroStatusBar1.DragDropSupport = True
        Me.MetroStatusBar1.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroStatusBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1, Me.CheckBoxItemGenehmigung, Me.LabelItem2, Me.CheckBoxItemGenErteilt})
        Me.MetroStatusBar1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.MetroStatusBar1.Location = New System.Drawing.Point(0, 25)
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.Size = New System.Drawing.Size(668, 31)
        Me.MetroStatusBar1.TabIndex = 20
        Me.MetroStatusBar1.Text = "MetroStatusBar1"
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "Verordnung muss genehmigt werden"
        '
        'CheckBoxItemGenehmigung
        '
        Me.CheckBoxItemGenehmigung.Name = "CheckBoxItemGenehmigung"
        '
        'LabelItem2
        '
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = "Genehmigung erteilt"
        '
        'CheckBoxItemGenErteilt
        '
        Me.CheckBoxItemGenErteilt.Name = "CheckBoxItemGenErteilt"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 356)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(668, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripButton1.Image = My.Resources.Resources.addition2
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(134, 22)
        Me.ToolStripButton1.Text = "Neue Genehmigung"
        '
        'GenehmigungBindingSource
        '
        Me.GenehmigungBindingSource.DataMember = "Genehmigung"
        Me.GenehmigungBindingSource.DataSource = Me.DataSetGenehmigung
        '
        'DataSetGenehmigung
        '
        Me.DataSetGenehmigung.DataSetName = "DataSetGenehmigung"
        Me.DataSetGenehmigung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GenehmigungTableAdapter
        '
        Me.GenehmigungTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.GenehmigungTableAdapter = Me.GenehmigungTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSetGenehmigungTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ButtonXGenCreate
        '
        Me.ButtonXGenCreate.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXGenCreate.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXGenCreate.Location = New System.Drawing.Point(73, 106)
        Me.ButtonXGenCreate.Name = "ButtonXGenCreate"
        Me.ButtonXGenCreate.Size = New System.Drawing.Size(224, 23)
        Me.ButtonXGenCreate.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXGenCreate.TabIndex = 17
        Me.ButtonXGenCreate.Text = "Genehmigungsschreiben erzeugen"
        '
        'FormGenehmigung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(668, 378)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.GenehmigungBindingNavigator)
        Me.Controls.Add(Me.IDXTextBox)
        Me.Controls.Add(IDXLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormGenehmigung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Genehmigung"
        CType(Me.GenehmigungBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GenehmigungBindingNavigator.ResumeLayout(False)
        Me.GenehmigungBindingNavigator.PerformLayout()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.GenehmigungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetGenehmigung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSetGenehmigung As Minezo.DataSetGenehmigung
    Friend WithEvents GenehmigungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GenehmigungTableAdapter As Minezo.DataSetGenehmigungTableAdapters.GenehmigungTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.DataSetGenehmigungTableAdapters.TableAdapterManager
    Friend WithEvents GenehmigungBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents GenehmigungBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VerordngIDXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenKennzeichenTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GenDatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents GenSchreibenFilePathTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GenSendeberichtFilePathTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Reserve1TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Reserve2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemGenehmigung As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemGenErteilt As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonXGenCreate As DevComponents.DotNetBar.ButtonX
End Class
