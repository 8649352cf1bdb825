<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrivatRechnung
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
        Dim Background3 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim Background4 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrivatRechnung))
        Me.TextBoxXAbsenderIK = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXAbrechnungscode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXTarifkennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonLaden = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonCreateList = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonDTA = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonUrbelege = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButtonPrint = New System.Windows.Forms.ToolStripDropDownButton()
        Me.BelegeDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerordnungenTaxierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BriefumschlägeBedruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ComboBoxVorlageUrbeleg = New System.Windows.Forms.ComboBox()
        Me.CustomValidator3 = New DevComponents.DotNetBar.Validator.CustomValidator()
        Me.ComboBoxVorlageBegleitschein = New System.Windows.Forms.ComboBox()
        Me.CustomValidator2 = New DevComponents.DotNetBar.Validator.CustomValidator()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CustomValidator1 = New DevComponents.DotNetBar.Validator.CustomValidator()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumnAbsender = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnEmpfaenger = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnRezept = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnName = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnVorname = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnDatenaustauschref = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnDateiname = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnBelegID = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Drucken = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.EMail = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnDetails = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnArzt = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.DTAerzeugt = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.signed = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.encrypted = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.sent = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Rechnungsnummer = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridRow1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ProgressSteps = New DevComponents.DotNetBar.ProgressSteps()
        Me.StepItem1 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem2 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem3 = New DevComponents.DotNetBar.StepItem()
        Me.StepItem4 = New DevComponents.DotNetBar.StepItem()
        Me.ComboBoxExAbrechnungsmonat = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Januar = New DevComponents.Editors.ComboItem()
        Me.Februar = New DevComponents.Editors.ComboItem()
        Me.Maerz = New DevComponents.Editors.ComboItem()
        Me.April = New DevComponents.Editors.ComboItem()
        Me.Mai = New DevComponents.Editors.ComboItem()
        Me.Juni = New DevComponents.Editors.ComboItem()
        Me.Juli = New DevComponents.Editors.ComboItem()
        Me.August = New DevComponents.Editors.ComboItem()
        Me.September = New DevComponents.Editors.ComboItem()
        Me.Oktober = New DevComponents.Editors.ComboItem()
        Me.November = New DevComponents.Editors.ComboItem()
        Me.Dezember = New DevComponents.Editors.ComboItem()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBoxExTestindikator = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Testdatei = New DevComponents.Editors.ComboItem()
        Me.Erprobungsdatei = New DevComponents.Editors.ComboItem()
        Me.Echtdatei = New DevComponents.Editors.ComboItem()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBoxExUmsatzsteuer = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.pflichtig = New DevComponents.Editors.ComboItem()
        Me.befreit = New DevComponents.Editors.ComboItem()
        Me.TextBoxXSteuernummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CheckBoxViewUrbeleg = New System.Windows.Forms.CheckBox()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxXAbsenderIK
        '
        Me.TextBoxXAbsenderIK.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXAbsenderIK.Border.Class = "TextBoxBorder"
        Me.TextBoxXAbsenderIK.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAbsenderIK.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXAbsenderIK.Enabled = False
        Me.TextBoxXAbsenderIK.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXAbsenderIK.Location = New System.Drawing.Point(199, 66)
        Me.TextBoxXAbsenderIK.Name = "TextBoxXAbsenderIK"
        Me.TextBoxXAbsenderIK.PreventEnterBeep = True
        Me.TextBoxXAbsenderIK.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxXAbsenderIK.TabIndex = 4
        '
        'TextBoxXAbrechnungscode
        '
        Me.TextBoxXAbrechnungscode.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXAbrechnungscode.Border.Class = "TextBoxBorder"
        Me.TextBoxXAbrechnungscode.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAbrechnungscode.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXAbrechnungscode.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXAbrechnungscode.Location = New System.Drawing.Point(381, 105)
        Me.TextBoxXAbrechnungscode.Name = "TextBoxXAbrechnungscode"
        Me.TextBoxXAbrechnungscode.PreventEnterBeep = True
        Me.TextBoxXAbrechnungscode.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXAbrechnungscode.TabIndex = 5
        Me.TextBoxXAbrechnungscode.Text = "22"
        '
        'TextBoxXTarifkennzeichen
        '
        Me.TextBoxXTarifkennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTarifkennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXTarifkennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTarifkennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTarifkennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTarifkennzeichen.Location = New System.Drawing.Point(487, 105)
        Me.TextBoxXTarifkennzeichen.Name = "TextBoxXTarifkennzeichen"
        Me.TextBoxXTarifkennzeichen.PreventEnterBeep = True
        Me.TextBoxXTarifkennzeichen.Size = New System.Drawing.Size(76, 20)
        Me.TextBoxXTarifkennzeichen.TabIndex = 6
        Me.TextBoxXTarifkennzeichen.Text = "00026"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(378, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Abrechnungscode"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(484, 89)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Tarifkennzeichen"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonClose, Me.ToolStripButtonLaden, Me.ToolStripButtonCreateList, Me.ToolStripButtonDTA, Me.ToolStripButtonUrbelege, Me.ToolStripDropDownButtonPrint})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1276, 39)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonClose
        '
        Me.ToolStripButtonClose.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonClose.Image = Global.MultiPrivat.My.Resources.Resources.exit13
        Me.ToolStripButtonClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClose.Name = "ToolStripButtonClose"
        Me.ToolStripButtonClose.Size = New System.Drawing.Size(89, 36)
        Me.ToolStripButtonClose.Text = "Beenden"
        '
        'ToolStripButtonLaden
        '
        Me.ToolStripButtonLaden.Image = Global.MultiPrivat.My.Resources.Resources.folder
        Me.ToolStripButtonLaden.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonLaden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLaden.Name = "ToolStripButtonLaden"
        Me.ToolStripButtonLaden.Size = New System.Drawing.Size(192, 36)
        Me.ToolStripButtonLaden.Text = "Abrechnugsfall erneut laden"
        '
        'ToolStripButtonCreateList
        '
        Me.ToolStripButtonCreateList.Image = Global.MultiPrivat.My.Resources.Resources.text_list_numbers1
        Me.ToolStripButtonCreateList.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonCreateList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonCreateList.Name = "ToolStripButtonCreateList"
        Me.ToolStripButtonCreateList.Size = New System.Drawing.Size(118, 36)
        Me.ToolStripButtonCreateList.Text = "Liste erzeugen"
        '
        'ToolStripButtonDTA
        '
        Me.ToolStripButtonDTA.Image = Global.MultiPrivat.My.Resources.Resources.file_save_as
        Me.ToolStripButtonDTA.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonDTA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDTA.Name = "ToolStripButtonDTA"
        Me.ToolStripButtonDTA.Size = New System.Drawing.Size(165, 36)
        Me.ToolStripButtonDTA.Text = "Rechnungen Speichern"
        '
        'ToolStripButtonUrbelege
        '
        Me.ToolStripButtonUrbelege.Image = Global.MultiPrivat.My.Resources.Resources.receipt_invoice
        Me.ToolStripButtonUrbelege.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonUrbelege.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonUrbelege.Name = "ToolStripButtonUrbelege"
        Me.ToolStripButtonUrbelege.Size = New System.Drawing.Size(141, 36)
        Me.ToolStripButtonUrbelege.Text = "Urbelege erzeugen"
        '
        'ToolStripDropDownButtonPrint
        '
        Me.ToolStripDropDownButtonPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelegeDruckenToolStripMenuItem, Me.VerordnungenTaxierenToolStripMenuItem, Me.BriefumschlägeBedruckenToolStripMenuItem})
        Me.ToolStripDropDownButtonPrint.Image = Global.MultiPrivat.My.Resources.Resources.printer
        Me.ToolStripDropDownButtonPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonPrint.Name = "ToolStripDropDownButtonPrint"
        Me.ToolStripDropDownButtonPrint.Size = New System.Drawing.Size(96, 36)
        Me.ToolStripDropDownButtonPrint.Text = "Drucken"
        '
        'BelegeDruckenToolStripMenuItem
        '
        Me.BelegeDruckenToolStripMenuItem.Name = "BelegeDruckenToolStripMenuItem"
        Me.BelegeDruckenToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.BelegeDruckenToolStripMenuItem.Text = "Belege drucken"
        '
        'VerordnungenTaxierenToolStripMenuItem
        '
        Me.VerordnungenTaxierenToolStripMenuItem.Name = "VerordnungenTaxierenToolStripMenuItem"
        Me.VerordnungenTaxierenToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.VerordnungenTaxierenToolStripMenuItem.Text = "Verordnungen taxieren"
        '
        'BriefumschlägeBedruckenToolStripMenuItem
        '
        Me.BriefumschlägeBedruckenToolStripMenuItem.Name = "BriefumschlägeBedruckenToolStripMenuItem"
        Me.BriefumschlägeBedruckenToolStripMenuItem.Size = New System.Drawing.Size(215, 22)
        Me.BriefumschlägeBedruckenToolStripMenuItem.Text = "Briefumschläge bedrucken"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Mandant/Therapeut"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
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
        'ComboBoxVorlageUrbeleg
        '
        Me.ComboBoxVorlageUrbeleg.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.MultiPrivat.My.MySettings.Default, "LastUrbeleg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxVorlageUrbeleg.FormattingEnabled = True
        Me.ComboBoxVorlageUrbeleg.Location = New System.Drawing.Point(199, 105)
        Me.ComboBoxVorlageUrbeleg.Name = "ComboBoxVorlageUrbeleg"
        Me.ComboBoxVorlageUrbeleg.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxVorlageUrbeleg.TabIndex = 27
        Me.ComboBoxVorlageUrbeleg.Text = Global.MultiPrivat.My.MySettings.Default.LastUrbeleg
        Me.SuperValidator1.SetValidator1(Me.ComboBoxVorlageUrbeleg, Me.CustomValidator3)
        CustomValidator3.ErrorMessage = "Your error message here."
        CustomValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ComboBoxVorlageBegleitschein
        '
        Me.ComboBoxVorlageBegleitschein.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.MultiPrivat.My.MySettings.Default, "LastBegleitschein", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxVorlageBegleitschein.FormattingEnabled = True
        Me.ComboBoxVorlageBegleitschein.Location = New System.Drawing.Point(16, 105)
        Me.ComboBoxVorlageBegleitschein.Name = "ComboBoxVorlageBegleitschein"
        Me.ComboBoxVorlageBegleitschein.Size = New System.Drawing.Size(176, 21)
        Me.ComboBoxVorlageBegleitschein.TabIndex = 25
        Me.ComboBoxVorlageBegleitschein.Text = Global.MultiPrivat.My.MySettings.Default.LastBegleitschein
        Me.SuperValidator1.SetValidator1(Me.ComboBoxVorlageBegleitschein, Me.CustomValidator2)
        CustomValidator2.ErrorMessage = "Your error message here."
        CustomValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.MultiPrivat.My.MySettings.Default, "LastMandant", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(16, 65)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(176, 21)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = Global.MultiPrivat.My.MySettings.Default.LastMandant
        Me.SuperValidator1.SetValidator1(Me.ComboBox1, Me.CustomValidator1)
        CustomValidator1.ErrorMessage = "Your error message here."
        CustomValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Background3.Color1 = System.Drawing.SystemColors.ActiveCaption
        Me.SuperGridControl1.DefaultVisualStyles.CaptionStyles.Default.Background = Background3
        Background4.Color1 = System.Drawing.SystemColors.ActiveCaption
        Me.SuperGridControl1.DefaultVisualStyles.TitleStyles.Default.Background = Background4
        Me.SuperGridControl1.ExpandButtonType = DevComponents.DotNetBar.SuperGrid.ExpandButtonType.Circle
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 144)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Caption.BackgroundImage = Global.MultiPrivat.My.Resources.Resources.edit26
        Me.SuperGridControl1.PrimaryGrid.Caption.BackgroundImageLayout = DevComponents.DotNetBar.SuperGrid.GridBackgroundImageLayout.Center
        Me.SuperGridControl1.PrimaryGrid.Caption.RowHeight = 32
        Me.SuperGridControl1.PrimaryGrid.Caption.Text = "DTA Datenaustausch"
        Me.SuperGridControl1.PrimaryGrid.Caption.Visible = False
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnAbsender)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnEmpfaenger)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnRezept)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnName)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnVorname)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnDatenaustauschref)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnDateiname)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnBelegID)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Drucken)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.EMail)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnDetails)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnArzt)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.DTAerzeugt)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.signed)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.encrypted)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.sent)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Rechnungsnummer)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.GridLines = DevComponents.DotNetBar.SuperGrid.GridLines.Horizontal
        Me.SuperGridControl1.PrimaryGrid.ShowTreeButtons = True
        Me.SuperGridControl1.PrimaryGrid.ShowTreeLines = True
        Me.SuperGridControl1.PrimaryGrid.UseAlternateColumnStyle = True
        Me.SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
        Me.SuperGridControl1.Size = New System.Drawing.Size(1276, 320)
        Me.SuperGridControl1.TabIndex = 11
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumnAbsender
        '
        Me.GridColumnAbsender.AllowEdit = False
        Me.GridColumnAbsender.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnAbsender.HeaderText = "Absender IK"
        Me.GridColumnAbsender.Name = "Absender"
        '
        'GridColumnEmpfaenger
        '
        Me.GridColumnEmpfaenger.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnEmpfaenger.HeaderText = "Empfänger IK"
        Me.GridColumnEmpfaenger.Name = "Empfänger"
        '
        'GridColumnRezept
        '
        Me.GridColumnRezept.AllowEdit = False
        Me.GridColumnRezept.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnRezept.HeaderText = "Verordnung Nr."
        Me.GridColumnRezept.Name = "Rezept"
        '
        'GridColumnName
        '
        Me.GridColumnName.AllowEdit = False
        Me.GridColumnName.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnName.Name = "Name"
        '
        'GridColumnVorname
        '
        Me.GridColumnVorname.AllowEdit = False
        Me.GridColumnVorname.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnVorname.Name = "Vorname"
        '
        'GridColumnDatenaustauschref
        '
        Me.GridColumnDatenaustauschref.AllowEdit = False
        Me.GridColumnDatenaustauschref.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnDatenaustauschref.HeaderText = "Datenaustauschreferenz"
        Me.GridColumnDatenaustauschref.Name = "Datenaustauschref"
        '
        'GridColumnDateiname
        '
        Me.GridColumnDateiname.AllowEdit = False
        Me.GridColumnDateiname.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnDateiname.Name = "Dateiname"
        '
        'GridColumnBelegID
        '
        Me.GridColumnBelegID.AllowEdit = False
        Me.GridColumnBelegID.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumnBelegID.Name = "Beleg Nr."
        '
        'Drucken
        '
        Me.Drucken.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.Drucken.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.Drucken.Name = "Drucken"
        Me.Drucken.Visible = False
        '
        'EMail
        '
        Me.EMail.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.EMail.HeaderText = "Empfänger EMail"
        Me.EMail.Name = "EMail"
        '
        'GridColumnDetails
        '
        Me.GridColumnDetails.Name = "GridColumnDetails"
        Me.GridColumnDetails.Visible = False
        '
        'GridColumnArzt
        '
        Me.GridColumnArzt.Name = "GridColumnArzt"
        Me.GridColumnArzt.Visible = False
        '
        'DTAerzeugt
        '
        Me.DTAerzeugt.HeaderText = "DTA erzeugt"
        Me.DTAerzeugt.Name = "DTAerzeugt"
        '
        'signed
        '
        Me.signed.HeaderText = "signiert"
        Me.signed.Name = "signed"
        '
        'encrypted
        '
        Me.encrypted.HeaderText = "verschlüsselt"
        Me.encrypted.Name = "encrypted"
        '
        'sent
        '
        Me.sent.HeaderText = "gesendet"
        Me.sent.Name = "sent"
        '
        'Rechnungsnummer
        '
        Me.Rechnungsnummer.HeaderText = "Rechnung Nr."
        Me.Rechnungsnummer.Name = "Rechnungsnummer"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(582, 107)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(104, 17)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "Details anzeigen"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "patienten.png")
        Me.ImageList1.Images.SetKeyName(1, "aerzte.png")
        Me.ImageList1.Images.SetKeyName(2, "kalender.png")
        Me.ImageList1.Images.SetKeyName(3, "kassen.png")
        Me.ImageList1.Images.SetKeyName(4, "rezepte.png")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(738, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Testindikator"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 500)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1276, 22)
        Me.StatusStrip1.TabIndex = 15
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(300, 16)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(120, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'BackgroundWorker1
        '
        '
        'ProgressSteps
        '
        '
        '
        '
        Me.ProgressSteps.BackgroundStyle.Class = "ProgressSteps"
        Me.ProgressSteps.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ProgressSteps.ContainerControlProcessDialogKey = True
        Me.ProgressSteps.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressSteps.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.StepItem1, Me.StepItem2, Me.StepItem3, Me.StepItem4})
        Me.ProgressSteps.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        Me.ProgressSteps.Location = New System.Drawing.Point(0, 470)
        Me.ProgressSteps.Name = "ProgressSteps"
        Me.ProgressSteps.Size = New System.Drawing.Size(1276, 30)
        Me.ProgressSteps.TabIndex = 16
        '
        'StepItem1
        '
        Me.StepItem1.MinimumSize = New System.Drawing.Size(0, 30)
        Me.StepItem1.Name = "StepItem1"
        Me.StepItem1.SymbolSize = 13.0!
        Me.StepItem1.Text = "Liste erzeugen"
        '
        'StepItem2
        '
        Me.StepItem2.MinimumSize = New System.Drawing.Size(0, 30)
        Me.StepItem2.Name = "StepItem2"
        Me.StepItem2.SymbolSize = 13.0!
        Me.StepItem2.Text = "Rechnungen erzeugen und speichern"
        '
        'StepItem3
        '
        Me.StepItem3.MinimumSize = New System.Drawing.Size(0, 30)
        Me.StepItem3.Name = "StepItem3"
        Me.StepItem3.SymbolSize = 13.0!
        Me.StepItem3.Text = "Urbelege erzeugen"
        '
        'StepItem4
        '
        Me.StepItem4.MinimumSize = New System.Drawing.Size(0, 30)
        Me.StepItem4.Name = "StepItem4"
        Me.StepItem4.SymbolSize = 13.0!
        Me.StepItem4.Text = "Bedrucken"
        '
        'ComboBoxExAbrechnungsmonat
        '
        Me.ComboBoxExAbrechnungsmonat.DisplayMember = "Text"
        Me.ComboBoxExAbrechnungsmonat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExAbrechnungsmonat.FormattingEnabled = True
        Me.ComboBoxExAbrechnungsmonat.ItemHeight = 14
        Me.ComboBoxExAbrechnungsmonat.Items.AddRange(New Object() {Me.Januar, Me.Februar, Me.Maerz, Me.April, Me.Mai, Me.Juni, Me.Juli, Me.August, Me.September, Me.Oktober, Me.November, Me.Dezember})
        Me.ComboBoxExAbrechnungsmonat.Location = New System.Drawing.Point(614, 66)
        Me.ComboBoxExAbrechnungsmonat.Name = "ComboBoxExAbrechnungsmonat"
        Me.ComboBoxExAbrechnungsmonat.Size = New System.Drawing.Size(121, 20)
        Me.ComboBoxExAbrechnungsmonat.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ComboBoxExAbrechnungsmonat.TabIndex = 17
        '
        'Januar
        '
        Me.Januar.Text = "Januar"
        Me.Januar.Value = "1"
        '
        'Februar
        '
        Me.Februar.Text = "Februar"
        Me.Februar.Value = "2"
        '
        'Maerz
        '
        Me.Maerz.Text = "März"
        Me.Maerz.Value = "3"
        '
        'April
        '
        Me.April.Text = "April"
        Me.April.Value = "4"
        '
        'Mai
        '
        Me.Mai.Text = "Mai"
        Me.Mai.Value = "5"
        '
        'Juni
        '
        Me.Juni.Text = "Juni"
        Me.Juni.Value = "6"
        '
        'Juli
        '
        Me.Juli.Text = "Juli"
        Me.Juli.Value = "7"
        '
        'August
        '
        Me.August.Text = "August"
        Me.August.Value = "8"
        '
        'September
        '
        Me.September.Text = "September"
        Me.September.Value = "9"
        '
        'Oktober
        '
        Me.Oktober.Text = "Oktober"
        Me.Oktober.Value = "10"
        '
        'November
        '
        Me.November.Text = "November"
        Me.November.Value = "11"
        '
        'Dezember
        '
        Me.Dezember.Text = "Dezember"
        Me.Dezember.Value = "12"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(196, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "IK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(611, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Abrechnungsmonat"
        '
        'ComboBoxExTestindikator
        '
        Me.ComboBoxExTestindikator.DisplayMember = "Text"
        Me.ComboBoxExTestindikator.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExTestindikator.FormattingEnabled = True
        Me.ComboBoxExTestindikator.ItemHeight = 14
        Me.ComboBoxExTestindikator.Items.AddRange(New Object() {Me.Testdatei, Me.Erprobungsdatei, Me.Echtdatei})
        Me.ComboBoxExTestindikator.Location = New System.Drawing.Point(741, 66)
        Me.ComboBoxExTestindikator.Name = "ComboBoxExTestindikator"
        Me.ComboBoxExTestindikator.Size = New System.Drawing.Size(121, 20)
        Me.ComboBoxExTestindikator.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ComboBoxExTestindikator.TabIndex = 20
        '
        'Testdatei
        '
        Me.Testdatei.Text = "Testdatei"
        Me.Testdatei.Value = "0"
        '
        'Erprobungsdatei
        '
        Me.Erprobungsdatei.Text = "Erprobungsdatei"
        Me.Erprobungsdatei.Value = "1"
        '
        'Echtdatei
        '
        Me.Echtdatei.Text = "Echtdatei"
        Me.Echtdatei.Value = "2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(484, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Umsatzsteuer"
        '
        'ComboBoxExUmsatzsteuer
        '
        Me.ComboBoxExUmsatzsteuer.DisplayMember = "Text"
        Me.ComboBoxExUmsatzsteuer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExUmsatzsteuer.FormattingEnabled = True
        Me.ComboBoxExUmsatzsteuer.ItemHeight = 14
        Me.ComboBoxExUmsatzsteuer.Items.AddRange(New Object() {Me.pflichtig, Me.befreit})
        Me.ComboBoxExUmsatzsteuer.Location = New System.Drawing.Point(487, 65)
        Me.ComboBoxExUmsatzsteuer.Name = "ComboBoxExUmsatzsteuer"
        Me.ComboBoxExUmsatzsteuer.Size = New System.Drawing.Size(121, 20)
        Me.ComboBoxExUmsatzsteuer.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ComboBoxExUmsatzsteuer.TabIndex = 21
        '
        'pflichtig
        '
        Me.pflichtig.ForeColor = System.Drawing.Color.Red
        Me.pflichtig.Text = "UmsSt. pflichtig"
        Me.pflichtig.Value = " "
        '
        'befreit
        '
        Me.befreit.ForeColor = System.Drawing.Color.ForestGreen
        Me.befreit.Text = "UmsSt. befreit"
        Me.befreit.Value = "J"
        '
        'TextBoxXSteuernummer
        '
        Me.TextBoxXSteuernummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXSteuernummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXSteuernummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXSteuernummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXSteuernummer.Enabled = False
        Me.TextBoxXSteuernummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXSteuernummer.Location = New System.Drawing.Point(343, 65)
        Me.TextBoxXSteuernummer.Name = "TextBoxXSteuernummer"
        Me.TextBoxXSteuernummer.PreventEnterBeep = True
        Me.TextBoxXSteuernummer.Size = New System.Drawing.Size(138, 20)
        Me.TextBoxXSteuernummer.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(340, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Steuernummer"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Formatvorlage Begleitschein"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(196, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Formatvorlage Urbeleg"
        '
        'CheckBoxViewUrbeleg
        '
        Me.CheckBoxViewUrbeleg.AutoSize = True
        Me.CheckBoxViewUrbeleg.Location = New System.Drawing.Point(692, 108)
        Me.CheckBoxViewUrbeleg.Name = "CheckBoxViewUrbeleg"
        Me.CheckBoxViewUrbeleg.Size = New System.Drawing.Size(213, 17)
        Me.CheckBoxViewUrbeleg.TabIndex = 29
        Me.CheckBoxViewUrbeleg.Text = "Urbelege anzeigen nach dem Erzeugen"
        Me.CheckBoxViewUrbeleg.UseVisualStyleBackColor = True
        '
        'FormPrivatRechnung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1276, 522)
        Me.Controls.Add(Me.CheckBoxViewUrbeleg)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ComboBoxVorlageUrbeleg)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ComboBoxVorlageBegleitschein)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxXSteuernummer)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBoxExUmsatzsteuer)
        Me.Controls.Add(Me.ComboBoxExTestindikator)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBoxExAbrechnungsmonat)
        Me.Controls.Add(Me.ProgressSteps)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxXAbsenderIK)
        Me.Controls.Add(Me.TextBoxXAbrechnungscode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxXTarifkennzeichen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPrivatRechnung"
        Me.Text = "Privatrechnungen erstellen"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBoxXAbsenderIK As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXAbrechnungscode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXTarifkennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumnAbsender As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnEmpfaenger As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnRezept As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnName As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnVorname As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridRow1 As DevComponents.DotNetBar.SuperGrid.GridRow
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GridColumnDetails As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnArzt As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolStripButtonCreateList As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDTA As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridColumnDatenaustauschref As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnDateiname As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripDropDownButtonPrint As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents BelegeDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerordnungenTaxierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumnBelegID As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Drucken As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents EMail As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ProgressSteps As DevComponents.DotNetBar.ProgressSteps
    Friend WithEvents StepItem1 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem2 As DevComponents.DotNetBar.StepItem
    Friend WithEvents StepItem3 As DevComponents.DotNetBar.StepItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExAbrechnungsmonat As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Januar As DevComponents.Editors.ComboItem
    Friend WithEvents Februar As DevComponents.Editors.ComboItem
    Friend WithEvents Maerz As DevComponents.Editors.ComboItem
    Friend WithEvents April As DevComponents.Editors.ComboItem
    Friend WithEvents Mai As DevComponents.Editors.ComboItem
    Friend WithEvents Juni As DevComponents.Editors.ComboItem
    Friend WithEvents Juli As DevComponents.Editors.ComboItem
    Friend WithEvents August As DevComponents.Editors.ComboItem
    Friend WithEvents September As DevComponents.Editors.ComboItem
    Friend WithEvents Oktober As DevComponents.Editors.ComboItem
    Friend WithEvents November As DevComponents.Editors.ComboItem
    Friend WithEvents Dezember As DevComponents.Editors.ComboItem
    Friend WithEvents ComboBoxExTestindikator As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Testdatei As DevComponents.Editors.ComboItem
    Friend WithEvents Erprobungsdatei As DevComponents.Editors.ComboItem
    Friend WithEvents Echtdatei As DevComponents.Editors.ComboItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExUmsatzsteuer As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents pflichtig As DevComponents.Editors.ComboItem
    Friend WithEvents befreit As DevComponents.Editors.ComboItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXSteuernummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStripButtonUrbelege As System.Windows.Forms.ToolStripButton
    Friend WithEvents DTAerzeugt As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents signed As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents encrypted As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents sent As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents StepItem4 As DevComponents.DotNetBar.StepItem
    Friend WithEvents Rechnungsnummer As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVorlageUrbeleg As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxVorlageBegleitschein As System.Windows.Forms.ComboBox
    Friend WithEvents CustomValidator1 As DevComponents.DotNetBar.Validator.CustomValidator
    Friend WithEvents CustomValidator3 As DevComponents.DotNetBar.Validator.CustomValidator
    Friend WithEvents CustomValidator2 As DevComponents.DotNetBar.Validator.CustomValidator
    Friend WithEvents ToolStripButtonLaden As System.Windows.Forms.ToolStripButton
    Friend WithEvents BriefumschlägeBedruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBoxViewUrbeleg As System.Windows.Forms.CheckBox

End Class
