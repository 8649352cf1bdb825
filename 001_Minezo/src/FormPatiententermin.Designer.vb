<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPatiententermin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPatiententermin))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonSpeichern = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBeenden = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxExResourcen = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ResourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetResource = New Minezo.DataSetResource()
        Me.ComboBoxExStandort = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.StandorteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New Minezo.DataSet2()
        Me.TextBoxXBemerkung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXTermin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXDauer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DateTimeInputDatum = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StandorteTableAdapter = New Minezo.DataSet2TableAdapters.StandorteTableAdapter()
        Me.ResourceTableAdapter = New Minezo.DataSetResourceTableAdapters.ResourceTableAdapter()
        Me.IntegerInputIDX = New DevComponents.Editors.IntegerInput()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Bitte wählen Sie einen Patienten aus")
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Bitte geben Sie eine korrekte Termindauer ein")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Bitte geben Sie ein korrektes Datum ein")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ResourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StandorteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInputDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputIDX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSpeichern, Me.ToolStripButtonBeenden})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(345, 25)
        Me.ToolStrip1.TabIndex = 37
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonSpeichern
        '
        Me.ToolStripButtonSpeichern.ForeColor = System.Drawing.Color.Green
        Me.ToolStripButtonSpeichern.Image = My.Resources.Resources.done
        Me.ToolStripButtonSpeichern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSpeichern.Name = "ToolStripButtonSpeichern"
        Me.ToolStripButtonSpeichern.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripButtonSpeichern.Text = "Speichern und beenden"
        '
        'ToolStripButtonBeenden
        '
        Me.ToolStripButtonBeenden.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonBeenden.ForeColor = System.Drawing.Color.Red
        Me.ToolStripButtonBeenden.Image = My.Resources.Resources.exit13
        Me.ToolStripButtonBeenden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBeenden.Name = "ToolStripButtonBeenden"
        Me.ToolStripButtonBeenden.Size = New System.Drawing.Size(172, 22)
        Me.ToolStripButtonBeenden.Text = "Beenden ohne zu speichern"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Resource"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "Standort"
        '
        'ComboBoxExResourcen
        '
        Me.ComboBoxExResourcen.DataSource = Me.ResourceBindingSource
        Me.ComboBoxExResourcen.DisplayMember = "Beschreibung"
        Me.ComboBoxExResourcen.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExResourcen.DropDownColumns = "ResourceNr,RaumNr,Standort,Beschreibung"
        Me.ComboBoxExResourcen.DropDownColumnsHeaders = "Nr." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Raum Nr." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standort" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Beschreibung"
        Me.ComboBoxExResourcen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExResourcen.FormattingEnabled = True
        Me.ComboBoxExResourcen.ItemHeight = 14
        Me.ComboBoxExResourcen.Location = New System.Drawing.Point(80, 203)
        Me.ComboBoxExResourcen.Name = "ComboBoxExResourcen"
        Me.ComboBoxExResourcen.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxExResourcen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExResourcen.TabIndex = 47
        Me.ComboBoxExResourcen.ValueMember = "IDX"
        '
        'ResourceBindingSource
        '
        Me.ResourceBindingSource.DataMember = "Resource"
        Me.ResourceBindingSource.DataSource = Me.DataSetResource
        '
        'DataSetResource
        '
        Me.DataSetResource.DataSetName = "DataSetResource"
        Me.DataSetResource.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBoxExStandort
        '
        Me.ComboBoxExStandort.DataSource = Me.StandorteBindingSource
        Me.ComboBoxExStandort.DisplayMember = "Beschreibung"
        Me.ComboBoxExStandort.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExStandort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExStandort.FormattingEnabled = True
        Me.ComboBoxExStandort.ItemHeight = 14
        Me.ComboBoxExStandort.Location = New System.Drawing.Point(80, 177)
        Me.ComboBoxExStandort.Name = "ComboBoxExStandort"
        Me.ComboBoxExStandort.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxExStandort.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExStandort.TabIndex = 46
        Me.ComboBoxExStandort.ValueMember = "IDX"
        '
        'StandorteBindingSource
        '
        Me.StandorteBindingSource.DataMember = "Standorte"
        Me.StandorteBindingSource.DataSource = Me.DataSet2
        '
        'DataSet2
        '
        Me.DataSet2.DataSetName = "DataSet2"
        Me.DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBoxXBemerkung
        '
        Me.TextBoxXBemerkung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXBemerkung.Border.Class = "TextBoxBorder"
        Me.TextBoxXBemerkung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBemerkung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBemerkung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBemerkung.Location = New System.Drawing.Point(80, 111)
        Me.TextBoxXBemerkung.MaxLength = 400
        Me.TextBoxXBemerkung.Multiline = True
        Me.TextBoxXBemerkung.Name = "TextBoxXBemerkung"
        Me.TextBoxXBemerkung.PreventEnterBeep = True
        Me.TextBoxXBemerkung.Size = New System.Drawing.Size(200, 60)
        Me.TextBoxXBemerkung.TabIndex = 45
        '
        'TextBoxXTermin
        '
        Me.TextBoxXTermin.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTermin.Border.Class = "TextBoxBorder"
        Me.TextBoxXTermin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTermin.ButtonCustom.Visible = True
        Me.TextBoxXTermin.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTermin.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTermin.Location = New System.Drawing.Point(80, 80)
        Me.TextBoxXTermin.Name = "TextBoxXTermin"
        Me.TextBoxXTermin.PreventEnterBeep = True
        Me.TextBoxXTermin.ReadOnly = True
        Me.TextBoxXTermin.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxXTermin.TabIndex = 44
        Me.SuperValidator1.SetValidator1(Me.TextBoxXTermin, Me.RequiredFieldValidator2)
        '
        'TextBoxXDauer
        '
        Me.TextBoxXDauer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXDauer.Border.Class = "TextBoxBorder"
        Me.TextBoxXDauer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDauer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXDauer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXDauer.Location = New System.Drawing.Point(80, 54)
        Me.TextBoxXDauer.Name = "TextBoxXDauer"
        Me.TextBoxXDauer.PreventEnterBeep = True
        Me.TextBoxXDauer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXDauer.TabIndex = 43
        Me.SuperValidator1.SetValidator1(Me.TextBoxXDauer, Me.RequiredFieldValidator4)
        '
        'DateTimeInputDatum
        '
        '
        '
        '
        Me.DateTimeInputDatum.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputDatum.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputDatum.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputDatum.ButtonDropDown.Visible = True
        Me.DateTimeInputDatum.CustomFormat = "dd MMMM yyyy H:mm"
        Me.DateTimeInputDatum.DateTimeSelectorVisibility = DevComponents.Editors.DateTimeAdv.eDateTimeSelectorVisibility.Both
        Me.DateTimeInputDatum.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.DateTimeInputDatum.IsPopupCalendarOpen = False
        Me.DateTimeInputDatum.Location = New System.Drawing.Point(80, 28)
        '
        '
        '
        Me.DateTimeInputDatum.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInputDatum.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputDatum.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputDatum.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputDatum.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputDatum.MonthCalendar.DayClickAutoClosePopup = False
        Me.DateTimeInputDatum.MonthCalendar.DisplayMonth = New Date(2015, 5, 1, 0, 0, 0, 0)
        Me.DateTimeInputDatum.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputDatum.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputDatum.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInputDatum.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputDatum.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputDatum.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputDatum.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputDatum.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputDatum.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputDatum.Name = "DateTimeInputDatum"
        Me.DateTimeInputDatum.Size = New System.Drawing.Size(200, 20)
        Me.DateTimeInputDatum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInputDatum.TabIndex = 42
        Me.DateTimeInputDatum.TimeSelectorTimeFormat = DevComponents.Editors.DateTimeAdv.eTimeSelectorFormat.Time24H
        Me.SuperValidator1.SetValidator1(Me.DateTimeInputDatum, Me.RequiredFieldValidator3)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 41
        Me.Label7.Text = "Dauer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Patient:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Bemerkung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Datum"
        '
        'StandorteTableAdapter
        '
        Me.StandorteTableAdapter.ClearBeforeFill = True
        '
        'ResourceTableAdapter
        '
        Me.ResourceTableAdapter.ClearBeforeFill = True
        '
        'IntegerInputIDX
        '
        '
        '
        '
        Me.IntegerInputIDX.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputIDX.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputIDX.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputIDX.IsInputReadOnly = True
        Me.IntegerInputIDX.Location = New System.Drawing.Point(200, 54)
        Me.IntegerInputIDX.Name = "IntegerInputIDX"
        Me.IntegerInputIDX.ShowUpDown = True
        Me.IntegerInputIDX.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputIDX.TabIndex = 50
        Me.IntegerInputIDX.Visible = False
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
        Me.RequiredFieldValidator2.ErrorMessage = "Bitte wählen Sie einen Patienten aus"
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Bitte geben Sie eine korrekte Termindauer ein"
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Bitte geben Sie ein korrektes Datum ein"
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
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'FormPatiententermin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 261)
        Me.Controls.Add(Me.IntegerInputIDX)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxExResourcen)
        Me.Controls.Add(Me.ComboBoxExStandort)
        Me.Controls.Add(Me.TextBoxXBemerkung)
        Me.Controls.Add(Me.TextBoxXTermin)
        Me.Controls.Add(Me.TextBoxXDauer)
        Me.Controls.Add(Me.DateTimeInputDatum)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPatiententermin"
        Me.Text = "Patiententermin anlegen"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ResourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StandorteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInputDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputIDX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonSpeichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBeenden As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExResourcen As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxExStandort As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxXBemerkung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXTermin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXDauer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInputDatum As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataSet2 As Minezo.DataSet2
    Friend WithEvents StandorteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StandorteTableAdapter As Minezo.DataSet2TableAdapters.StandorteTableAdapter
    Friend WithEvents DataSetResource As Minezo.DataSetResource
    Friend WithEvents ResourceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResourceTableAdapter As Minezo.DataSetResourceTableAdapters.ResourceTableAdapter
    Friend WithEvents IntegerInputIDX As DevComponents.Editors.IntegerInput
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
End Class
