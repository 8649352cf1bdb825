<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTelefontermin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTelefontermin))
        Me.TextBoxXBemerkung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXTermin = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXDauer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DateTimeInputDatum = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxExResourcen = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ResourceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetResource = New Minezo.DataSetResource()
        Me.ComboBoxExStandort = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.StandorteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet2 = New Minezo.DataSet2()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StandorteTableAdapter = New Minezo.DataSet2TableAdapters.StandorteTableAdapter()
        Me.ResourceTableAdapter = New Minezo.DataSetResourceTableAdapters.ResourceTableAdapter()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonSpeichern = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBeenden = New System.Windows.Forms.ToolStripButton()
        CType(Me.DateTimeInputDatum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetResource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StandorteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TextBoxXBemerkung.Location = New System.Drawing.Point(69, 120)
        Me.TextBoxXBemerkung.MaxLength = 400
        Me.TextBoxXBemerkung.Multiline = True
        Me.TextBoxXBemerkung.Name = "TextBoxXBemerkung"
        Me.TextBoxXBemerkung.PreventEnterBeep = True
        Me.TextBoxXBemerkung.Size = New System.Drawing.Size(200, 60)
        Me.TextBoxXBemerkung.TabIndex = 19
        '
        'TextBoxXTermin
        '
        Me.TextBoxXTermin.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTermin.Border.Class = "TextBoxBorder"
        Me.TextBoxXTermin.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTermin.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTermin.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTermin.Location = New System.Drawing.Point(69, 94)
        Me.TextBoxXTermin.Name = "TextBoxXTermin"
        Me.TextBoxXTermin.PreventEnterBeep = True
        Me.TextBoxXTermin.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxXTermin.TabIndex = 18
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
        Me.TextBoxXDauer.Location = New System.Drawing.Point(69, 63)
        Me.TextBoxXDauer.Name = "TextBoxXDauer"
        Me.TextBoxXDauer.PreventEnterBeep = True
        Me.TextBoxXDauer.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXDauer.TabIndex = 17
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
        Me.DateTimeInputDatum.Location = New System.Drawing.Point(69, 37)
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
        Me.DateTimeInputDatum.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.DateTimeInputDatum.TabIndex = 16
        Me.DateTimeInputDatum.TimeSelectorTimeFormat = DevComponents.Editors.DateTimeAdv.eTimeSelectorFormat.Time24H
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Dauer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(4, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Termin"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Bemerkung"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Datum"
        '
        'ComboBoxExResourcen
        '
        Me.ComboBoxExResourcen.DataSource = Me.ResourceBindingSource
        Me.ComboBoxExResourcen.DisplayMember = "Beschreibung"
        Me.ComboBoxExResourcen.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExResourcen.DropDownColumns = "ResourceNr,RaumNr,Standort,Beschreibung"
        Me.ComboBoxExResourcen.DropDownColumnsHeaders = "Nr." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Raum Nr." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standort" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Beschre" &
    "ibung"
        Me.ComboBoxExResourcen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExResourcen.FormattingEnabled = True
        Me.ComboBoxExResourcen.ItemHeight = 14
        Me.ComboBoxExResourcen.Location = New System.Drawing.Point(69, 212)
        Me.ComboBoxExResourcen.Name = "ComboBoxExResourcen"
        Me.ComboBoxExResourcen.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxExResourcen.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ComboBoxExResourcen.TabIndex = 31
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
        Me.ComboBoxExStandort.Location = New System.Drawing.Point(69, 186)
        Me.ComboBoxExStandort.Name = "ComboBoxExStandort"
        Me.ComboBoxExStandort.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxExStandort.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ComboBoxExStandort.TabIndex = 30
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Standort"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 219)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Resource"
        '
        'StandorteTableAdapter
        '
        Me.StandorteTableAdapter.ClearBeforeFill = True
        '
        'ResourceTableAdapter
        '
        Me.ResourceTableAdapter.ClearBeforeFill = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSpeichern, Me.ToolStripButtonBeenden})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(375, 25)
        Me.ToolStrip1.TabIndex = 36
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
        'FormTelefontermin
        '
        Me.ClientSize = New System.Drawing.Size(375, 253)
        Me.Controls.Add(Me.ToolStrip1)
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
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTelefontermin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.Text = "Neuen Telefontermin..."
        CType(Me.DateTimeInputDatum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetResource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StandorteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxXBemerkung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXTermin As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXDauer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInputDatum As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExResourcen As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxExStandort As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataSet2 As Minezo.DataSet2
    Friend WithEvents StandorteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StandorteTableAdapter As Minezo.DataSet2TableAdapters.StandorteTableAdapter
    Friend WithEvents DataSetResource As Minezo.DataSetResource
    Friend WithEvents ResourceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResourceTableAdapter As Minezo.DataSetResourceTableAdapters.ResourceTableAdapter
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonSpeichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBeenden As System.Windows.Forms.ToolStripButton
End Class
