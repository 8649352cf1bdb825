Partial Class FormHMV18
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHMV18))
      Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxAusserhalbRegelfall)
      Me.GroupPanelVerordnung.DisabledBackColor = System.Drawing.Color.Empty
      Me.GroupPanelVerordnung.Location = New System.Drawing.Point(12, 262)
      Me.GroupPanelVerordnung.Name = "GroupPanelVerordnung"
      Me.GroupPanelVerordnung.Size = New System.Drawing.Size(345, 185)
      Me.GroupPanelVerordnung.Style.BackColor = System.Drawing.Color.White
      Me.GroupPanelVerordnung.Style.BackColor2 = System.Drawing.Color.White
      Me.GroupPanelVerordnung.Style.BackColorGradientAngle = 90
      Me.GroupPanelVerordnung.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
      Me.GroupPanelVerordnung.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupPanelVerordnung.Style.BorderBottomWidth = 1
      Me.GroupPanelVerordnung.Style.BorderColor = System.Drawing.Color.Red
      Me.GroupPanelVerordnung.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupPanelVerordnung.Style.BorderLeftWidth = 1
      Me.GroupPanelVerordnung.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupPanelVerordnung.Style.BorderRightWidth = 1
      Me.GroupPanelVerordnung.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupPanelVerordnung.Style.BorderTopWidth = 1
      Me.GroupPanelVerordnung.Style.CornerDiameter = 4
      Me.GroupPanelVerordnung.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.GroupPanelVerordnung.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
      Me.GroupPanelVerordnung.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
      Me.GroupPanelVerordnung.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
      Me.GroupPanelVerordnung.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.GroupPanelVerordnung.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.GroupPanelVerordnung.TabIndex = 92
      '
      'TextBoxBehandlungsbegin
      '
      '
      '
      '
      Me.TextBoxBehandlungsbegin.BackgroundStyle.Class = "DateTimeInputBackground"
      Me.TextBoxBehandlungsbegin.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      '
      '
      '
      Me.TextBoxBehandlungsbegin.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
      Me.TextBoxBehandlungsbegin.ButtonDropDown.Visible = True
      Me.TextBoxBehandlungsbegin.IsPopupCalendarOpen = False
      Me.TextBoxBehandlungsbegin.Location = New System.Drawing.Point(177, 38)
      '
      '
      '
      Me.TextBoxBehandlungsbegin.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
      '
      '
      '
      Me.TextBoxBehandlungsbegin.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxBehandlungsbegin.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
      Me.TextBoxBehandlungsbegin.MonthCalendar.ClearButtonVisible = True
      '
      '
      '
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
      Me.TextBoxBehandlungsbegin.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxBehandlungsbegin.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
      Me.TextBoxBehandlungsbegin.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
      Me.TextBoxBehandlungsbegin.MonthCalendar.MarkedDates = New Date(-1) {}
      Me.TextBoxBehandlungsbegin.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
      '
      '
      '
      Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
      Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
      Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
      Me.TextBoxBehandlungsbegin.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxBehandlungsbegin.MonthCalendar.TodayButtonVisible = True
      Me.TextBoxBehandlungsbegin.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
      Me.TextBoxBehandlungsbegin.Name = "TextBoxBehandlungsbegin"
      Me.TextBoxBehandlungsbegin.Size = New System.Drawing.Size(122, 20)
      Me.TextBoxBehandlungsbegin.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
      Me.TextBoxBehandlungsbegin.TabIndex = 1
      Me.SuperValidatorSave.SetValidator1(Me.TextBoxBehandlungsbegin, Me.RequiredFieldValidator17)
      '
      'Label37
      '
      Me.Label37.AutoSize = True
      Me.Label37.ForeColor = System.Drawing.Color.Red
      Me.Label37.Location = New System.Drawing.Point(175, 89)
      Me.Label37.Name = "Label37"
      Me.Label37.Size = New System.Drawing.Size(40, 13)
      Me.Label37.TabIndex = 74
      Me.Label37.Text = "Menge"
      '
      'TextBoxFahrtkostenMenge
      '
      Me.TextBoxFahrtkostenMenge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBoxFahrtkostenMenge.Location = New System.Drawing.Point(178, 105)
      Me.TextBoxFahrtkostenMenge.Name = "TextBoxFahrtkostenMenge"
      Me.TextBoxFahrtkostenMenge.Size = New System.Drawing.Size(50, 20)
      Me.TextBoxFahrtkostenMenge.TabIndex = 6
      '
      'Label38
      '
      Me.Label38.AutoSize = True
      Me.Label38.ForeColor = System.Drawing.Color.Red
      Me.Label38.Location = New System.Drawing.Point(175, 131)
      Me.Label38.Name = "Label38"
      Me.Label38.Size = New System.Drawing.Size(52, 13)
      Me.Label38.TabIndex = 72
      Me.Label38.Text = "Schlüssel"
      '
      'TextBoxFahrtkostenSchluessel
      '
      Me.TextBoxFahrtkostenSchluessel.BackColor = System.Drawing.Color.White
      '
      '
      '
      Me.TextBoxFahrtkostenSchluessel.Border.Class = "TextBoxBorder"
      Me.TextBoxFahrtkostenSchluessel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxFahrtkostenSchluessel.ButtonCustom.Visible = True
      Me.TextBoxFahrtkostenSchluessel.DisabledBackColor = System.Drawing.Color.White
      Me.TextBoxFahrtkostenSchluessel.ForeColor = System.Drawing.Color.Black
      Me.TextBoxFahrtkostenSchluessel.Location = New System.Drawing.Point(178, 147)
      Me.TextBoxFahrtkostenSchluessel.MaxLength = 5
      Me.TextBoxFahrtkostenSchluessel.Name = "TextBoxFahrtkostenSchluessel"
      Me.TextBoxFahrtkostenSchluessel.PreventEnterBeep = True
      Me.TextBoxFahrtkostenSchluessel.Size = New System.Drawing.Size(121, 20)
      Me.TextBoxFahrtkostenSchluessel.TabIndex = 8
      '
      'TextBoxEntfernung
      '
      Me.TextBoxEntfernung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBoxEntfernung.Location = New System.Drawing.Point(234, 106)
      Me.TextBoxEntfernung.Name = "TextBoxEntfernung"
      Me.TextBoxEntfernung.Size = New System.Drawing.Size(65, 20)
      Me.TextBoxEntfernung.TabIndex = 7
      '
      'Label34
      '
      Me.Label34.AutoSize = True
      Me.Label34.ForeColor = System.Drawing.Color.Red
      Me.Label34.Location = New System.Drawing.Point(231, 90)
      Me.Label34.Name = "Label34"
      Me.Label34.Size = New System.Drawing.Size(59, 13)
      Me.Label34.TabIndex = 69
      Me.Label34.Text = "Entfernung"
      '
      'CheckBoxArztbericht
      '
      Me.CheckBoxArztbericht.Location = New System.Drawing.Point(141, 102)
      Me.CheckBoxArztbericht.Name = "CheckBoxArztbericht"
      Me.CheckBoxArztbericht.Size = New System.Drawing.Size(26, 24)
      Me.CheckBoxArztbericht.TabIndex = 4
      Me.CheckBoxArztbericht.UseVisualStyleBackColor = True
      '
      'Label17
      '
      Me.Label17.AutoSize = True
      Me.Label17.ForeColor = System.Drawing.Color.Red
      Me.Label17.Location = New System.Drawing.Point(175, 69)
      Me.Label17.Name = "Label17"
      Me.Label17.Size = New System.Drawing.Size(67, 13)
      Me.Label17.TabIndex = 12
      Me.Label17.Text = "Hausbesuch"
      '
      'CheckBoxHausbesuch
      '
      Me.CheckBoxHausbesuch.Location = New System.Drawing.Point(274, 64)
      Me.CheckBoxHausbesuch.Name = "CheckBoxHausbesuch"
      Me.CheckBoxHausbesuch.Size = New System.Drawing.Size(25, 24)
      Me.CheckBoxHausbesuch.TabIndex = 5
      Me.CheckBoxHausbesuch.UseVisualStyleBackColor = True
      '
      'ComboBoxErstFolgeVerordnung
      '
      Me.ComboBoxErstFolgeVerordnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.ComboBoxErstFolgeVerordnung.FormattingEnabled = True
      Me.ComboBoxErstFolgeVerordnung.Items.AddRange(New Object() {"Erstverordnung", "Folgeverordnung"})
      Me.ComboBoxErstFolgeVerordnung.Location = New System.Drawing.Point(6, 38)
      Me.ComboBoxErstFolgeVerordnung.Name = "ComboBoxErstFolgeVerordnung"
      Me.ComboBoxErstFolgeVerordnung.Size = New System.Drawing.Size(152, 21)
      Me.ComboBoxErstFolgeVerordnung.TabIndex = 0
      Me.SuperValidatorSave.SetValidator1(Me.ComboBoxErstFolgeVerordnung, Me.RequiredFieldValidator19)
      '
      'CheckBoxGruppentherapie
      '
      Me.CheckBoxGruppentherapie.Location = New System.Drawing.Point(141, 62)
      Me.CheckBoxGruppentherapie.Name = "CheckBoxGruppentherapie"
      Me.CheckBoxGruppentherapie.Size = New System.Drawing.Size(17, 24)
      Me.CheckBoxGruppentherapie.TabIndex = 2
      Me.CheckBoxGruppentherapie.UseVisualStyleBackColor = True
      '
      'ArztberichtLabel
      '
      Me.ArztberichtLabel.AutoSize = True
      Me.ArztberichtLabel.ForeColor = System.Drawing.Color.Red
      Me.ArztberichtLabel.Location = New System.Drawing.Point(12, 107)
      Me.ArztberichtLabel.Name = "ArztberichtLabel"
      Me.ArztberichtLabel.Size = New System.Drawing.Size(84, 13)
      Me.ArztberichtLabel.TabIndex = 40
      Me.ArztberichtLabel.Text = "Therapiebericht:"
      '
      'Label19
      '
      Me.Label19.AutoSize = True
      Me.Label19.ForeColor = System.Drawing.Color.Red
      Me.Label19.Location = New System.Drawing.Point(3, 22)
      Me.Label19.Name = "Label19"
      Me.Label19.Size = New System.Drawing.Size(113, 13)
      Me.Label19.TabIndex = 17
      Me.Label19.Text = "Erst./Folgeverordnung"
      '
      'Label2
      '
      Me.Label2.AutoSize = True
      Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label2.ForeColor = System.Drawing.Color.Red
      Me.Label2.Location = New System.Drawing.Point(3, 0)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(290, 32)
      Me.Label2.TabIndex = 45
      Me.Label2.Text = "Verordnung nach Maßgabe des Katalogs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
      '
      'CheckBoxAusserhalbRegelfall
      '
      Me.CheckBoxAusserhalbRegelfall.Location = New System.Drawing.Point(141, 82)
      Me.CheckBoxAusserhalbRegelfall.Name = "CheckBoxAusserhalbRegelfall"
      Me.CheckBoxAusserhalbRegelfall.Size = New System.Drawing.Size(23, 24)
      Me.CheckBoxAusserhalbRegelfall.TabIndex = 3
      Me.CheckBoxAusserhalbRegelfall.UseVisualStyleBackColor = True
      '
      'GroupBoxPatientArzt
      '
      Me.GroupBoxPatientArzt.BackColor = System.Drawing.Color.White
      Me.GroupBoxPatientArzt.CanvasColor = System.Drawing.SystemColors.Control
      Me.GroupBoxPatientArzt.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
      Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxRezeptDatum)
      Me.GroupBoxPatientArzt.Controls.Add(Me.CheckBoxBVG)
      Me.GroupBoxPatientArzt.Controls.Add(Me.CheckBoxUnfall)
      Me.GroupBoxPatientArzt.Controls.Add(Me.CheckBoxGebPflichtig)
      Me.GroupBoxPatientArzt.Controls.Add(Me.CheckBoxGebFrei)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label24)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label23)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label21)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label18)
      Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_Kasse)
      Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_Status)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label1)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label6)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label5)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label9)
      Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_VersNr)
      Me.GroupBoxPatientArzt.Controls.Add(Me.TextBoxKasseIK)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label10)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label4)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label8)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label22)
      Me.GroupBoxPatientArzt.Controls.Add(Me.TextBox_GebDatum)
      Me.GroupBoxPatientArzt.Controls.Add(Me.Label12)
      Me.GroupBoxPatientArzt.DisabledBackColor = System.Drawing.Color.Empty
      Me.GroupBoxPatientArzt.Location = New System.Drawing.Point(12, 15)
      Me.GroupBoxPatientArzt.Name = "GroupBoxPatientArzt"
      Me.GroupBoxPatientArzt.Size = New System.Drawing.Size(439, 241)
      Me.GroupBoxPatientArzt.Style.BackColor = System.Drawing.Color.White
      Me.GroupBoxPatientArzt.Style.BackColor2 = System.Drawing.Color.White
      Me.GroupBoxPatientArzt.Style.BackColorGradientAngle = 90
      Me.GroupBoxPatientArzt.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
      Me.GroupBoxPatientArzt.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupBoxPatientArzt.Style.BorderBottomWidth = 1
      Me.GroupBoxPatientArzt.Style.BorderColor = System.Drawing.Color.Red
      Me.GroupBoxPatientArzt.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupBoxPatientArzt.Style.BorderLeftWidth = 1
      Me.GroupBoxPatientArzt.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupBoxPatientArzt.Style.BorderRightWidth = 1
      Me.GroupBoxPatientArzt.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.GroupBoxPatientArzt.Style.BorderTopWidth = 1
      Me.GroupBoxPatientArzt.Style.CornerDiameter = 4
      Me.GroupBoxPatientArzt.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.GroupBoxPatientArzt.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
      Me.GroupBoxPatientArzt.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
      Me.GroupBoxPatientArzt.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
      Me.GroupBoxPatientArzt.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.GroupBoxPatientArzt.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.GroupBoxPatientArzt.TabIndex = 91
      '
      'TextBoxRezeptDatum
      '
      '
      '
      '
      Me.TextBoxRezeptDatum.BackgroundStyle.Class = "DateTimeInputBackground"
      Me.TextBoxRezeptDatum.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      '
      '
      '
      Me.TextBoxRezeptDatum.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
      Me.TextBoxRezeptDatum.ButtonDropDown.Visible = True
      Me.TextBoxRezeptDatum.IsPopupCalendarOpen = False
      Me.TextBoxRezeptDatum.Location = New System.Drawing.Point(316, 199)
      '
      '
      '
      Me.TextBoxRezeptDatum.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
      '
      '
      '
      Me.TextBoxRezeptDatum.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxRezeptDatum.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
      Me.TextBoxRezeptDatum.MonthCalendar.ClearButtonVisible = True
      '
      '
      '
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
      Me.TextBoxRezeptDatum.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxRezeptDatum.MonthCalendar.DisplayMonth = New Date(2015, 6, 1, 0, 0, 0, 0)
      Me.TextBoxRezeptDatum.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
      Me.TextBoxRezeptDatum.MonthCalendar.MarkedDates = New Date(-1) {}
      Me.TextBoxRezeptDatum.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
      '
      '
      '
      Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
      Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
      Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
      Me.TextBoxRezeptDatum.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxRezeptDatum.MonthCalendar.TodayButtonVisible = True
      Me.TextBoxRezeptDatum.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
      Me.TextBoxRezeptDatum.Name = "TextBoxRezeptDatum"
      Me.TextBoxRezeptDatum.Size = New System.Drawing.Size(85, 20)
      Me.TextBoxRezeptDatum.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
      Me.TextBoxRezeptDatum.TabIndex = 2
      Me.SuperValidatorSave.SetValidator1(Me.TextBoxRezeptDatum, Me.RequiredFieldValidator15)
      '
      'CheckBoxBVG
      '
      Me.CheckBoxBVG.AutoSize = True
      Me.CheckBoxBVG.Location = New System.Drawing.Point(28, 167)
      Me.CheckBoxBVG.Name = "CheckBoxBVG"
      Me.CheckBoxBVG.Size = New System.Drawing.Size(15, 14)
      Me.CheckBoxBVG.TabIndex = 54
      Me.CheckBoxBVG.UseVisualStyleBackColor = True
      '
      'CheckBoxUnfall
      '
      Me.CheckBoxUnfall.AutoSize = True
      Me.CheckBoxUnfall.Location = New System.Drawing.Point(28, 122)
      Me.CheckBoxUnfall.Name = "CheckBoxUnfall"
      Me.CheckBoxUnfall.Size = New System.Drawing.Size(15, 14)
      Me.CheckBoxUnfall.TabIndex = 53
      Me.CheckBoxUnfall.UseVisualStyleBackColor = True
      '
      'CheckBoxGebPflichtig
      '
      Me.CheckBoxGebPflichtig.AutoSize = True
      Me.CheckBoxGebPflichtig.Location = New System.Drawing.Point(28, 76)
      Me.CheckBoxGebPflichtig.Name = "CheckBoxGebPflichtig"
      Me.CheckBoxGebPflichtig.Size = New System.Drawing.Size(15, 14)
      Me.CheckBoxGebPflichtig.TabIndex = 52
      Me.CheckBoxGebPflichtig.UseVisualStyleBackColor = True
      '
      'CheckBoxGebFrei
      '
      Me.CheckBoxGebFrei.AutoSize = True
      Me.CheckBoxGebFrei.Location = New System.Drawing.Point(28, 35)
      Me.CheckBoxGebFrei.Name = "CheckBoxGebFrei"
      Me.CheckBoxGebFrei.Size = New System.Drawing.Size(15, 14)
      Me.CheckBoxGebFrei.TabIndex = 51
      Me.CheckBoxGebFrei.UseVisualStyleBackColor = True
      '
      'Label24
      '
      Me.Label24.AutoSize = True
      Me.Label24.BackColor = System.Drawing.Color.White
      Me.Label24.ForeColor = System.Drawing.Color.Red
      Me.Label24.Location = New System.Drawing.Point(14, 144)
      Me.Label24.Name = "Label24"
      Me.Label24.Size = New System.Drawing.Size(29, 13)
      Me.Label24.TabIndex = 50
      Me.Label24.Text = "BVG"
      '
      'Label23
      '
      Me.Label23.AutoSize = True
      Me.Label23.BackColor = System.Drawing.Color.White
      Me.Label23.ForeColor = System.Drawing.Color.Red
      Me.Label23.Location = New System.Drawing.Point(14, 99)
      Me.Label23.Name = "Label23"
      Me.Label23.Size = New System.Drawing.Size(34, 13)
      Me.Label23.TabIndex = 49
      Me.Label23.Text = "Unfall"
      '
      'Label21
      '
      Me.Label21.AutoSize = True
      Me.Label21.BackColor = System.Drawing.Color.White
      Me.Label21.ForeColor = System.Drawing.Color.Red
      Me.Label21.Location = New System.Drawing.Point(14, 54)
      Me.Label21.Name = "Label21"
      Me.Label21.Size = New System.Drawing.Size(67, 13)
      Me.Label21.TabIndex = 48
      Me.Label21.Text = "Geb.Pflichtig"
      '
      'Label18
      '
      Me.Label18.AutoSize = True
      Me.Label18.BackColor = System.Drawing.Color.White
      Me.Label18.ForeColor = System.Drawing.Color.Red
      Me.Label18.Location = New System.Drawing.Point(14, 15)
      Me.Label18.Name = "Label18"
      Me.Label18.Size = New System.Drawing.Size(47, 13)
      Me.Label18.TabIndex = 47
      Me.Label18.Text = "Geb.Frei"
      '
      'TextBox_Kasse
      '
      Me.TextBox_Kasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBox_Kasse.Location = New System.Drawing.Point(86, 31)
      Me.TextBox_Kasse.Name = "TextBox_Kasse"
      Me.TextBox_Kasse.ReadOnly = True
      Me.TextBox_Kasse.Size = New System.Drawing.Size(315, 20)
      Me.TextBox_Kasse.TabIndex = 7
      '
      'TextBox_Status
      '
      Me.TextBox_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBox_Status.Location = New System.Drawing.Point(316, 160)
      Me.TextBox_Status.Name = "TextBox_Status"
      Me.TextBox_Status.ReadOnly = True
      Me.TextBox_Status.Size = New System.Drawing.Size(85, 20)
      Me.TextBox_Status.TabIndex = 5
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.BackColor = System.Drawing.Color.White
      Me.Label1.ForeColor = System.Drawing.Color.Red
      Me.Label1.Location = New System.Drawing.Point(83, 144)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(59, 13)
      Me.Label1.TabIndex = 46
      Me.Label1.Text = "Kassen-Nr."
      '
      'Label6
      '
      Me.Label6.AutoSize = True
      Me.Label6.BackColor = System.Drawing.Color.White
      Me.Label6.ForeColor = System.Drawing.Color.Red
      Me.Label6.Location = New System.Drawing.Point(313, 144)
      Me.Label6.Name = "Label6"
      Me.Label6.Size = New System.Drawing.Size(37, 13)
      Me.Label6.TabIndex = 5
      Me.Label6.Text = "Status"
      '
      'Label5
      '
      Me.Label5.AutoSize = True
      Me.Label5.BackColor = System.Drawing.Color.White
      Me.Label5.ForeColor = System.Drawing.Color.Red
      Me.Label5.Location = New System.Drawing.Point(207, 144)
      Me.Label5.Name = "Label5"
      Me.Label5.Size = New System.Drawing.Size(83, 13)
      Me.Label5.TabIndex = 4
      Me.Label5.Text = "Versicherten-Nr:"
      '
      'Label9
      '
      Me.Label9.AutoSize = True
      Me.Label9.BackColor = System.Drawing.Color.White
      Me.Label9.ForeColor = System.Drawing.Color.Red
      Me.Label9.Location = New System.Drawing.Point(83, 183)
      Me.Label9.Name = "Label9"
      Me.Label9.Size = New System.Drawing.Size(50, 13)
      Me.Label9.TabIndex = 2
      Me.Label9.Text = "Beh. Arzt"
      '
      'TextBox_VersNr
      '
      Me.TextBox_VersNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBox_VersNr.Location = New System.Drawing.Point(210, 160)
      Me.TextBox_VersNr.Name = "TextBox_VersNr"
      Me.TextBox_VersNr.ReadOnly = True
      Me.TextBox_VersNr.Size = New System.Drawing.Size(100, 20)
      Me.TextBox_VersNr.TabIndex = 4
      '
      'TextBoxKasseIK
      '
      Me.TextBoxKasseIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBoxKasseIK.Location = New System.Drawing.Point(85, 160)
      Me.TextBoxKasseIK.Name = "TextBoxKasseIK"
      Me.TextBoxKasseIK.ReadOnly = True
      Me.TextBoxKasseIK.Size = New System.Drawing.Size(119, 20)
      Me.TextBoxKasseIK.TabIndex = 45
      '
      'Label10
      '
      Me.Label10.AutoSize = True
      Me.Label10.BackColor = System.Drawing.Color.White
      Me.Label10.ForeColor = System.Drawing.Color.Red
      Me.Label10.Location = New System.Drawing.Point(234, 183)
      Me.Label10.Name = "Label10"
      Me.Label10.Size = New System.Drawing.Size(68, 13)
      Me.Label10.TabIndex = 3
      Me.Label10.Text = "Betriebst.Nr.:"
      '
      'Label4
      '
      Me.Label4.AutoSize = True
      Me.Label4.BackColor = System.Drawing.Color.White
      Me.Label4.ForeColor = System.Drawing.Color.Red
      Me.Label4.Location = New System.Drawing.Point(243, 103)
      Me.Label4.Name = "Label4"
      Me.Label4.Size = New System.Drawing.Size(67, 13)
      Me.Label4.TabIndex = 3
      Me.Label4.Text = "Geb.-Datum:"
      '
      'Label8
      '
      Me.Label8.AutoSize = True
      Me.Label8.BackColor = System.Drawing.Color.White
      Me.Label8.ForeColor = System.Drawing.Color.Red
      Me.Label8.Location = New System.Drawing.Point(83, 15)
      Me.Label8.Name = "Label8"
      Me.Label8.Size = New System.Drawing.Size(163, 13)
      Me.Label8.TabIndex = 7
      Me.Label8.Text = "Krankenkasse bzw. Kostenträger"
      '
      'Label22
      '
      Me.Label22.AutoSize = True
      Me.Label22.BackColor = System.Drawing.Color.White
      Me.Label22.ForeColor = System.Drawing.Color.Red
      Me.Label22.Location = New System.Drawing.Point(83, 54)
      Me.Label22.Name = "Label22"
      Me.Label22.Size = New System.Drawing.Size(165, 13)
      Me.Label22.TabIndex = 44
      Me.Label22.Text = "Name, Vorname des Versicherten"
      '
      'TextBox_GebDatum
      '
      Me.TextBox_GebDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.TextBox_GebDatum.Location = New System.Drawing.Point(246, 119)
      Me.TextBox_GebDatum.Name = "TextBox_GebDatum"
      Me.TextBox_GebDatum.ReadOnly = True
      Me.TextBox_GebDatum.Size = New System.Drawing.Size(155, 20)
      Me.TextBox_GebDatum.TabIndex = 3
      '
      'Label12
      '
      Me.Label12.AutoSize = True
      Me.Label12.BackColor = System.Drawing.Color.White
      Me.Label12.ForeColor = System.Drawing.Color.Red
      Me.Label12.Location = New System.Drawing.Point(313, 183)
      Me.Label12.Name = "Label12"
      Me.Label12.Size = New System.Drawing.Size(67, 13)
      Me.Label12.TabIndex = 2
      Me.Label12.Text = "Rezept vom:"
      '
      'Label36
      '
      Me.Label36.AutoSize = True
      Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label36.ForeColor = System.Drawing.Color.Red
      Me.Label36.Location = New System.Drawing.Point(474, 35)
      Me.Label36.Name = "Label36"
      Me.Label36.Size = New System.Drawing.Size(83, 16)
      Me.Label36.TabIndex = 90
      Me.Label36.Text = "Maßnahmen"
      '
      'Label33
      '
      Me.Label33.AutoSize = True
      Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label33.ForeColor = System.Drawing.Color.Red
      Me.Label33.Location = New System.Drawing.Point(475, 51)
      Me.Label33.Name = "Label33"
      Me.Label33.Size = New System.Drawing.Size(109, 16)
      Me.Label33.TabIndex = 89
      Me.Label33.Text = "der Ergotherapie"
      '
      'Label3
      '
      Me.Label3.AutoSize = True
      Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label3.ForeColor = System.Drawing.Color.Red
      Me.Label3.Location = New System.Drawing.Point(473, 15)
      Me.Label3.Name = "Label3"
      Me.Label3.Size = New System.Drawing.Size(209, 24)
      Me.Label3.TabIndex = 88
      Me.Label3.Text = "Heilmittelverordnung 18"
      '
      'ToolStrip1
      '
      Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
      Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonErster, Me.ToolStripButtonVorheriger, Me.ToolStripSeparator2, Me.ToolStripTextBoxCount, Me.ToolStripLabelGesamt, Me.ToolStripSeparator3, Me.ToolStripButtonNaechster, Me.ToolStripButtonLetzter, Me.ToolStripSeparator1, Me.ToolStripButtonNeueVerordnung1, Me.ToolStripButtonSpeichern1, Me.ToolStripButtonBearbeiten1, Me.ToolStripButtonBearbeitenAbbrechen1, Me.ToolStripButtonLoeschen1, Me.ToolStripButtonBedrucken, Me.ToolStripButtonReload, Me.ToolStripButtonHMVCheck})
      Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
      Me.ToolStrip1.Name = "ToolStrip1"
      Me.ToolStrip1.Size = New System.Drawing.Size(1584, 25)
      Me.ToolStrip1.TabIndex = 2
      Me.ToolStrip1.Text = "ToolStrip1"
      '
      'ToolStripButtonErster
      '
      Me.ToolStripButtonErster.Image = My.Resources.Resources.beginning1
      Me.ToolStripButtonErster.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonErster.Name = "ToolStripButtonErster"
      Me.ToolStripButtonErster.Size = New System.Drawing.Size(56, 22)
      Me.ToolStripButtonErster.Text = "Erster"
      '
      'ToolStripButtonVorheriger
      '
      Me.ToolStripButtonVorheriger.Image = My.Resources.Resources.controls1
      Me.ToolStripButtonVorheriger.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonVorheriger.Name = "ToolStripButtonVorheriger"
      Me.ToolStripButtonVorheriger.Size = New System.Drawing.Size(81, 22)
      Me.ToolStripButtonVorheriger.Text = "vorheriger"
      '
      'ToolStripSeparator2
      '
      Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
      Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
      '
      'ToolStripTextBoxCount
      '
      Me.ToolStripTextBoxCount.Enabled = False
      Me.ToolStripTextBoxCount.Name = "ToolStripTextBoxCount"
      Me.ToolStripTextBoxCount.Size = New System.Drawing.Size(50, 25)
      '
      'ToolStripLabelGesamt
      '
      Me.ToolStripLabelGesamt.Name = "ToolStripLabelGesamt"
      Me.ToolStripLabelGesamt.Size = New System.Drawing.Size(44, 22)
      Me.ToolStripLabelGesamt.Text = "von {0}"
      '
      'ToolStripSeparator3
      '
      Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
      Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
      '
      'ToolStripButtonNaechster
      '
      Me.ToolStripButtonNaechster.Image = My.Resources.Resources.controls2
      Me.ToolStripButtonNaechster.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonNaechster.Name = "ToolStripButtonNaechster"
      Me.ToolStripButtonNaechster.Size = New System.Drawing.Size(72, 22)
      Me.ToolStripButtonNaechster.Text = "nächster"
      '
      'ToolStripButtonLetzter
      '
      Me.ToolStripButtonLetzter.Image = My.Resources.Resources.beginning2
      Me.ToolStripButtonLetzter.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonLetzter.Name = "ToolStripButtonLetzter"
      Me.ToolStripButtonLetzter.Size = New System.Drawing.Size(62, 22)
      Me.ToolStripButtonLetzter.Text = "Letzter"
      '
      'ToolStripSeparator1
      '
      Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
      Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
      '
      'ToolStripButtonNeueVerordnung1
      '
      Me.ToolStripButtonNeueVerordnung1.ForeColor = System.Drawing.Color.DodgerBlue
      Me.ToolStripButtonNeueVerordnung1.Image = My.Resources.Resources.addition2
      Me.ToolStripButtonNeueVerordnung1.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonNeueVerordnung1.Name = "ToolStripButtonNeueVerordnung1"
      Me.ToolStripButtonNeueVerordnung1.Size = New System.Drawing.Size(120, 22)
      Me.ToolStripButtonNeueVerordnung1.Text = "Neue Verordnung"
      '
      'ToolStripButtonSpeichern1
      '
      Me.ToolStripButtonSpeichern1.ForeColor = System.Drawing.Color.DarkGreen
      Me.ToolStripButtonSpeichern1.Image = My.Resources.Resources.done
      Me.ToolStripButtonSpeichern1.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonSpeichern1.Name = "ToolStripButtonSpeichern1"
      Me.ToolStripButtonSpeichern1.Size = New System.Drawing.Size(78, 22)
      Me.ToolStripButtonSpeichern1.Text = "speichern"
      '
      'ToolStripButtonBearbeiten1
      '
      Me.ToolStripButtonBearbeiten1.Image = My.Resources.Resources.edit26
      Me.ToolStripButtonBearbeiten1.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonBearbeiten1.Name = "ToolStripButtonBearbeiten1"
      Me.ToolStripButtonBearbeiten1.Size = New System.Drawing.Size(148, 22)
      Me.ToolStripButtonBearbeiten1.Text = "Verordnung bearbeiten"
      '
      'ToolStripButtonBearbeitenAbbrechen1
      '
      Me.ToolStripButtonBearbeitenAbbrechen1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
      Me.ToolStripButtonBearbeitenAbbrechen1.Image = CType(resources.GetObject("ToolStripButtonBearbeitenAbbrechen1.Image"), System.Drawing.Image)
      Me.ToolStripButtonBearbeitenAbbrechen1.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonBearbeitenAbbrechen1.Name = "ToolStripButtonBearbeitenAbbrechen1"
      Me.ToolStripButtonBearbeitenAbbrechen1.Size = New System.Drawing.Size(126, 22)
      Me.ToolStripButtonBearbeitenAbbrechen1.Text = "Bearbeiten abbrechen"
      '
      'ToolStripButtonLoeschen1
      '
      Me.ToolStripButtonLoeschen1.Enabled = False
      Me.ToolStripButtonLoeschen1.ForeColor = System.Drawing.Color.Crimson
      Me.ToolStripButtonLoeschen1.Image = My.Resources.Resources.close47
      Me.ToolStripButtonLoeschen1.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonLoeschen1.Name = "ToolStripButtonLoeschen1"
      Me.ToolStripButtonLoeschen1.Size = New System.Drawing.Size(133, 22)
      Me.ToolStripButtonLoeschen1.Text = "Verordnung löschen"
      '
      'ToolStripButtonBedrucken
      '
      Me.ToolStripButtonBedrucken.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaxierungToolStripMenuItem, Me.BarcodeToolStripMenuItem, Me.TaxierungBarcodeToolStripMenuItem})
      Me.ToolStripButtonBedrucken.Image = My.Resources.Resources.printer70
      Me.ToolStripButtonBedrucken.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonBedrucken.Name = "ToolStripButtonBedrucken"
      Me.ToolStripButtonBedrucken.Size = New System.Drawing.Size(130, 22)
      Me.ToolStripButtonBedrucken.Text = "Rezept bedrucken"
      '
      'TaxierungToolStripMenuItem
      '
      Me.TaxierungToolStripMenuItem.Name = "TaxierungToolStripMenuItem"
      Me.TaxierungToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
      Me.TaxierungToolStripMenuItem.Text = "Taxierung "
      '
      'BarcodeToolStripMenuItem
      '
      Me.BarcodeToolStripMenuItem.Name = "BarcodeToolStripMenuItem"
      Me.BarcodeToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
      Me.BarcodeToolStripMenuItem.Text = "Barcode"
      '
      'TaxierungBarcodeToolStripMenuItem
      '
      Me.TaxierungBarcodeToolStripMenuItem.Name = "TaxierungBarcodeToolStripMenuItem"
      Me.TaxierungBarcodeToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
      Me.TaxierungBarcodeToolStripMenuItem.Text = "Taxierung + Barcode"
      '
      'ToolStripButtonReload
      '
      Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
      Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
      Me.ToolStripButtonReload.Size = New System.Drawing.Size(81, 22)
      Me.ToolStripButtonReload.Text = "Neu laden"
      '
      'ToolStripButtonHMVCheck
      '
      Me.ToolStripButtonHMVCheck.Image = My.Resources.Resources.check_box
      Me.ToolStripButtonHMVCheck.ImageTransparentColor = System.Drawing.Color.Magenta
      Me.ToolStripButtonHMVCheck.Name = "ToolStripButtonHMVCheck"
      Me.ToolStripButtonHMVCheck.Size = New System.Drawing.Size(127, 22)
      Me.ToolStripButtonHMVCheck.Text = "Verordnung prüfen"
      '
      'SuperValidatorCheckPatient
      '
      Me.SuperValidatorCheckPatient.ContainerControl = Me
      Me.SuperValidatorCheckPatient.ErrorProvider = Me.ErrorProvider1
      Me.SuperValidatorCheckPatient.Highlighter = Me.Highlighter1
      Me.SuperValidatorCheckPatient.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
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
      'RequiredFieldValidator2
      '
      Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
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
      'SuperValidatorCheckArzt
      '
      Me.SuperValidatorCheckArzt.ContainerControl = Me
      Me.SuperValidatorCheckArzt.ErrorProvider = Me.ErrorProvider2
      Me.SuperValidatorCheckArzt.Highlighter = Me.Highlighter2
      Me.SuperValidatorCheckArzt.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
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
      'RequiredFieldValidator4
      '
      Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'SuperValidatorCheckHMMenge1
      '
      Me.SuperValidatorCheckHMMenge1.ContainerControl = Me
      Me.SuperValidatorCheckHMMenge1.ErrorProvider = Me.ErrorProvider3
      Me.SuperValidatorCheckHMMenge1.Highlighter = Me.Highlighter3
      Me.SuperValidatorCheckHMMenge1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator7
      '
      Me.RequiredFieldValidator7.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator7.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'ErrorProvider3
      '
      Me.ErrorProvider3.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
      Me.ErrorProvider3.ContainerControl = Me
      '
      'Highlighter3
      '
      Me.Highlighter3.ContainerControl = Me
      Me.Highlighter3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'SuperValidatorCheckHMMenge2
      '
      Me.SuperValidatorCheckHMMenge2.ContainerControl = Me
      Me.SuperValidatorCheckHMMenge2.ErrorProvider = Me.ErrorProvider4
      Me.SuperValidatorCheckHMMenge2.Highlighter = Me.Highlighter4
      Me.SuperValidatorCheckHMMenge2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator21
      '
      Me.RequiredFieldValidator21.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator21.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'ErrorProvider4
      '
      Me.ErrorProvider4.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
      Me.ErrorProvider4.ContainerControl = Me
      '
      'Highlighter4
      '
      Me.Highlighter4.ContainerControl = Me
      Me.Highlighter4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'SuperValidatorSave
      '
      Me.SuperValidatorSave.ContainerControl = Me
      Me.SuperValidatorSave.ErrorProvider = Me.ErrorProvider5
      Me.SuperValidatorSave.Highlighter = Me.Highlighter5
      Me.SuperValidatorSave.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator16
      '
      Me.RequiredFieldValidator16.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator16.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator14
      '
      Me.RequiredFieldValidator14.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator14.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator13
      '
      Me.RequiredFieldValidator13.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator13.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator10
      '
      Me.RequiredFieldValidator10.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator10.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator11
      '
      Me.RequiredFieldValidator11.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator11.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator17
      '
      Me.RequiredFieldValidator17.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator17.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator19
      '
      Me.RequiredFieldValidator19.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator19.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator15
      '
      Me.RequiredFieldValidator15.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator15.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'ErrorProvider5
      '
      Me.ErrorProvider5.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
      Me.ErrorProvider5.ContainerControl = Me
      '
      'Highlighter5
      '
      Me.Highlighter5.ContainerControl = Me
      Me.Highlighter5.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator12
      '
      Me.RequiredFieldValidator12.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator12.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator20
      '
      Me.RequiredFieldValidator20.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator20.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'RequiredFieldValidator18
      '
      Me.RequiredFieldValidator18.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator18.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'SuperValidatorCheckMengeHausbesuch
      '
      Me.SuperValidatorCheckMengeHausbesuch.ContainerControl = Me
      Me.SuperValidatorCheckMengeHausbesuch.ErrorProvider = Me.ErrorProvider6
      Me.SuperValidatorCheckMengeHausbesuch.Highlighter = Me.Highlighter6
      Me.SuperValidatorCheckMengeHausbesuch.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator9
      '
      Me.RequiredFieldValidator9.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator9.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'ErrorProvider6
      '
      Me.ErrorProvider6.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
      Me.ErrorProvider6.ContainerControl = Me
      '
      'Highlighter6
      '
      Me.Highlighter6.ContainerControl = Me
      Me.Highlighter6.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'SuperValidatorVerwAufwand
      '
      Me.SuperValidatorVerwAufwand.ContainerControl = Me
      Me.SuperValidatorVerwAufwand.ErrorProvider = Me.ErrorProvider7
      Me.SuperValidatorVerwAufwand.Highlighter = Me.Highlighter7
      Me.SuperValidatorVerwAufwand.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator22
      '
      Me.RequiredFieldValidator22.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator22.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'ErrorProvider7
      '
      Me.ErrorProvider7.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
      Me.ErrorProvider7.ContainerControl = Me
      '
      'Highlighter7
      '
      Me.Highlighter7.ContainerControl = Me
      Me.Highlighter7.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'SuperValidatorCheckMengeHausbesuch2
      '
      Me.SuperValidatorCheckMengeHausbesuch2.ContainerControl = Me
      Me.SuperValidatorCheckMengeHausbesuch2.ErrorProvider = Me.ErrorProvider8
      Me.SuperValidatorCheckMengeHausbesuch2.Highlighter = Me.Highlighter8
      Me.SuperValidatorCheckMengeHausbesuch2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'RequiredFieldValidator8
      '
      Me.RequiredFieldValidator8.ErrorMessage = "Your error message here."
      Me.RequiredFieldValidator8.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
      '
      'ErrorProvider8
      '
      Me.ErrorProvider8.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
      Me.ErrorProvider8.ContainerControl = Me
      '
      'Highlighter8
      '
      Me.Highlighter8.ContainerControl = Me
      Me.Highlighter8.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
      '
      'TextbstTableAdapter1
      '
      Me.TextbstTableAdapter1.ClearBeforeFill = True
      '
      'BenutzerTableAdapter
      '
      Me.BenutzerTableAdapter.ClearBeforeFill = True
      '
      'DataSetUCPatientenSelector1
      '
      Me.DataSetUCPatientenSelector1.DataSetName = "DataSetUCPatientenSelector"
      Me.DataSetUCPatientenSelector1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
      '
      'TextBoxXICD10
      '
      '
      '
      '
      Me.TextBoxXICD10.Border.Class = "TextBoxBorder"
      Me.TextBoxXICD10.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
      Me.TextBoxXICD10.ButtonCustom.Visible = True
      Me.TextBoxXICD10.Location = New System.Drawing.Point(7, 79)
      Me.TextBoxXICD10.Name = "TextBoxXICD10"
      Me.TextBoxXICD10.PreventEnterBeep = True
      Me.TextBoxXICD10.Size = New System.Drawing.Size(93, 20)
      Me.TextBoxXICD10.TabIndex = 154
      '
      'FormHMV18
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(1584, 1045)
      Me.Controls.Add(Me.ToolStrip1)
      Me.Controls.Add(Me.CollapsibleSplitContainer1)
      Me.DoubleBuffered = True
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "FormHMV18"
      Me.Tag = "FormHMV18"
      Me.Text = "HMV 18"
      Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
      Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
      Me.CollapsibleSplitContainer1.Panel2.PerformLayout()
      CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.CollapsibleSplitContainer1.ResumeLayout(False)
      CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxBarCode, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupPanelHeilmittel.ResumeLayout(False)
      Me.GroupPanelHeilmittel.PerformLayout()
      CType(Me.TextBoxEPreis1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxHMDelete5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxHMDelete4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxHMDelete3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.PictureBoxHMDelete2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxZuzahlgVerwaltung, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxGPreisVerwaltung, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxEPreisVerwaltung, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxZuzahlHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxGPreisHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxEPreisHausbesuch2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxZuzahlHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxGPreisHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxEPreisHausbesuch, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxZuzahlg2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxGPreis2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxEPreis2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxZuzahlg1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.TextBoxGPreis1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupPanelDiagnose.ResumeLayout(False)
      Me.GroupPanelDiagnose.PerformLayout()
      Me.GroupPanelVerordnung.ResumeLayout(False)
      Me.GroupPanelVerordnung.PerformLayout()
      CType(Me.TextBoxBehandlungsbegin, System.ComponentModel.ISupportInitialize).EndInit()
      Me.GroupBoxPatientArzt.ResumeLayout(False)
      Me.GroupBoxPatientArzt.PerformLayout()
      CType(Me.TextBoxRezeptDatum, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ToolStrip1.ResumeLayout(False)
      Me.ToolStrip1.PerformLayout()
      CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.DataSetUCPatientenSelector1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub

End Class
