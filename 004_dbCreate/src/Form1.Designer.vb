<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ButtonXErzeugen = New DevComponents.DotNetBar.ButtonX()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ButtonXDeleteDB = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TextBoxX4Msg = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1Testen = New DevComponents.DotNetBar.ButtonX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxXPass = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxX1UserID = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX3DB = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX1Host = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxXAblageTemplates = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBoxXDrabenorInstallpath = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonXInstall = New DevComponents.DotNetBar.ButtonX()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBoxLoeschenBestaetigen = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxXPasswort = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXDatenpfad = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXHost = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxTemplate = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXServer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXUser = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.TextBoxXConnString = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxVerschluesseltSpeichern = New System.Windows.Forms.CheckBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonX2Speichern = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxXJalnevanConfigFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SuperValidatorTemplates = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Geben Sie einen Ablageort für die Beispieltemplates ein")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Geben Sie das Installationsverzeichnis von Jalnevan ein")
        Me.ErrorProviderTemplates = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.HighlighterTemplates = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxX1Dateiname = New DevComponents.DotNetBar.Controls.TextBoxX()
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuperTabControl1.SuspendLayout()
        Me.SuperTabControlPanel3.SuspendLayout()
        Me.SuperTabControlPanel1.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.SuperTabControlPanel2.SuspendLayout()
        CType(Me.ErrorProviderTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonXErzeugen
        '
        Me.ButtonXErzeugen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXErzeugen.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonXErzeugen.Location = New System.Drawing.Point(23, 222)
        Me.ButtonXErzeugen.Name = "ButtonXErzeugen"
        Me.ButtonXErzeugen.Size = New System.Drawing.Size(440, 28)
        Me.ButtonXErzeugen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXErzeugen.TabIndex = 2
        Me.ButtonXErzeugen.Text = "ALGE Datenbank erzeugen"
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
        'ButtonXDeleteDB
        '
        Me.ButtonXDeleteDB.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXDeleteDB.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonXDeleteDB.Location = New System.Drawing.Point(20, 192)
        Me.ButtonXDeleteDB.Name = "ButtonXDeleteDB"
        Me.ButtonXDeleteDB.Size = New System.Drawing.Size(279, 28)
        Me.ButtonXDeleteDB.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXDeleteDB.TabIndex = 3
        Me.ButtonXDeleteDB.Text = "ALGE Datenbank endgültig löschen"
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.SuperTabControl1.BackColor = System.Drawing.Color.White
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperTabControl1.Location = New System.Drawing.Point(0, 167)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 1
        Me.SuperTabControl1.Size = New System.Drawing.Size(935, 412)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 10
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3})
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.Office2010BackstageBlue
        Me.SuperTabControl1.Text = "Datenbank Konnektivität herstellen"
        '
        'SuperTabControlPanel3
        '
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxX4Msg)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX1Testen)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label5)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label4)
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxXPass)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label3)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label1)
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxX1UserID)
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxX3DB)
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxX1Host)
        Me.SuperTabControlPanel3.Controls.Add(Me.RichTextBox4)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label16)
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxXAblageTemplates)
        Me.SuperTabControlPanel3.Controls.Add(Me.Label15)
        Me.SuperTabControlPanel3.Controls.Add(Me.TextBoxXDrabenorInstallpath)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonXInstall)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.Size = New System.Drawing.Size(935, 387)
        Me.SuperTabControlPanel3.TabIndex = 0
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        '
        'TextBoxX4Msg
        '
        Me.TextBoxX4Msg.BackColor = System.Drawing.Color.White
        Me.TextBoxX4Msg.Border.Class = "TextBoxBorder"
        Me.TextBoxX4Msg.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX4Msg.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX4Msg.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX4Msg.Location = New System.Drawing.Point(21, 174)
        Me.TextBoxX4Msg.Multiline = True
        Me.TextBoxX4Msg.Name = "TextBoxX4Msg"
        Me.TextBoxX4Msg.PreventEnterBeep = True
        Me.TextBoxX4Msg.Size = New System.Drawing.Size(391, 64)
        Me.TextBoxX4Msg.TabIndex = 45
        '
        'ButtonX1Testen
        '
        Me.ButtonX1Testen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1Testen.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX1Testen.Location = New System.Drawing.Point(21, 244)
        Me.ButtonX1Testen.Name = "ButtonX1Testen"
        Me.ButtonX1Testen.Size = New System.Drawing.Size(391, 23)
        Me.ButtonX1Testen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1Testen.TabIndex = 44
        Me.ButtonX1Testen.Text = "Verbindung testen"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Passwort"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Benutzername"
        '
        'TextBoxXPass
        '
        Me.TextBoxXPass.BackColor = System.Drawing.Color.White
        Me.TextBoxXPass.Border.Class = "TextBoxBorder"
        Me.TextBoxXPass.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPass.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPass.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPass.Location = New System.Drawing.Point(181, 148)
        Me.TextBoxXPass.Name = "TextBoxXPass"
        Me.TextBoxXPass.PreventEnterBeep = True
        Me.TextBoxXPass.Size = New System.Drawing.Size(231, 20)
        Me.TextBoxXPass.TabIndex = 41
        Me.TextBoxXPass.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.TextBoxXPass.WatermarkText = "Passwort"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Katalog"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Datenquelle"
        '
        'TextBoxX1UserID
        '
        Me.TextBoxX1UserID.BackColor = System.Drawing.Color.White
        Me.TextBoxX1UserID.Border.Class = "TextBoxBorder"
        Me.TextBoxX1UserID.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1UserID.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConnectUser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX1UserID.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1UserID.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1UserID.Location = New System.Drawing.Point(181, 122)
        Me.TextBoxX1UserID.Name = "TextBoxX1UserID"
        Me.TextBoxX1UserID.PreventEnterBeep = True
        Me.TextBoxX1UserID.Size = New System.Drawing.Size(231, 20)
        Me.TextBoxX1UserID.TabIndex = 40
        Me.TextBoxX1UserID.Text = My.MySettings.Default.ConnectUser
        Me.TextBoxX1UserID.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.TextBoxX1UserID.WatermarkText = "Benutzername"
        '
        'TextBoxX3DB
        '
        Me.TextBoxX3DB.BackColor = System.Drawing.Color.White
        Me.TextBoxX3DB.Border.Class = "TextBoxBorder"
        Me.TextBoxX3DB.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX3DB.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConnectDB", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX3DB.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX3DB.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX3DB.Location = New System.Drawing.Point(181, 96)
        Me.TextBoxX3DB.Name = "TextBoxX3DB"
        Me.TextBoxX3DB.PreventEnterBeep = True
        Me.TextBoxX3DB.Size = New System.Drawing.Size(231, 20)
        Me.TextBoxX3DB.TabIndex = 37
        Me.TextBoxX3DB.Text = My.MySettings.Default.ConnectDB
        Me.TextBoxX3DB.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.TextBoxX3DB.WatermarkText = "Datenbank"
        '
        'TextBoxX1Host
        '
        Me.TextBoxX1Host.BackColor = System.Drawing.Color.White
        Me.TextBoxX1Host.Border.Class = "TextBoxBorder"
        Me.TextBoxX1Host.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1Host.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ConnectDBHost", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX1Host.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1Host.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1Host.Location = New System.Drawing.Point(181, 70)
        Me.TextBoxX1Host.Name = "TextBoxX1Host"
        Me.TextBoxX1Host.PreventEnterBeep = True
        Me.TextBoxX1Host.Size = New System.Drawing.Size(231, 20)
        Me.TextBoxX1Host.TabIndex = 36
        Me.TextBoxX1Host.Text = My.MySettings.Default.ConnectDBHost
        Me.TextBoxX1Host.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.TextBoxX1Host.WatermarkText = "Datenbank Host"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Enabled = False
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(547, 18)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.Size = New System.Drawing.Size(376, 278)
        Me.RichTextBox4.TabIndex = 35
        Me.RichTextBox4.Text = resources.GetString("RichTextBox4.Text")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Ablageort für die Templates"
        '
        'TextBoxXAblageTemplates
        '
        Me.TextBoxXAblageTemplates.BackColor = System.Drawing.Color.White
        Me.TextBoxXAblageTemplates.Border.Class = "TextBoxBorder"
        Me.TextBoxXAblageTemplates.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAblageTemplates.ButtonCustom.Visible = True
        Me.TextBoxXAblageTemplates.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "TemplateAblagePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXAblageTemplates.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXAblageTemplates.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXAblageTemplates.Location = New System.Drawing.Point(181, 44)
        Me.TextBoxXAblageTemplates.Name = "TextBoxXAblageTemplates"
        Me.TextBoxXAblageTemplates.PreventEnterBeep = True
        Me.TextBoxXAblageTemplates.Size = New System.Drawing.Size(351, 20)
        Me.TextBoxXAblageTemplates.TabIndex = 33
        Me.TextBoxXAblageTemplates.Text = My.MySettings.Default.TemplateAblagePath
        Me.SuperValidatorTemplates.SetValidator1(Me.TextBoxXAblageTemplates, Me.RequiredFieldValidator4)
        Me.TextBoxXAblageTemplates.WatermarkText = "Ablageort für Templates"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 13)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Installationsverzeichnis"
        '
        'TextBoxXDrabenorInstallpath
        '
        Me.TextBoxXDrabenorInstallpath.BackColor = System.Drawing.Color.White
        Me.TextBoxXDrabenorInstallpath.Border.Class = "TextBoxBorder"
        Me.TextBoxXDrabenorInstallpath.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDrabenorInstallpath.ButtonCustom.Visible = True
        Me.TextBoxXDrabenorInstallpath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DrabenorInstallpath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXDrabenorInstallpath.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDrabenorInstallpath.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDrabenorInstallpath.Location = New System.Drawing.Point(181, 18)
        Me.TextBoxXDrabenorInstallpath.Name = "TextBoxXDrabenorInstallpath"
        Me.TextBoxXDrabenorInstallpath.PreventEnterBeep = True
        Me.TextBoxXDrabenorInstallpath.Size = New System.Drawing.Size(351, 20)
        Me.TextBoxXDrabenorInstallpath.TabIndex = 31
        Me.TextBoxXDrabenorInstallpath.Text = My.MySettings.Default.DrabenorInstallpath
        Me.SuperValidatorTemplates.SetValidator1(Me.TextBoxXDrabenorInstallpath, Me.RequiredFieldValidator3)
        Me.TextBoxXDrabenorInstallpath.WatermarkText = "ALGE Installationsverzeichnis"
        '
        'ButtonXInstall
        '
        Me.ButtonXInstall.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXInstall.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonXInstall.Location = New System.Drawing.Point(21, 296)
        Me.ButtonXInstall.Name = "ButtonXInstall"
        Me.ButtonXInstall.Size = New System.Drawing.Size(391, 23)
        Me.ButtonXInstall.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXInstall.TabIndex = 21
        Me.ButtonXInstall.Text = "Beispieltemplates Installieren"
        '
        'SuperTabItem3
        '
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.GlobalItem = False
        Me.SuperTabItem3.Name = "SuperTabItem3"
        Me.SuperTabItem3.Text = "Templates Installieren"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxX1Dateiname)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label18)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label17)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label2)
        Me.SuperTabControlPanel1.Controls.Add(Me.ExpandablePanel1)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label11)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label6)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label7)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label8)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label9)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label10)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonXErzeugen)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxXPasswort)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxXDatenpfad)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxXHost)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxTemplate)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxXServer)
        Me.SuperTabControlPanel1.Controls.Add(Me.TextBoxXUser)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(935, 387)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(136, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(185, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "z.B. Rechnername oder 192.168.2.11"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(136, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "z.B. Rechnername\ALGE oder 192.168.2.11\ALGE"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.Label12)
        Me.ExpandablePanel1.Controls.Add(Me.Label13)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBoxLoeschenBestaetigen)
        Me.ExpandablePanel1.Controls.Add(Me.RichTextBox2)
        Me.ExpandablePanel1.Controls.Add(Me.ButtonXDeleteDB)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(498, 72)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(320, 233)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.Color = System.Drawing.Color.Crimson
        Me.ExpandablePanel1.Style.BorderWidth = 2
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
        Me.ExpandablePanel1.TabIndex = 34
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.Crimson
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.Crimson
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.TopLeft
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Datenbank löschen"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Window
        Me.Label12.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label12.Location = New System.Drawing.Point(50, 137)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(241, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Ich habe den Warnhinweis gelesen und bestätige"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label13.Location = New System.Drawing.Point(50, 150)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(173, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "das Löschen der ALGE Datenbank"
        '
        'CheckBoxLoeschenBestaetigen
        '
        Me.CheckBoxLoeschenBestaetigen.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBoxLoeschenBestaetigen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxLoeschenBestaetigen.CheckSignSize = New System.Drawing.Size(20, 20)
        Me.CheckBoxLoeschenBestaetigen.Location = New System.Drawing.Point(21, 140)
        Me.CheckBoxLoeschenBestaetigen.Name = "CheckBoxLoeschenBestaetigen"
        Me.CheckBoxLoeschenBestaetigen.Size = New System.Drawing.Size(23, 23)
        Me.CheckBoxLoeschenBestaetigen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxLoeschenBestaetigen.TabIndex = 5
        Me.CheckBoxLoeschenBestaetigen.TextColor = System.Drawing.Color.DarkBlue
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Enabled = False
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(20, 39)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(279, 94)
        Me.RichTextBox2.TabIndex = 4
        Me.RichTextBox2.Text = "Achtung, wenn Sie die ALGE Datenbank löschen gehen alle Daten unwiederruflich ver" &
    "loren!" & ChrW(10) & "Der Vorgang kann nicht rückgängig gemacht werden!" & ChrW(10) & ChrW(10)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 163)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Host"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Server"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 98)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Passwort"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Benutzername"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Datenbank Template"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Datenpfad"
        '
        'TextBoxXPasswort
        '
        Me.TextBoxXPasswort.BackColor = System.Drawing.Color.White
        Me.TextBoxXPasswort.Border.Class = "TextBoxBorder"
        Me.TextBoxXPasswort.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPasswort.ButtonCustom.Visible = True
        Me.TextBoxXPasswort.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPasswort.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPasswort.Location = New System.Drawing.Point(139, 96)
        Me.TextBoxXPasswort.Name = "TextBoxXPasswort"
        Me.TextBoxXPasswort.PreventEnterBeep = True
        Me.TextBoxXPasswort.Size = New System.Drawing.Size(324, 20)
        Me.TextBoxXPasswort.TabIndex = 7
        Me.TextBoxXPasswort.WatermarkText = "Passwort"
        '
        'TextBoxXDatenpfad
        '
        Me.TextBoxXDatenpfad.BackColor = System.Drawing.Color.White
        Me.TextBoxXDatenpfad.Border.Class = "TextBoxBorder"
        Me.TextBoxXDatenpfad.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDatenpfad.ButtonCustom.Visible = True
        Me.TextBoxXDatenpfad.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Datenpfad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXDatenpfad.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDatenpfad.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDatenpfad.Location = New System.Drawing.Point(139, 18)
        Me.TextBoxXDatenpfad.Name = "TextBoxXDatenpfad"
        Me.TextBoxXDatenpfad.PreventEnterBeep = True
        Me.TextBoxXDatenpfad.Size = New System.Drawing.Size(324, 20)
        Me.TextBoxXDatenpfad.TabIndex = 0
        Me.TextBoxXDatenpfad.Text = My.MySettings.Default.Datenpfad
        Me.TextBoxXDatenpfad.WatermarkText = "Datenpfad"
        '
        'TextBoxXHost
        '
        Me.TextBoxXHost.BackColor = System.Drawing.Color.White
        Me.TextBoxXHost.Border.Class = "TextBoxBorder"
        Me.TextBoxXHost.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHost.ButtonCustom.Visible = True
        Me.TextBoxXHost.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Host", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXHost.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHost.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHost.Location = New System.Drawing.Point(139, 161)
        Me.TextBoxXHost.Name = "TextBoxXHost"
        Me.TextBoxXHost.PreventEnterBeep = True
        Me.TextBoxXHost.Size = New System.Drawing.Size(324, 20)
        Me.TextBoxXHost.TabIndex = 9
        Me.TextBoxXHost.Text = My.MySettings.Default.Host
        Me.TextBoxXHost.WatermarkText = "Host"
        '
        'TextBoxTemplate
        '
        Me.TextBoxTemplate.BackColor = System.Drawing.Color.White
        Me.TextBoxTemplate.Border.Class = "TextBoxBorder"
        Me.TextBoxTemplate.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTemplate.ButtonCustom.Visible = True
        Me.TextBoxTemplate.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Template", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxTemplate.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxTemplate.ForeColor = System.Drawing.Color.Black
        Me.TextBoxTemplate.Location = New System.Drawing.Point(139, 44)
        Me.TextBoxTemplate.Name = "TextBoxTemplate"
        Me.TextBoxTemplate.PreventEnterBeep = True
        Me.TextBoxTemplate.Size = New System.Drawing.Size(679, 20)
        Me.TextBoxTemplate.TabIndex = 1
        Me.TextBoxTemplate.Text = My.MySettings.Default.Template
        Me.TextBoxTemplate.WatermarkText = "Templat"
        '
        'TextBoxXServer
        '
        Me.TextBoxXServer.BackColor = System.Drawing.Color.White
        Me.TextBoxXServer.Border.Class = "TextBoxBorder"
        Me.TextBoxXServer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXServer.ButtonCustom.Visible = True
        Me.TextBoxXServer.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Server", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXServer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXServer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXServer.Location = New System.Drawing.Point(139, 122)
        Me.TextBoxXServer.Name = "TextBoxXServer"
        Me.TextBoxXServer.PreventEnterBeep = True
        Me.TextBoxXServer.Size = New System.Drawing.Size(324, 20)
        Me.TextBoxXServer.TabIndex = 8
        Me.TextBoxXServer.Text = My.MySettings.Default.Server
        Me.TextBoxXServer.WatermarkText = "Server"
        '
        'TextBoxXUser
        '
        Me.TextBoxXUser.BackColor = System.Drawing.Color.White
        Me.TextBoxXUser.Border.Class = "TextBoxBorder"
        Me.TextBoxXUser.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXUser.ButtonCustom.Visible = True
        Me.TextBoxXUser.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "UserName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXUser.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXUser.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXUser.Location = New System.Drawing.Point(139, 70)
        Me.TextBoxXUser.Name = "TextBoxXUser"
        Me.TextBoxXUser.PreventEnterBeep = True
        Me.TextBoxXUser.Size = New System.Drawing.Size(324, 20)
        Me.TextBoxXUser.TabIndex = 6
        Me.TextBoxXUser.Text = My.MySettings.Default.UserName
        Me.TextBoxXUser.WatermarkText = "User"
        '
        'SuperTabItem1
        '
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.GlobalItem = False
        Me.SuperTabItem1.Name = "SuperTabItem1"
        Me.SuperTabItem1.Text = "Datenbank erzeugen"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Controls.Add(Me.TextBoxXConnString)
        Me.SuperTabControlPanel2.Controls.Add(Me.CheckBoxVerschluesseltSpeichern)
        Me.SuperTabControlPanel2.Controls.Add(Me.RichTextBox3)
        Me.SuperTabControlPanel2.Controls.Add(Me.Label14)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX2Speichern)
        Me.SuperTabControlPanel2.Controls.Add(Me.TextBoxXJalnevanConfigFile)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(935, 387)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'TextBoxXConnString
        '
        Me.TextBoxXConnString.BackColor = System.Drawing.Color.White
        Me.TextBoxXConnString.Border.Class = "TextBoxBorder"
        Me.TextBoxXConnString.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXConnString.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXConnString.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXConnString.Location = New System.Drawing.Point(20, 200)
        Me.TextBoxXConnString.Name = "TextBoxXConnString"
        Me.TextBoxXConnString.PreventEnterBeep = True
        Me.TextBoxXConnString.Size = New System.Drawing.Size(322, 20)
        Me.TextBoxXConnString.TabIndex = 33
        Me.TextBoxXConnString.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonEmpty
        Me.TextBoxXConnString.WatermarkText = "Verbindungszeichenfolge direkt eingeben"
        '
        'CheckBoxVerschluesseltSpeichern
        '
        Me.CheckBoxVerschluesseltSpeichern.AutoSize = True
        Me.CheckBoxVerschluesseltSpeichern.Location = New System.Drawing.Point(451, 282)
        Me.CheckBoxVerschluesseltSpeichern.Name = "CheckBoxVerschluesseltSpeichern"
        Me.CheckBoxVerschluesseltSpeichern.Size = New System.Drawing.Size(137, 17)
        Me.CheckBoxVerschluesseltSpeichern.TabIndex = 32
        Me.CheckBoxVerschluesseltSpeichern.Text = "Verschlüsselt speichern"
        Me.CheckBoxVerschluesseltSpeichern.UseVisualStyleBackColor = True
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Enabled = False
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(381, 16)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox3.Size = New System.Drawing.Size(421, 234)
        Me.RichTextBox3.TabIndex = 31
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(378, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 13)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "Konfig.-File"
        '
        'ButtonX2Speichern
        '
        Me.ButtonX2Speichern.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2Speichern.ColorTable = DevComponents.DotNetBar.eButtonColor.Magenta
        Me.ButtonX2Speichern.Location = New System.Drawing.Point(727, 282)
        Me.ButtonX2Speichern.Name = "ButtonX2Speichern"
        Me.ButtonX2Speichern.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2Speichern.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2Speichern.TabIndex = 21
        Me.ButtonX2Speichern.Text = "Speichern"
        '
        'TextBoxXJalnevanConfigFile
        '
        Me.TextBoxXJalnevanConfigFile.BackColor = System.Drawing.Color.White
        Me.TextBoxXJalnevanConfigFile.Border.Class = "TextBoxBorder"
        Me.TextBoxXJalnevanConfigFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXJalnevanConfigFile.ButtonCustom.Visible = True
        Me.TextBoxXJalnevanConfigFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "KonfigFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXJalnevanConfigFile.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXJalnevanConfigFile.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXJalnevanConfigFile.Location = New System.Drawing.Point(451, 256)
        Me.TextBoxXJalnevanConfigFile.Name = "TextBoxXJalnevanConfigFile"
        Me.TextBoxXJalnevanConfigFile.PreventEnterBeep = True
        Me.TextBoxXJalnevanConfigFile.Size = New System.Drawing.Size(351, 20)
        Me.TextBoxXJalnevanConfigFile.TabIndex = 29
        Me.TextBoxXJalnevanConfigFile.Text = My.MySettings.Default.KonfigFile
        Me.TextBoxXJalnevanConfigFile.WatermarkText = "ALGE Konfigurationsfile"
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Text = "Datenbank verbinden"
        Me.SuperTabItem2.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 528)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(935, 149)
        Me.RichTextBox1.TabIndex = 12
        Me.RichTextBox1.Text = ""
        '
        'SuperValidatorTemplates
        '
        Me.SuperValidatorTemplates.ContainerControl = Me
        Me.SuperValidatorTemplates.ErrorProvider = Me.ErrorProviderTemplates
        Me.SuperValidatorTemplates.Highlighter = Me.HighlighterTemplates
        Me.SuperValidatorTemplates.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Geben Sie einen Ablageort für die Beispieltemplates ein"
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Geben Sie das Installationsverzeichnis von Jalnevan ein"
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProviderTemplates
        '
        Me.ErrorProviderTemplates.ContainerControl = Me
        Me.ErrorProviderTemplates.Icon = CType(resources.GetObject("ErrorProviderTemplates.Icon"), System.Drawing.Icon)
        '
        'HighlighterTemplates
        '
        Me.HighlighterTemplates.ContainerControl = Me
        Me.HighlighterTemplates.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox1.Image = My.Resources.Resources.logo_vollstaendig
        Me.PictureBox1.Location = New System.Drawing.Point(0, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(561, 152)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(485, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(58, 13)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Dateiname"
        '
        'TextBoxX1Dateiname
        '
        Me.TextBoxX1Dateiname.BackColor = System.Drawing.Color.White
        Me.TextBoxX1Dateiname.Border.Class = "TextBoxBorder"
        Me.TextBoxX1Dateiname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1Dateiname.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Dateiname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxX1Dateiname.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1Dateiname.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1Dateiname.Location = New System.Drawing.Point(549, 18)
        Me.TextBoxX1Dateiname.Name = "TextBoxX1Dateiname"
        Me.TextBoxX1Dateiname.PreventEnterBeep = True
        Me.TextBoxX1Dateiname.Size = New System.Drawing.Size(269, 20)
        Me.TextBoxX1Dateiname.TabIndex = 38
        Me.TextBoxX1Dateiname.Text = My.MySettings.Default.Dateiname
        Me.TextBoxX1Dateiname.WatermarkText = "Dateiname"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(935, 680)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "ALGE Einrichtungsasistent"
        CType(Me.SuperTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SuperTabControl1.ResumeLayout(False)
        Me.SuperTabControlPanel3.ResumeLayout(False)
        Me.SuperTabControlPanel3.PerformLayout()
        Me.SuperTabControlPanel1.ResumeLayout(False)
        Me.SuperTabControlPanel1.PerformLayout()
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.SuperTabControlPanel2.ResumeLayout(False)
        Me.SuperTabControlPanel2.PerformLayout()
        CType(Me.ErrorProviderTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBoxXDatenpfad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxTemplate As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonXErzeugen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ButtonXDeleteDB As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxXHost As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXServer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPasswort As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXUser As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ButtonX2Speichern As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxLoeschenBestaetigen As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXJalnevanConfigFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ButtonXInstall As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXAblageTemplates As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXDrabenorInstallpath As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents SuperValidatorTemplates As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProviderTemplates As System.Windows.Forms.ErrorProvider
    Friend WithEvents HighlighterTemplates As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents CheckBoxVerschluesseltSpeichern As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxXConnString As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX4Msg As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1Testen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXPass As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX1UserID As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX3DB As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1Host As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1Dateiname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label18 As System.Windows.Forms.Label

End Class
