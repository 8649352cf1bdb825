<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxUser = New System.Windows.Forms.ComboBox()
        Me.TextBoxXUserIK = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxXHash = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxXFingerprAlgo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXKeysize = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxXOrganisation = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPraxisbezeichnung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXIKNummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXAnsprechpartner = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXLandeskennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RichTextBoxProtokoll = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBoxXPw1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPw2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPath = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'ToolStrip1
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(727, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        'ToolStripButton1
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.Image = My.Resources.Resources.exit13
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(89, 36)
        Me.ToolStripButton1.Text = "Beenden"
        'RichTextBox1
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 59)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(228, 47)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = "Erstellen Sie einen RSA Schlüsselring incl. Fingerprint für einen abrechnenden Ben" &
    "utzer des Systems"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(266, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Mandant/Therapeut"
        'ComboBoxUser
        Me.ComboBoxUser.FormattingEnabled = True
        Me.ComboBoxUser.Location = New System.Drawing.Point(375, 59)
        Me.ComboBoxUser.Name = "ComboBoxUser"
        Me.ComboBoxUser.Size = New System.Drawing.Size(176, 21)
        Me.SuperTooltip1.SetSuperTooltip(Me.ComboBoxUser, New DevComponents.DotNetBar.SuperTooltipInfo("Mandant/Therapeut", "Weitere Hilfe finden sie im Benutzerhandbuch - Zertifikate", "Bitte wählen Sie einen Abrechnungsberechtigten Therapeuten oder Mandanten aus. Ab" &
                                        "rechnungsberechtigt sind Therapeuten mit eigenem IK", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.ComboBoxUser.TabIndex = 14
        Me.SuperValidator1.SetValidator1(Me.ComboBoxUser, Me.RequiredFieldValidator1)
        'TextBoxXUserIK
        Me.TextBoxXUserIK.Border.Class = "TextBoxBorder"
        Me.TextBoxXUserIK.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXUserIK.Enabled = False
        Me.TextBoxXUserIK.Location = New System.Drawing.Point(557, 59)
        Me.TextBoxXUserIK.Name = "TextBoxXUserIK"
        Me.TextBoxXUserIK.PreventEnterBeep = True
        Me.TextBoxXUserIK.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxXUserIK.TabIndex = 15
        'TabControl1
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 112)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(703, 364)
        Me.TabControl1.TabIndex = 17
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage1.Controls.Add(Me.TextBoxXPath)
        Me.TabPage1.Controls.Add(Me.TextBoxXPw2)
        Me.TabPage1.Controls.Add(Me.TextBoxXPw1)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.ButtonX1)
        Me.TabPage1.Controls.Add(Me.TextBoxXHash)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TextBoxXFingerprAlgo)
        Me.TabPage1.Controls.Add(Me.TextBoxXKeysize)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.TextBoxXOrganisation)
        Me.TabPage1.Controls.Add(Me.TextBoxXPraxisbezeichnung)
        Me.TabPage1.Controls.Add(Me.TextBoxXIKNummer)
        Me.TabPage1.Controls.Add(Me.TextBoxXAnsprechpartner)
        Me.TabPage1.Controls.Add(Me.TextBoxXLandeskennzeichen)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(695, 338)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Zertifikat beantragen"
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX1.Location = New System.Drawing.Point(504, 300)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(145, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ButtonX1.TabIndex = 35
        Me.ButtonX1.Text = "Anfrage erstellen"
        'TextBoxXHash
        Me.TextBoxXHash.Border.Class = "TextBoxBorder"
        Me.TextBoxXHash.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXHash.Location = New System.Drawing.Point(19, 300)
        Me.TextBoxXHash.Name = "TextBoxXHash"
        Me.TextBoxXHash.PreventEnterBeep = True
        Me.TextBoxXHash.Size = New System.Drawing.Size(438, 20)
        Me.TextBoxXHash.TabIndex = 34
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(118, 236)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Bit"
        'TextBoxXFingerprAlgo
        Me.TextBoxXFingerprAlgo.Border.Class = "TextBoxBorder"
        Me.TextBoxXFingerprAlgo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXFingerprAlgo.Enabled = False
        Me.TextBoxXFingerprAlgo.Location = New System.Drawing.Point(290, 234)
        Me.TextBoxXFingerprAlgo.Name = "TextBoxXFingerprAlgo"
        Me.TextBoxXFingerprAlgo.PreventEnterBeep = True
        Me.TextBoxXFingerprAlgo.Size = New System.Drawing.Size(63, 20)
        Me.TextBoxXFingerprAlgo.TabIndex = 32
        Me.TextBoxXFingerprAlgo.Text = "SHA256"
        'TextBoxXKeysize
        Me.TextBoxXKeysize.Border.Class = "TextBoxBorder"
        Me.TextBoxXKeysize.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXKeysize.Enabled = False
        Me.TextBoxXKeysize.Location = New System.Drawing.Point(65, 234)
        Me.TextBoxXKeysize.Name = "TextBoxXKeysize"
        Me.TextBoxXKeysize.PreventEnterBeep = True
        Me.TextBoxXKeysize.Size = New System.Drawing.Size(47, 20)
        Me.TextBoxXKeysize.TabIndex = 31
        Me.TextBoxXKeysize.Text = "2048"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Fingerprint Hash-Code"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(153, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Fingerprint Algorithmus"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Keysize"
        'TextBoxXOrganisation
        Me.TextBoxXOrganisation.Border.Class = "TextBoxBorder"
        Me.TextBoxXOrganisation.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXOrganisation.Enabled = False
        Me.TextBoxXOrganisation.Location = New System.Drawing.Point(170, 49)
        Me.TextBoxXOrganisation.Name = "TextBoxXOrganisation"
        Me.TextBoxXOrganisation.PreventEnterBeep = True
        Me.TextBoxXOrganisation.Size = New System.Drawing.Size(287, 20)
        Me.TextBoxXOrganisation.TabIndex = 27
        Me.TextBoxXOrganisation.Text = "ITSG TrustCenter fuer sonstige Leistungserbringer"
        'TextBoxXPraxisbezeichnung
        Me.TextBoxXPraxisbezeichnung.Border.Class = "TextBoxBorder"
        Me.TextBoxXPraxisbezeichnung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXPraxisbezeichnung.Location = New System.Drawing.Point(170, 75)
        Me.TextBoxXPraxisbezeichnung.Name = "TextBoxXPraxisbezeichnung"
        Me.TextBoxXPraxisbezeichnung.PreventEnterBeep = True
        Me.TextBoxXPraxisbezeichnung.Size = New System.Drawing.Size(287, 20)
        Me.TextBoxXPraxisbezeichnung.TabIndex = 26
        Me.TextBoxXPraxisbezeichnung.Text = "Eine Praxis"
        'TextBoxXIKNummer
        Me.TextBoxXIKNummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKNummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXIKNummer.Enabled = False
        Me.TextBoxXIKNummer.Location = New System.Drawing.Point(170, 101)
        Me.TextBoxXIKNummer.Name = "TextBoxXIKNummer"
        Me.TextBoxXIKNummer.PreventEnterBeep = True
        Me.TextBoxXIKNummer.Size = New System.Drawing.Size(156, 20)
        Me.TextBoxXIKNummer.TabIndex = 25
        'TextBoxXAnsprechpartner
        Me.TextBoxXAnsprechpartner.Border.Class = "TextBoxBorder"
        Me.TextBoxXAnsprechpartner.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXAnsprechpartner.Location = New System.Drawing.Point(170, 127)
        Me.TextBoxXAnsprechpartner.Name = "TextBoxXAnsprechpartner"
        Me.TextBoxXAnsprechpartner.PreventEnterBeep = True
        Me.TextBoxXAnsprechpartner.Size = New System.Drawing.Size(287, 20)
        Me.TextBoxXAnsprechpartner.TabIndex = 24
        Me.TextBoxXAnsprechpartner.Text = "Eine Person"
        'TextBoxXLandeskennzeichen
        Me.TextBoxXLandeskennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXLandeskennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXLandeskennzeichen.Location = New System.Drawing.Point(170, 23)
        Me.TextBoxXLandeskennzeichen.Name = "TextBoxXLandeskennzeichen"
        Me.TextBoxXLandeskennzeichen.PreventEnterBeep = True
        Me.TextBoxXLandeskennzeichen.Size = New System.Drawing.Size(63, 20)
        Me.TextBoxXLandeskennzeichen.TabIndex = 23
        Me.TextBoxXLandeskennzeichen.Text = "DE"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Ansprechpartner"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "IK Nummer"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Praxisbezeichnung"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Organisation"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Landeskennzeichen"
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage2.Controls.Add(Me.RichTextBox2)
        Me.TabPage2.Controls.Add(Me.ButtonX2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(695, 303)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Zertifikat einlesen"
        'ButtonX2
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.Location = New System.Drawing.Point(276, 29)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(128, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ButtonX2.TabIndex = 0
        Me.ButtonX2.Text = "Zertifikat einlesen"
        'SuperValidator1
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        'RequiredFieldValidator1
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'ErrorProvider1
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        'Highlighter1
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        'RichTextBoxProtokoll
        Me.RichTextBoxProtokoll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxProtokoll.Location = New System.Drawing.Point(12, 482)
        Me.RichTextBoxProtokoll.Name = "RichTextBoxProtokoll"
        Me.RichTextBoxProtokoll.Size = New System.Drawing.Size(699, 102)
        Me.RichTextBoxProtokoll.TabIndex = 18
        Me.RichTextBoxProtokoll.Text = ""
        'RichTextBox2
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.RichTextBox2.Location = New System.Drawing.Point(15, 19)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(228, 47)
        Me.RichTextBox2.TabIndex = 19
        Me.RichTextBox2.Text = "Lesen Sie hier die vom ITSG Trust Center erhaltenen Zertifikate ein. Hierzu gehör" &
    "t auch das Root-Zertifikat der ITSG"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Ablageordner"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 155)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(139, 13)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Passwort (bitte wiederholen)"
        'TextBoxXPw1
        Me.TextBoxXPw1.Border.Class = "TextBoxBorder"
        Me.TextBoxXPw1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXPw1.Location = New System.Drawing.Point(170, 153)
        Me.TextBoxXPw1.Name = "TextBoxXPw1"
        Me.TextBoxXPw1.PreventEnterBeep = True
        Me.TextBoxXPw1.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxXPw1.TabIndex = 38
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPw1, Me.RequiredFieldValidator2)
        'TextBoxXPw2
        Me.TextBoxXPw2.Border.Class = "TextBoxBorder"
        Me.TextBoxXPw2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXPw2.Location = New System.Drawing.Point(316, 153)
        Me.TextBoxXPw2.Name = "TextBoxXPw2"
        Me.TextBoxXPw2.PreventEnterBeep = True
        Me.TextBoxXPw2.Size = New System.Drawing.Size(141, 20)
        Me.TextBoxXPw2.TabIndex = 39
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPw2, Me.RequiredFieldValidator3)
        'TextBoxXPath
        Me.TextBoxXPath.Border.Class = "TextBoxBorder"
        Me.TextBoxXPath.Border.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.TextBoxXPath.ButtonCustom.Symbol = ChrW(&HF07C)
        Me.TextBoxXPath.ButtonCustom.Visible = True
        Me.TextBoxXPath.Location = New System.Drawing.Point(170, 179)
        Me.TextBoxXPath.Name = "TextBoxXPath"
        Me.TextBoxXPath.PreventEnterBeep = True
        Me.TextBoxXPath.Size = New System.Drawing.Size(287, 20)
        Me.SuperTooltip1.SetSuperTooltip(Me.TextBoxXPath, New DevComponents.DotNetBar.SuperTooltipInfo("Ablageort für Zertifizierungsanfragen", "Weitere Hilfe siehe Benutzerhandbuch - Zertifikate", "Wählen Sie den Ablageort für Ihre Zertifizierungsanfrage. Alle Dateien die sie an " &
                                        "das ITSG Trustcenter übermitteln müssen werden in diesem Ordner abgelegt.", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Yellow))
        Me.TextBoxXPath.TabIndex = 40
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPath, Me.RequiredFieldValidator4)
        'RequiredFieldValidator2
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'RequiredFieldValidator3
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'RequiredFieldValidator4
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'SuperTooltip1
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.SuperTooltip1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        'FormMain
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 596)
        Me.Controls.Add(Me.RichTextBoxProtokoll)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxUser)
        Me.Controls.Add(Me.TextBoxXUserIK)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormMain"
        Me.Text = "Zertifikate bearbeiten"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxUser As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxXUserIK As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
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
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXFingerprAlgo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXKeysize As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXHash As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RichTextBoxProtokoll As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBoxXPw2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPw1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXPath As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip

End Class
