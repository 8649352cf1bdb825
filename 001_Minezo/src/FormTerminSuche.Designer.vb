<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTerminSuche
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AdvTreeTerminliste = New DevComponents.AdvTree.AdvTree()
        Me.ColumnHeader5 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader6 = New DevComponents.AdvTree.ColumnHeader()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ComboTreeRezepte = New DevComponents.DotNetBar.Controls.ComboTree()
        Me.TextBoxXPatient = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBoxMo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxFr = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxMi = New System.Windows.Forms.CheckBox()
        Me.CheckBoxDi = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSo = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSa = New System.Windows.Forms.CheckBox()
        Me.DateTimeInputSucheBis = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IntegerInputDauer = New DevComponents.Editors.IntegerInput()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonSuchen = New System.Windows.Forms.Button()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Wochentag = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ButtonEintragen = New System.Windows.Forms.Button()
        Me.SuperValidatorDauer = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorEintragen = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ComboBoxMittarbeiter = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.TimeSelector1 = New DevComponents.Editors.DateTimeAdv.TimeSelector()
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        CType(Me.AdvTreeTerminliste, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInputSucheBis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInputDauer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(13, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 15)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Weitere Termine "
        '
        'AdvTreeTerminliste
        '
        Me.AdvTreeTerminliste.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTreeTerminliste.AllowDrop = True
        Me.AdvTreeTerminliste.BackColor = System.Drawing.SystemColors.Window
        '
        '
        '
        Me.AdvTreeTerminliste.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTreeTerminliste.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTreeTerminliste.Columns.Add(Me.ColumnHeader5)
        Me.AdvTreeTerminliste.Columns.Add(Me.ColumnHeader6)
        Me.AdvTreeTerminliste.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.AdvTreeTerminliste.Location = New System.Drawing.Point(13, 115)
        Me.AdvTreeTerminliste.Name = "AdvTreeTerminliste"
        Me.AdvTreeTerminliste.NodesConnector = Me.NodeConnector1
        Me.AdvTreeTerminliste.NodeStyle = Me.ElementStyle1
        Me.AdvTreeTerminliste.PathSeparator = ";"
        Me.AdvTreeTerminliste.Size = New System.Drawing.Size(203, 241)
        Me.AdvTreeTerminliste.Styles.Add(Me.ElementStyle1)
        Me.AdvTreeTerminliste.TabIndex = 27
        Me.AdvTreeTerminliste.Text = "AdvTree1"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Name = "ColumnHeader5"
        Me.ColumnHeader5.Text = "Datum"
        Me.ColumnHeader5.Width.Absolute = 150
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Name = "ColumnHeader6"
        Me.ColumnHeader6.Text = "W"
        Me.ColumnHeader6.Width.Absolute = 150
        '
        'NodeConnector1
        '
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        '
        'ElementStyle1
        '
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.ControlText
        '
        'ComboTreeRezepte
        '
        Me.ComboTreeRezepte.BackColor = System.Drawing.SystemColors.Window
        '
        '
        '
        Me.ComboTreeRezepte.BackgroundStyle.Class = "TextBoxBorder"
        Me.ComboTreeRezepte.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ComboTreeRezepte.ButtonDropDown.Visible = True
        Me.ComboTreeRezepte.DropDownWidth = 500
        Me.ComboTreeRezepte.GridLinesColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboTreeRezepte.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.ComboTreeRezepte.Location = New System.Drawing.Point(13, 38)
        Me.ComboTreeRezepte.Name = "ComboTreeRezepte"
        Me.ComboTreeRezepte.Size = New System.Drawing.Size(199, 20)
        Me.ComboTreeRezepte.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ComboTreeRezepte.TabIndex = 26
        Me.SuperValidatorEintragen.SetValidator1(Me.ComboTreeRezepte, Me.RequiredFieldValidator3)
        Me.ComboTreeRezepte.WatermarkText = "Rezepte"
        '
        'TextBoxXPatient
        '
        Me.TextBoxXPatient.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPatient.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatient.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatient.ButtonCustom.Visible = True
        Me.TextBoxXPatient.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPatient.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPatient.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxXPatient.Name = "TextBoxXPatient"
        Me.TextBoxXPatient.PreventEnterBeep = True
        Me.TextBoxXPatient.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxXPatient.TabIndex = 25
        Me.SuperValidatorEintragen.SetValidator1(Me.TextBoxXPatient, Me.RequiredFieldValidator2)
        Me.TextBoxXPatient.WatermarkText = "Patient"
        '
        'CheckBoxMo
        '
        Me.CheckBoxMo.AutoSize = True
        Me.CheckBoxMo.Location = New System.Drawing.Point(241, 82)
        Me.CheckBoxMo.Name = "CheckBoxMo"
        Me.CheckBoxMo.Size = New System.Drawing.Size(62, 17)
        Me.CheckBoxMo.TabIndex = 29
        Me.CheckBoxMo.Text = "Montag"
        Me.CheckBoxMo.UseVisualStyleBackColor = True
        '
        'CheckBoxFr
        '
        Me.CheckBoxFr.AutoSize = True
        Me.CheckBoxFr.Location = New System.Drawing.Point(344, 82)
        Me.CheckBoxFr.Name = "CheckBoxFr"
        Me.CheckBoxFr.Size = New System.Drawing.Size(58, 17)
        Me.CheckBoxFr.TabIndex = 30
        Me.CheckBoxFr.Text = "Freitag"
        Me.CheckBoxFr.UseVisualStyleBackColor = True
        '
        'CheckBoxDo
        '
        Me.CheckBoxDo.AutoSize = True
        Me.CheckBoxDo.Location = New System.Drawing.Point(241, 169)
        Me.CheckBoxDo.Name = "CheckBoxDo"
        Me.CheckBoxDo.Size = New System.Drawing.Size(81, 17)
        Me.CheckBoxDo.TabIndex = 31
        Me.CheckBoxDo.Text = "Donnerstag"
        Me.CheckBoxDo.UseVisualStyleBackColor = True
        '
        'CheckBoxMi
        '
        Me.CheckBoxMi.AutoSize = True
        Me.CheckBoxMi.Location = New System.Drawing.Point(241, 140)
        Me.CheckBoxMi.Name = "CheckBoxMi"
        Me.CheckBoxMi.Size = New System.Drawing.Size(69, 17)
        Me.CheckBoxMi.TabIndex = 32
        Me.CheckBoxMi.Text = "Mittwoch"
        Me.CheckBoxMi.UseVisualStyleBackColor = True
        '
        'CheckBoxDi
        '
        Me.CheckBoxDi.AutoSize = True
        Me.CheckBoxDi.Location = New System.Drawing.Point(241, 111)
        Me.CheckBoxDi.Name = "CheckBoxDi"
        Me.CheckBoxDi.Size = New System.Drawing.Size(68, 17)
        Me.CheckBoxDi.TabIndex = 33
        Me.CheckBoxDi.Text = "Dienstag"
        Me.CheckBoxDi.UseVisualStyleBackColor = True
        '
        'CheckBoxSo
        '
        Me.CheckBoxSo.AutoSize = True
        Me.CheckBoxSo.Location = New System.Drawing.Point(344, 140)
        Me.CheckBoxSo.Name = "CheckBoxSo"
        Me.CheckBoxSo.Size = New System.Drawing.Size(66, 17)
        Me.CheckBoxSo.TabIndex = 34
        Me.CheckBoxSo.Text = "Sonntag"
        Me.CheckBoxSo.UseVisualStyleBackColor = True
        '
        'CheckBoxSa
        '
        Me.CheckBoxSa.AutoSize = True
        Me.CheckBoxSa.Location = New System.Drawing.Point(344, 111)
        Me.CheckBoxSa.Name = "CheckBoxSa"
        Me.CheckBoxSa.Size = New System.Drawing.Size(67, 17)
        Me.CheckBoxSa.TabIndex = 35
        Me.CheckBoxSa.Text = "Samstag"
        Me.CheckBoxSa.UseVisualStyleBackColor = True
        '
        'DateTimeInputSucheBis
        '
        '
        '
        '
        Me.DateTimeInputSucheBis.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputSucheBis.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputSucheBis.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputSucheBis.ButtonDropDown.Visible = True
        Me.DateTimeInputSucheBis.IsPopupCalendarOpen = False
        Me.DateTimeInputSucheBis.Location = New System.Drawing.Point(13, 375)
        '
        '
        '
        Me.DateTimeInputSucheBis.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInputSucheBis.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputSucheBis.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputSucheBis.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputSucheBis.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputSucheBis.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
        Me.DateTimeInputSucheBis.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputSucheBis.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputSucheBis.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInputSucheBis.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputSucheBis.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputSucheBis.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputSucheBis.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputSucheBis.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputSucheBis.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputSucheBis.Name = "DateTimeInputSucheBis"
        Me.DateTimeInputSucheBis.Size = New System.Drawing.Size(200, 20)
        Me.DateTimeInputSucheBis.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.DateTimeInputSucheBis.TabIndex = 36
        Me.DateTimeInputSucheBis.WatermarkText = "Termine bis einschliesslich"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 359)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Suche Termine bis einschl.:"
        '
        'IntegerInputDauer
        '
        '
        '
        '
        Me.IntegerInputDauer.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInputDauer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInputDauer.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInputDauer.Location = New System.Drawing.Point(344, 205)
        Me.IntegerInputDauer.MinValue = 0
        Me.IntegerInputDauer.Name = "IntegerInputDauer"
        Me.IntegerInputDauer.ShowUpDown = True
        Me.IntegerInputDauer.Size = New System.Drawing.Size(80, 20)
        Me.IntegerInputDauer.TabIndex = 42
        Me.SuperValidatorDauer.SetValidator1(Me.IntegerInputDauer, Me.RequiredFieldValidator1)
        Me.IntegerInputDauer.WatermarkText = "Termindauer"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(344, 189)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Dauer:"
        '
        'ButtonSuchen
        '
        Me.ButtonSuchen.Location = New System.Drawing.Point(241, 405)
        Me.ButtonSuchen.Name = "ButtonSuchen"
        Me.ButtonSuchen.Size = New System.Drawing.Size(185, 23)
        Me.ButtonSuchen.TabIndex = 44
        Me.ButtonSuchen.Text = "Suchen"
        Me.ButtonSuchen.UseVisualStyleBackColor = True
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(459, 11)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Wochentag)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(421, 384)
        Me.SuperGridControl1.TabIndex = 45
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.AllowEdit = False
        Me.GridColumn1.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn1.DisplayIndex = 2
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimePickerEditControl)
        Me.GridColumn1.HeaderText = "Datum"
        Me.GridColumn1.InfoImage = My.Resources.Resources.done
        Me.GridColumn1.Name = "Datum"
        '
        'GridColumn2
        '
        Me.GridColumn2.AllowEdit = False
        Me.GridColumn2.DisplayIndex = 4
        Me.GridColumn2.HeaderText = "Dauer"
        Me.GridColumn2.Name = "Dauer"
        Me.GridColumn2.Width = 60
        '
        'GridColumn3
        '
        Me.GridColumn3.DisplayIndex = 0
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn3.HeaderText = ""
        Me.GridColumn3.Name = "Uebernehmen"
        Me.GridColumn3.Width = 25
        '
        'GridColumn4
        '
        Me.GridColumn4.AllowEdit = False
        Me.GridColumn4.DisplayIndex = 3
        Me.GridColumn4.HeaderText = "Uhrzeit"
        Me.GridColumn4.Name = "Uhrzeit"
        Me.GridColumn4.Width = 90
        '
        'Wochentag
        '
        Me.Wochentag.AllowEdit = False
        Me.Wochentag.DisplayIndex = 1
        Me.Wochentag.HeaderText = "Tag"
        Me.Wochentag.Name = "Wochentag"
        '
        'ButtonEintragen
        '
        Me.ButtonEintragen.Location = New System.Drawing.Point(459, 405)
        Me.ButtonEintragen.Name = "ButtonEintragen"
        Me.ButtonEintragen.Size = New System.Drawing.Size(421, 23)
        Me.ButtonEintragen.TabIndex = 46
        Me.ButtonEintragen.Text = "Markierte Termine eintragen"
        Me.ButtonEintragen.UseVisualStyleBackColor = True
        '
        'SuperValidatorDauer
        '
        Me.SuperValidatorDauer.ContainerControl = Me
        Me.SuperValidatorDauer.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidatorDauer.Highlighter = Me.Highlighter1
        Me.SuperValidatorDauer.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'SuperValidatorEintragen
        '
        Me.SuperValidatorEintragen.ContainerControl = Me
        Me.SuperValidatorEintragen.ErrorProvider = Me.ErrorProvider2
        Me.SuperValidatorEintragen.Highlighter = Me.Highlighter2
        Me.SuperValidatorEintragen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator3
        '
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider2.ContainerControl = Me
        '
        'Highlighter2
        '
        Me.Highlighter2.ContainerControl = Me
        Me.Highlighter2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ComboBoxMittarbeiter
        '
        Me.ComboBoxMittarbeiter.DisplayMember = "Text"
        Me.ComboBoxMittarbeiter.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxMittarbeiter.FormattingEnabled = True
        Me.ComboBoxMittarbeiter.ItemHeight = 14
        Me.ComboBoxMittarbeiter.Location = New System.Drawing.Point(12, 64)
        Me.ComboBoxMittarbeiter.Name = "ComboBoxMittarbeiter"
        Me.ComboBoxMittarbeiter.Size = New System.Drawing.Size(200, 20)
        Me.ComboBoxMittarbeiter.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ComboBoxMittarbeiter.TabIndex = 47
        Me.SuperValidatorEintragen.SetValidator1(Me.ComboBoxMittarbeiter, Me.RequiredFieldValidator6)
        Me.ComboBoxMittarbeiter.WatermarkText = "Mitarbeiter"
        '
        'RequiredFieldValidator6
        '
        Me.RequiredFieldValidator6.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator6.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'TimeSelector1
        '
        Me.TimeSelector1.AutoSize = True
        '
        '
        '
        Me.TimeSelector1.BackgroundStyle.Class = "ItemPanel"
        Me.TimeSelector1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TimeSelector1.ClearText = "rücksetzen"
        '
        '
        '
        Me.TimeSelector1.ContainerControlProcessDialogKey = True
        Me.TimeSelector1.HourText = "Stunde"
        Me.TimeSelector1.Location = New System.Drawing.Point(241, 234)
        Me.TimeSelector1.Name = "TimeSelector1"
        Me.TimeSelector1.OkButtonVisible = False
        Me.TimeSelector1.SelectedTime = System.TimeSpan.Parse("08:00:00")
        Me.TimeSelector1.SelectorType = DevComponents.Editors.DateTimeAdv.eTimeSelectorType.MonthCalendarStyle
        Me.TimeSelector1.Size = New System.Drawing.Size(185, 161)
        Me.TimeSelector1.TimeFormat = DevComponents.Editors.DateTimeAdv.eTimeSelectorFormat.Time24H
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(238, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Uhrzeit:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(241, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(185, 64)
        Me.RichTextBox1.TabIndex = 49
        Me.RichTextBox1.Text = "Geben Sie die Wochentage und die Uhrzeit an, an denen nach freien Terminen gesuch" &
    "t werden soll" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FormTerminSuche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 451)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.TimeSelector1)
        Me.Controls.Add(Me.ComboBoxMittarbeiter)
        Me.Controls.Add(Me.ButtonEintragen)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.ButtonSuchen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.IntegerInputDauer)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimeInputSucheBis)
        Me.Controls.Add(Me.CheckBoxSa)
        Me.Controls.Add(Me.CheckBoxSo)
        Me.Controls.Add(Me.CheckBoxDi)
        Me.Controls.Add(Me.CheckBoxMi)
        Me.Controls.Add(Me.CheckBoxDo)
        Me.Controls.Add(Me.CheckBoxFr)
        Me.Controls.Add(Me.CheckBoxMo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AdvTreeTerminliste)
        Me.Controls.Add(Me.ComboTreeRezepte)
        Me.Controls.Add(Me.TextBoxXPatient)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormTerminSuche"
        Me.Text = "Freie Termine suchen..."
        CType(Me.AdvTreeTerminliste, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInputSucheBis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInputDauer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AdvTreeTerminliste As DevComponents.AdvTree.AdvTree
    Friend WithEvents ColumnHeader5 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader6 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ComboTreeRezepte As DevComponents.DotNetBar.Controls.ComboTree
    Friend WithEvents TextBoxXPatient As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxMo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFr As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMi As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDi As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSa As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimeInputSucheBis As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IntegerInputDauer As DevComponents.Editors.IntegerInput
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonSuchen As System.Windows.Forms.Button
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ButtonEintragen As System.Windows.Forms.Button
    Friend WithEvents SuperValidatorDauer As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents SuperValidatorEintragen As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ComboBoxMittarbeiter As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Wochentag As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents TimeSelector1 As DevComponents.Editors.DateTimeAdv.TimeSelector
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RequiredFieldValidator6 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
End Class
