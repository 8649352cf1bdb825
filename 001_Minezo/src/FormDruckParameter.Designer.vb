<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDruckParameter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDruckParameter))
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonXHMV14Test = New DevComponents.DotNetBar.ButtonX()
        Me.IntegerInputHMV14BarcodeX = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV14BarcodeY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV14TaxierungY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV14TaxierungX = New DevComponents.Editors.IntegerInput()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonXHMV18Test = New DevComponents.DotNetBar.ButtonX()
        Me.IntegerInputHMV18BarcodeX = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV18BarcodeY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV18TaxierungY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV18TaxierungX = New DevComponents.Editors.IntegerInput()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonXHMV13Test = New DevComponents.DotNetBar.ButtonX()
        Me.IntegerInputHMV13BarcodeX = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV13BarcodeY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV13TaxierungY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputHMV13TaxierungX = New DevComponents.Editors.IntegerInput()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ExpandablePanel4 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonXHMVPrivatTest = New DevComponents.DotNetBar.ButtonX()
        Me.IntegerInputPrivatCodeX = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputPrivatCodeY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputPrivatTaxY = New DevComponents.Editors.IntegerInput()
        Me.IntegerInputPrivatTaxX = New DevComponents.Editors.IntegerInput()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ExpandablePanel3.SuspendLayout()
        CType(Me.IntegerInputHMV14BarcodeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV14BarcodeY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV14TaxierungY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV14TaxierungX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel1.SuspendLayout()
        CType(Me.IntegerInputHMV18BarcodeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV18BarcodeY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV18TaxierungY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV18TaxierungX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel2.SuspendLayout()
        CType(Me.IntegerInputHMV13BarcodeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV13BarcodeY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV13TaxierungY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputHMV13TaxierungX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpandablePanel4.SuspendLayout()
        CType(Me.IntegerInputPrivatCodeX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputPrivatCodeY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputPrivatTaxY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputPrivatTaxX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AutoScroll = True
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.ButtonXHMV14Test)
        Me.ExpandablePanel3.Controls.Add(Me.IntegerInputHMV14BarcodeX)
        Me.ExpandablePanel3.Controls.Add(Me.IntegerInputHMV14BarcodeY)
        Me.ExpandablePanel3.Controls.Add(Me.IntegerInputHMV14TaxierungY)
        Me.ExpandablePanel3.Controls.Add(Me.IntegerInputHMV14TaxierungX)
        Me.ExpandablePanel3.Controls.Add(Me.Label4)
        Me.ExpandablePanel3.Controls.Add(Me.Label3)
        Me.ExpandablePanel3.Controls.Add(Me.Label2)
        Me.ExpandablePanel3.Controls.Add(Me.Label1)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(9, 9)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(327, 179)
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
        Me.ExpandablePanel3.TabIndex = 3
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "HMV 14 (Stimm-,Sprech- und Sprachtherapie)"
        '
        'ButtonXHMV14Test
        '
        Me.ButtonXHMV14Test.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXHMV14Test.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXHMV14Test.Location = New System.Drawing.Point(174, 144)
        Me.ButtonXHMV14Test.Name = "ButtonXHMV14Test"
        Me.ButtonXHMV14Test.Size = New System.Drawing.Size(80, 23)
        Me.ButtonXHMV14Test.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXHMV14Test.TabIndex = 9
        Me.ButtonXHMV14Test.Text = "Testdruck"
        '
        'IntegerInputHMV14BarcodeX
        '
        '
        '
        '
        Me.IntegerInputHMV14BarcodeX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV14BarcodeX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV14BarcodeX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV14BarcodeX.Location = New System.Drawing.Point(174, 92)
        Me.IntegerInputHMV14BarcodeX.Name = "IntegerInputHMV14BarcodeX"
        Me.IntegerInputHMV14BarcodeX.ShowUpDown = True
        Me.IntegerInputHMV14BarcodeX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV14BarcodeX.TabIndex = 8
        '
        'IntegerInputHMV14BarcodeY
        '
        '
        '
        '
        Me.IntegerInputHMV14BarcodeY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV14BarcodeY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV14BarcodeY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV14BarcodeY.Location = New System.Drawing.Point(174, 118)
        Me.IntegerInputHMV14BarcodeY.Name = "IntegerInputHMV14BarcodeY"
        Me.IntegerInputHMV14BarcodeY.ShowUpDown = True
        Me.IntegerInputHMV14BarcodeY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV14BarcodeY.TabIndex = 7
        '
        'IntegerInputHMV14TaxierungY
        '
        '
        '
        '
        Me.IntegerInputHMV14TaxierungY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV14TaxierungY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV14TaxierungY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV14TaxierungY.Location = New System.Drawing.Point(174, 66)
        Me.IntegerInputHMV14TaxierungY.Name = "IntegerInputHMV14TaxierungY"
        Me.IntegerInputHMV14TaxierungY.ShowUpDown = True
        Me.IntegerInputHMV14TaxierungY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV14TaxierungY.TabIndex = 6
        '
        'IntegerInputHMV14TaxierungX
        '
        '
        '
        '
        Me.IntegerInputHMV14TaxierungX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV14TaxierungX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV14TaxierungX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV14TaxierungX.Location = New System.Drawing.Point(174, 40)
        Me.IntegerInputHMV14TaxierungX.Name = "IntegerInputHMV14TaxierungX"
        Me.IntegerInputHMV14TaxierungX.ShowUpDown = True
        Me.IntegerInputHMV14TaxierungX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV14TaxierungX.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Window
        Me.Label4.Location = New System.Drawing.Point(14, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(154, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Taxierungsfeld Y Verschiebung"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(14, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Barcode X Verschiebung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(14, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Barcode Y Verschiebung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(14, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Taxierungsfeld X Verschiebung"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.hmv18_mit_pfeil_Kopie
        Me.PictureBox1.Location = New System.Drawing.Point(353, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(380, 520)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.ButtonXHMV18Test)
        Me.ExpandablePanel1.Controls.Add(Me.IntegerInputHMV18BarcodeX)
        Me.ExpandablePanel1.Controls.Add(Me.IntegerInputHMV18BarcodeY)
        Me.ExpandablePanel1.Controls.Add(Me.IntegerInputHMV18TaxierungY)
        Me.ExpandablePanel1.Controls.Add(Me.IntegerInputHMV18TaxierungX)
        Me.ExpandablePanel1.Controls.Add(Me.Label5)
        Me.ExpandablePanel1.Controls.Add(Me.Label6)
        Me.ExpandablePanel1.Controls.Add(Me.Label7)
        Me.ExpandablePanel1.Controls.Add(Me.Label8)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(9, 200)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(327, 179)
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
        Me.ExpandablePanel1.TabIndex = 10
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "HMV 18 (Ergotherapie)"
        '
        'ButtonXHMV18Test
        '
        Me.ButtonXHMV18Test.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXHMV18Test.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXHMV18Test.Location = New System.Drawing.Point(174, 144)
        Me.ButtonXHMV18Test.Name = "ButtonXHMV18Test"
        Me.ButtonXHMV18Test.Size = New System.Drawing.Size(80, 23)
        Me.ButtonXHMV18Test.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXHMV18Test.TabIndex = 9
        Me.ButtonXHMV18Test.Text = "Testdruck"
        '
        'IntegerInputHMV18BarcodeX
        '
        '
        '
        '
        Me.IntegerInputHMV18BarcodeX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV18BarcodeX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV18BarcodeX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV18BarcodeX.Location = New System.Drawing.Point(174, 92)
        Me.IntegerInputHMV18BarcodeX.Name = "IntegerInputHMV18BarcodeX"
        Me.IntegerInputHMV18BarcodeX.ShowUpDown = True
        Me.IntegerInputHMV18BarcodeX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV18BarcodeX.TabIndex = 8
        '
        'IntegerInputHMV18BarcodeY
        '
        '
        '
        '
        Me.IntegerInputHMV18BarcodeY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV18BarcodeY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV18BarcodeY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV18BarcodeY.Location = New System.Drawing.Point(174, 118)
        Me.IntegerInputHMV18BarcodeY.Name = "IntegerInputHMV18BarcodeY"
        Me.IntegerInputHMV18BarcodeY.ShowUpDown = True
        Me.IntegerInputHMV18BarcodeY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV18BarcodeY.TabIndex = 7
        '
        'IntegerInputHMV18TaxierungY
        '
        '
        '
        '
        Me.IntegerInputHMV18TaxierungY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV18TaxierungY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV18TaxierungY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV18TaxierungY.Location = New System.Drawing.Point(174, 66)
        Me.IntegerInputHMV18TaxierungY.Name = "IntegerInputHMV18TaxierungY"
        Me.IntegerInputHMV18TaxierungY.ShowUpDown = True
        Me.IntegerInputHMV18TaxierungY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV18TaxierungY.TabIndex = 6
        '
        'IntegerInputHMV18TaxierungX
        '
        '
        '
        '
        Me.IntegerInputHMV18TaxierungX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV18TaxierungX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV18TaxierungX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV18TaxierungX.Location = New System.Drawing.Point(174, 40)
        Me.IntegerInputHMV18TaxierungX.Name = "IntegerInputHMV18TaxierungX"
        Me.IntegerInputHMV18TaxierungX.ShowUpDown = True
        Me.IntegerInputHMV18TaxierungX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV18TaxierungX.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(14, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Taxierungsfeld Y Verschiebung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(14, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(125, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Barcode X Verschiebung"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Window
        Me.Label7.Location = New System.Drawing.Point(14, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Barcode Y Verschiebung"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.Location = New System.Drawing.Point(14, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Taxierungsfeld X Verschiebung"
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Me.ButtonXHMV13Test)
        Me.ExpandablePanel2.Controls.Add(Me.IntegerInputHMV13BarcodeX)
        Me.ExpandablePanel2.Controls.Add(Me.IntegerInputHMV13BarcodeY)
        Me.ExpandablePanel2.Controls.Add(Me.IntegerInputHMV13TaxierungY)
        Me.ExpandablePanel2.Controls.Add(Me.IntegerInputHMV13TaxierungX)
        Me.ExpandablePanel2.Controls.Add(Me.Label9)
        Me.ExpandablePanel2.Controls.Add(Me.Label10)
        Me.ExpandablePanel2.Controls.Add(Me.Label11)
        Me.ExpandablePanel2.Controls.Add(Me.Label12)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(9, 393)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(327, 179)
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
        Me.ExpandablePanel2.TabIndex = 11
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "HMV 13 (Physiotherapie, Pfologie)"
        '
        'ButtonXHMV13Test
        '
        Me.ButtonXHMV13Test.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXHMV13Test.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXHMV13Test.Location = New System.Drawing.Point(174, 144)
        Me.ButtonXHMV13Test.Name = "ButtonXHMV13Test"
        Me.ButtonXHMV13Test.Size = New System.Drawing.Size(80, 23)
        Me.ButtonXHMV13Test.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXHMV13Test.TabIndex = 9
        Me.ButtonXHMV13Test.Text = "Testdruck"
        '
        'IntegerInputHMV13BarcodeX
        '
        '
        '
        '
        Me.IntegerInputHMV13BarcodeX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV13BarcodeX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV13BarcodeX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV13BarcodeX.Location = New System.Drawing.Point(174, 92)
        Me.IntegerInputHMV13BarcodeX.Name = "IntegerInputHMV13BarcodeX"
        Me.IntegerInputHMV13BarcodeX.ShowUpDown = True
        Me.IntegerInputHMV13BarcodeX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV13BarcodeX.TabIndex = 8
        '
        'IntegerInputHMV13BarcodeY
        '
        '
        '
        '
        Me.IntegerInputHMV13BarcodeY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV13BarcodeY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV13BarcodeY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV13BarcodeY.Location = New System.Drawing.Point(174, 118)
        Me.IntegerInputHMV13BarcodeY.Name = "IntegerInputHMV13BarcodeY"
        Me.IntegerInputHMV13BarcodeY.ShowUpDown = True
        Me.IntegerInputHMV13BarcodeY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV13BarcodeY.TabIndex = 7
        '
        'IntegerInputHMV13TaxierungY
        '
        '
        '
        '
        Me.IntegerInputHMV13TaxierungY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV13TaxierungY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV13TaxierungY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV13TaxierungY.Location = New System.Drawing.Point(174, 66)
        Me.IntegerInputHMV13TaxierungY.Name = "IntegerInputHMV13TaxierungY"
        Me.IntegerInputHMV13TaxierungY.ShowUpDown = True
        Me.IntegerInputHMV13TaxierungY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV13TaxierungY.TabIndex = 6
        '
        'IntegerInputHMV13TaxierungX
        '
        '
        '
        '
        Me.IntegerInputHMV13TaxierungX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputHMV13TaxierungX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputHMV13TaxierungX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputHMV13TaxierungX.Location = New System.Drawing.Point(174, 40)
        Me.IntegerInputHMV13TaxierungX.Name = "IntegerInputHMV13TaxierungX"
        Me.IntegerInputHMV13TaxierungX.ShowUpDown = True
        Me.IntegerInputHMV13TaxierungX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputHMV13TaxierungX.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Window
        Me.Label9.Location = New System.Drawing.Point(14, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Taxierungsfeld Y Verschiebung"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Window
        Me.Label10.Location = New System.Drawing.Point(14, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(125, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Barcode X Verschiebung"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Window
        Me.Label11.Location = New System.Drawing.Point(14, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Barcode Y Verschiebung"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Window
        Me.Label12.Location = New System.Drawing.Point(14, 43)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Taxierungsfeld X Verschiebung"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(604, 537)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(132, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 12
        Me.ButtonX3.Text = "Einstellungen speichern"
        '
        'ExpandablePanel4
        '
        Me.ExpandablePanel4.AutoScroll = True
        Me.ExpandablePanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel4.Controls.Add(Me.ButtonXHMVPrivatTest)
        Me.ExpandablePanel4.Controls.Add(Me.IntegerInputPrivatCodeX)
        Me.ExpandablePanel4.Controls.Add(Me.IntegerInputPrivatCodeY)
        Me.ExpandablePanel4.Controls.Add(Me.IntegerInputPrivatTaxY)
        Me.ExpandablePanel4.Controls.Add(Me.IntegerInputPrivatTaxX)
        Me.ExpandablePanel4.Controls.Add(Me.Label13)
        Me.ExpandablePanel4.Controls.Add(Me.Label14)
        Me.ExpandablePanel4.Controls.Add(Me.Label15)
        Me.ExpandablePanel4.Controls.Add(Me.Label16)
        Me.ExpandablePanel4.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel4.ExpandButtonVisible = False
        Me.ExpandablePanel4.HideControlsWhenCollapsed = True
        Me.ExpandablePanel4.Location = New System.Drawing.Point(9, 586)
        Me.ExpandablePanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel4.Name = "ExpandablePanel4"
        Me.ExpandablePanel4.Size = New System.Drawing.Size(327, 179)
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
        Me.ExpandablePanel4.TabIndex = 13
        Me.ExpandablePanel4.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel4.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel4.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel4.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel4.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel4.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel4.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel4.TitleText = "Privatverordnung"
        '
        'ButtonXHMVPrivatTest
        '
        Me.ButtonXHMVPrivatTest.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXHMVPrivatTest.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXHMVPrivatTest.Location = New System.Drawing.Point(174, 144)
        Me.ButtonXHMVPrivatTest.Name = "ButtonXHMVPrivatTest"
        Me.ButtonXHMVPrivatTest.Size = New System.Drawing.Size(80, 23)
        Me.ButtonXHMVPrivatTest.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXHMVPrivatTest.TabIndex = 9
        Me.ButtonXHMVPrivatTest.Text = "Testdruck"
        '
        'IntegerInputPrivatCodeX
        '
        '
        '
        '
        Me.IntegerInputPrivatCodeX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputPrivatCodeX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputPrivatCodeX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputPrivatCodeX.Location = New System.Drawing.Point(174, 92)
        Me.IntegerInputPrivatCodeX.Name = "IntegerInputPrivatCodeX"
        Me.IntegerInputPrivatCodeX.ShowUpDown = True
        Me.IntegerInputPrivatCodeX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputPrivatCodeX.TabIndex = 8
        '
        'IntegerInputPrivatCodeY
        '
        '
        '
        '
        Me.IntegerInputPrivatCodeY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputPrivatCodeY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputPrivatCodeY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputPrivatCodeY.Location = New System.Drawing.Point(174, 118)
        Me.IntegerInputPrivatCodeY.Name = "IntegerInputPrivatCodeY"
        Me.IntegerInputPrivatCodeY.ShowUpDown = True
        Me.IntegerInputPrivatCodeY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputPrivatCodeY.TabIndex = 7
        '
        'IntegerInputPrivatTaxY
        '
        '
        '
        '
        Me.IntegerInputPrivatTaxY.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputPrivatTaxY.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputPrivatTaxY.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputPrivatTaxY.Location = New System.Drawing.Point(174, 66)
        Me.IntegerInputPrivatTaxY.Name = "IntegerInputPrivatTaxY"
        Me.IntegerInputPrivatTaxY.ShowUpDown = True
        Me.IntegerInputPrivatTaxY.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputPrivatTaxY.TabIndex = 6
        '
        'IntegerInputPrivatTaxX
        '
        '
        '
        '
        Me.IntegerInputPrivatTaxX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputPrivatTaxX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputPrivatTaxX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputPrivatTaxX.Location = New System.Drawing.Point(174, 40)
        Me.IntegerInputPrivatTaxX.Name = "IntegerInputPrivatTaxX"
        Me.IntegerInputPrivatTaxX.ShowUpDown = True
        Me.IntegerInputPrivatTaxX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputPrivatTaxX.TabIndex = 5
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.Location = New System.Drawing.Point(14, 69)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(154, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Taxierungsfeld Y Verschiebung"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.Location = New System.Drawing.Point(14, 95)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(125, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Barcode X Verschiebung"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Window
        Me.Label15.Location = New System.Drawing.Point(14, 121)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Barcode Y Verschiebung"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Window
        Me.Label16.Location = New System.Drawing.Point(14, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(154, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Taxierungsfeld X Verschiebung"
        '
        'FormDruckParameter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 769)
        Me.Controls.Add(Me.ExpandablePanel4)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ExpandablePanel3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDruckParameter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Druckerparameter"
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
        CType(Me.IntegerInputHMV14BarcodeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV14BarcodeY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV14TaxierungY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV14TaxierungX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        CType(Me.IntegerInputHMV18BarcodeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV18BarcodeY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV18TaxierungY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV18TaxierungX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel2.PerformLayout()
        CType(Me.IntegerInputHMV13BarcodeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV13BarcodeY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV13TaxierungY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputHMV13TaxierungX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpandablePanel4.ResumeLayout(False)
        Me.ExpandablePanel4.PerformLayout()
        CType(Me.IntegerInputPrivatCodeX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputPrivatCodeY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputPrivatTaxY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputPrivatTaxX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ExpandablePanel3 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ButtonXHMV14Test As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IntegerInputHMV14BarcodeX As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV14BarcodeY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV14TaxierungY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV14TaxierungX As DevComponents.Editors.IntegerInput
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ButtonXHMV18Test As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IntegerInputHMV18BarcodeX As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV18BarcodeY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV18TaxierungY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV18TaxierungX As DevComponents.Editors.IntegerInput
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ButtonXHMV13Test As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IntegerInputHMV13BarcodeX As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV13BarcodeY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV13TaxierungY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputHMV13TaxierungX As DevComponents.Editors.IntegerInput
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ExpandablePanel4 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ButtonXHMVPrivatTest As DevComponents.DotNetBar.ButtonX
    Friend WithEvents IntegerInputPrivatCodeX As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputPrivatCodeY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputPrivatTaxY As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInputPrivatTaxX As DevComponents.Editors.IntegerInput
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
