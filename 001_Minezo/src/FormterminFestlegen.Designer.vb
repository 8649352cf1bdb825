<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormterminFestlegen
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
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ComboBoxMittarbeiter = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ButtonXOK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonCancel = New DevComponents.DotNetBar.ButtonX()
        Me.ComboBoxExKategorie = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.IntegerInput1Dauer = New DevComponents.Editors.IntegerInput()
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ButtonXWeitere = New DevComponents.DotNetBar.ButtonX()
        Me.MonthCalendarAdv1 = New DevComponents.Editors.DateTimeAdv.MonthCalendarAdv()
        Me.LabelAnzahlTermine = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxX1UhrzeitFuerAlle = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX1PreislisteUeberschreiben = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.DateTimeInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IntegerInput1Dauer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DateTimeInput1
        '
        '
        '
        '
        Me.DateTimeInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInput1.ButtonDropDown.Visible = True
        Me.DateTimeInput1.CustomFormat = "dddd dd.MM.yyyy 'um' HH.mm"
        Me.DateTimeInput1.DateTimeSelectorVisibility = DevComponents.Editors.DateTimeAdv.eDateTimeSelectorVisibility.Both
        Me.DateTimeInput1.FocusHighlightEnabled = True
        Me.DateTimeInput1.Format = DevComponents.Editors.eDateTimePickerFormat.[Long]
        Me.DateTimeInput1.IsPopupCalendarOpen = False
        Me.DateTimeInput1.Location = New System.Drawing.Point(12, 12)
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput1.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInput1.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.DayClickAutoClosePopup = False
        Me.DateTimeInput1.MonthCalendar.DayNames = New String() {"Montag", "Dienstag", "Mittwoch", "Donnerstag", "Freitag", "Samstag", "Sonntag"}
        Me.DateTimeInput1.MonthCalendar.DisplayMonth = New Date(2016, 3, 1, 0, 0, 0, 0)
        Me.DateTimeInput1.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInput1.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInput1.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.DateTimeInput1.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInput1.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput1.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(296, 20)
        Me.DateTimeInput1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInput1.TabIndex = 0
        Me.SuperValidator1.SetValidator1(Me.DateTimeInput1, Me.RequiredFieldValidator1)
        '
        'ComboBoxMittarbeiter
        '
        Me.ComboBoxMittarbeiter.DisplayMember = "Text"
        Me.ComboBoxMittarbeiter.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxMittarbeiter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMittarbeiter.FocusHighlightEnabled = True
        Me.ComboBoxMittarbeiter.FormattingEnabled = True
        Me.ComboBoxMittarbeiter.ItemHeight = 14
        Me.ComboBoxMittarbeiter.Location = New System.Drawing.Point(10, 65)
        Me.ComboBoxMittarbeiter.Name = "ComboBoxMittarbeiter"
        Me.ComboBoxMittarbeiter.Size = New System.Drawing.Size(296, 20)
        Me.ComboBoxMittarbeiter.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxMittarbeiter.TabIndex = 48
        Me.SuperValidator1.SetValidator1(Me.ComboBoxMittarbeiter, Me.RequiredFieldValidator2)
        Me.ComboBoxMittarbeiter.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
        Me.ComboBoxMittarbeiter.WatermarkText = "Mitarbeiter"
        '
        'ButtonXOK
        '
        Me.ButtonXOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXOK.BackColor = System.Drawing.Color.Green
        Me.ButtonXOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXOK.Location = New System.Drawing.Point(12, 154)
        Me.ButtonXOK.Name = "ButtonXOK"
        Me.ButtonXOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXOK.TabIndex = 49
        Me.ButtonXOK.Text = "Übernehmen"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonCancel.BackColor = System.Drawing.Color.Red
        Me.ButtonCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonCancel.Location = New System.Drawing.Point(242, 154)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(66, 23)
        Me.ButtonCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonCancel.TabIndex = 50
        Me.ButtonCancel.Text = "Abbrechen"
        '
        'ComboBoxExKategorie
        '
        Me.ComboBoxExKategorie.DisplayMember = "Text"
        Me.ComboBoxExKategorie.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExKategorie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExKategorie.FocusHighlightEnabled = True
        Me.ComboBoxExKategorie.FormattingEnabled = True
        Me.ComboBoxExKategorie.ItemHeight = 14
        Me.ComboBoxExKategorie.Location = New System.Drawing.Point(10, 91)
        Me.ComboBoxExKategorie.Name = "ComboBoxExKategorie"
        Me.ComboBoxExKategorie.Size = New System.Drawing.Size(296, 20)
        Me.ComboBoxExKategorie.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ComboBoxExKategorie.TabIndex = 51
        Me.SuperValidator1.SetValidator1(Me.ComboBoxExKategorie, Me.RequiredFieldValidator3)
        Me.ComboBoxExKategorie.WatermarkBehavior = DevComponents.DotNetBar.eWatermarkBehavior.HideNonFocused
        Me.ComboBoxExKategorie.WatermarkText = "Kategorie"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
        'IntegerInput1Dauer
        '
        '
        '
        '
        Me.IntegerInput1Dauer.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInput1Dauer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInput1Dauer.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInput1Dauer.FocusHighlightEnabled = True
        Me.IntegerInput1Dauer.Location = New System.Drawing.Point(77, 120)
        Me.IntegerInput1Dauer.MaxValue = 1440
        Me.IntegerInput1Dauer.MinValue = 0
        Me.IntegerInput1Dauer.Name = "IntegerInput1Dauer"
        Me.IntegerInput1Dauer.Size = New System.Drawing.Size(54, 20)
        Me.IntegerInput1Dauer.TabIndex = 57
        Me.SuperValidator1.SetValidator1(Me.IntegerInput1Dauer, Me.RequiredFieldValidator4)
        Me.IntegerInput1Dauer.Value = 45
        '
        'RequiredFieldValidator4
        '
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'ButtonXWeitere
        '
        Me.ButtonXWeitere.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXWeitere.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXWeitere.Location = New System.Drawing.Point(93, 154)
        Me.ButtonXWeitere.Name = "ButtonXWeitere"
        Me.ButtonXWeitere.Size = New System.Drawing.Size(143, 23)
        Me.ButtonXWeitere.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXWeitere.TabIndex = 52
        Me.ButtonXWeitere.Text = "Weitere Termine festlegen"
        '
        'MonthCalendarAdv1
        '
        Me.MonthCalendarAdv1.AnnuallyMarkedDates = New Date(-1) {}
        Me.MonthCalendarAdv1.AutoSize = True
        '
        '
        '
        Me.MonthCalendarAdv1.BackgroundStyle.Class = "MonthCalendarAdv"
        Me.MonthCalendarAdv1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.MonthCalendarAdv1.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendarAdv1.ContainerControlProcessDialogKey = True
        Me.MonthCalendarAdv1.DaySize = New System.Drawing.Size(37, 40)
        Me.MonthCalendarAdv1.DisplayMonth = New Date(2016, 4, 1, 0, 0, 0, 0)
        Me.MonthCalendarAdv1.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.MonthCalendarAdv1.Location = New System.Drawing.Point(10, 193)
        Me.MonthCalendarAdv1.MarkedDates = New Date(-1) {}
        Me.MonthCalendarAdv1.MonthlyMarkedDates = New Date(-1) {}
        Me.MonthCalendarAdv1.MultiSelect = True
        Me.MonthCalendarAdv1.Name = "MonthCalendarAdv1"
        '
        '
        '
        Me.MonthCalendarAdv1.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.MonthCalendarAdv1.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.MonthCalendarAdv1.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.MonthCalendarAdv1.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MonthCalendarAdv1.ShowWeekNumbers = True
        Me.MonthCalendarAdv1.Size = New System.Drawing.Size(298, 325)
        Me.MonthCalendarAdv1.TabIndex = 53
        Me.MonthCalendarAdv1.Text = "MonthCalendarAdv1"
        Me.MonthCalendarAdv1.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        '
        'LabelAnzahlTermine
        '
        Me.LabelAnzahlTermine.AutoSize = True
        Me.LabelAnzahlTermine.Location = New System.Drawing.Point(9, 523)
        Me.LabelAnzahlTermine.Name = "LabelAnzahlTermine"
        Me.LabelAnzahlTermine.Size = New System.Drawing.Size(185, 13)
        Me.LabelAnzahlTermine.TabIndex = 54
        Me.LabelAnzahlTermine.Text = "Sie können noch x Termine vergeben"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Dauer(Min):"
        '
        'CheckBoxX1UhrzeitFuerAlle
        '
        Me.CheckBoxX1UhrzeitFuerAlle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1UhrzeitFuerAlle.Checked = True
        Me.CheckBoxX1UhrzeitFuerAlle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1UhrzeitFuerAlle.CheckValue = "Y"
        Me.CheckBoxX1UhrzeitFuerAlle.Location = New System.Drawing.Point(12, 36)
        Me.CheckBoxX1UhrzeitFuerAlle.Name = "CheckBoxX1UhrzeitFuerAlle"
        Me.CheckBoxX1UhrzeitFuerAlle.Size = New System.Drawing.Size(158, 23)
        Me.CheckBoxX1UhrzeitFuerAlle.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1UhrzeitFuerAlle.TabIndex = 58
        Me.CheckBoxX1UhrzeitFuerAlle.Text = "Uhrzeit für alle übernehmen"
        '
        'CheckBoxX1PreislisteUeberschreiben
        '
        Me.CheckBoxX1PreislisteUeberschreiben.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1PreislisteUeberschreiben.Location = New System.Drawing.Point(137, 120)
        Me.CheckBoxX1PreislisteUeberschreiben.Name = "CheckBoxX1PreislisteUeberschreiben"
        Me.CheckBoxX1PreislisteUeberschreiben.Size = New System.Drawing.Size(169, 23)
        Me.CheckBoxX1PreislisteUeberschreiben.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1PreislisteUeberschreiben.TabIndex = 59
        Me.CheckBoxX1PreislisteUeberschreiben.Text = "Preisliste überschreiben"
        '
        'FormterminFestlegen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 189)
        Me.ControlBox = False
        Me.Controls.Add(Me.CheckBoxX1PreislisteUeberschreiben)
        Me.Controls.Add(Me.CheckBoxX1UhrzeitFuerAlle)
        Me.Controls.Add(Me.IntegerInput1Dauer)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelAnzahlTermine)
        Me.Controls.Add(Me.MonthCalendarAdv1)
        Me.Controls.Add(Me.ButtonXWeitere)
        Me.Controls.Add(Me.ComboBoxExKategorie)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonXOK)
        Me.Controls.Add(Me.ComboBoxMittarbeiter)
        Me.Controls.Add(Me.DateTimeInput1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormterminFestlegen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Termin festlegen"
        CType(Me.DateTimeInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IntegerInput1Dauer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ComboBoxMittarbeiter As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ButtonXOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ComboBoxExKategorie As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ButtonXWeitere As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MonthCalendarAdv1 As DevComponents.Editors.DateTimeAdv.MonthCalendarAdv
    Friend WithEvents LabelAnzahlTermine As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents IntegerInput1Dauer As DevComponents.Editors.IntegerInput
    Friend WithEvents CheckBoxX1UhrzeitFuerAlle As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX1PreislisteUeberschreiben As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
