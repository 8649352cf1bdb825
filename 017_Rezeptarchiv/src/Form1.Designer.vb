<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TextBoxXPatientName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPatientVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimeInputRezeptdatum_Von = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxXArztNachname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXTherapeutName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.DateTimeInputRezeptdatum_Bis = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.DateTimeInputBehandlung_Bis = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.DateTimeInputBehandlung_Von = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ButtonXStart = New DevComponents.DotNetBar.ButtonX()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelFound = New System.Windows.Forms.Label()
        Me.CheckBoxX1PatientName = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXArzt = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXTherapeut = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXPatientVorname = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CheckBoxXBehandlung_Bis = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXRezeptdatum_Bis = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXBehandlung_Von = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxXRezeptdatum_Von = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.SuperValidatorRezeptVon = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorRezeptBis = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorBehandlung_Von = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter3 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.SuperValidatorBehandlung_Bis = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter4 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton()
        CType(Me.DateTimeInputRezeptdatum_Von, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInputRezeptdatum_Bis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInputBehandlung_Bis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeInputBehandlung_Von, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'TextBoxXPatientName
        Me.TextBoxXPatientName.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientName.Location = New System.Drawing.Point(133, 79)
        Me.TextBoxXPatientName.Name = "TextBoxXPatientName"
        Me.TextBoxXPatientName.PreventEnterBeep = True
        Me.TextBoxXPatientName.Size = New System.Drawing.Size(145, 20)
        Me.TextBoxXPatientName.TabIndex = 0
        Me.TextBoxXPatientName.Text = "*"
        'TextBoxXPatientVorname
        Me.TextBoxXPatientVorname.Border.Class = "TextBoxBorder"
        Me.TextBoxXPatientVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPatientVorname.Location = New System.Drawing.Point(133, 105)
        Me.TextBoxXPatientVorname.Name = "TextBoxXPatientVorname"
        Me.TextBoxXPatientVorname.PreventEnterBeep = True
        Me.TextBoxXPatientVorname.Size = New System.Drawing.Size(145, 20)
        Me.TextBoxXPatientVorname.TabIndex = 1
        Me.TextBoxXPatientVorname.Text = "*"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Patient Name:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Patient Vorname:"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(452, 25)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Volltextsuche in Verordnungen und Rezepten:"
        'DateTimeInputRezeptdatum_Von
        Me.DateTimeInputRezeptdatum_Von.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputRezeptdatum_Von.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Von.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputRezeptdatum_Von.ButtonDropDown.Visible = True
        Me.DateTimeInputRezeptdatum_Von.IsPopupCalendarOpen = False
        Me.DateTimeInputRezeptdatum_Von.Location = New System.Drawing.Point(133, 156)
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.ClearButtonVisible = True
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.DisplayMonth = New Date(2019, 2, 1, 0, 0, 0, 0)
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputRezeptdatum_Von.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputRezeptdatum_Von.Name = "DateTimeInputRezeptdatum_Von"
        Me.DateTimeInputRezeptdatum_Von.Size = New System.Drawing.Size(145, 20)
        Me.DateTimeInputRezeptdatum_Von.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInputRezeptdatum_Von.TabIndex = 5
        Me.SuperValidatorRezeptVon.SetValidator1(Me.DateTimeInputRezeptdatum_Von, Me.RequiredFieldValidator1)
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(372, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Therapeut Name:"
        'TextBoxXArztNachname
        Me.TextBoxXArztNachname.Border.Class = "TextBoxBorder"
        Me.TextBoxXArztNachname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXArztNachname.Location = New System.Drawing.Point(488, 107)
        Me.TextBoxXArztNachname.Name = "TextBoxXArztNachname"
        Me.TextBoxXArztNachname.PreventEnterBeep = True
        Me.TextBoxXArztNachname.Size = New System.Drawing.Size(145, 20)
        Me.TextBoxXArztNachname.TabIndex = 7
        Me.TextBoxXArztNachname.Text = "*"
        'TextBoxXTherapeutName
        Me.TextBoxXTherapeutName.Border.Class = "TextBoxBorder"
        Me.TextBoxXTherapeutName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTherapeutName.Location = New System.Drawing.Point(488, 81)
        Me.TextBoxXTherapeutName.Name = "TextBoxXTherapeutName"
        Me.TextBoxXTherapeutName.PreventEnterBeep = True
        Me.TextBoxXTherapeutName.Size = New System.Drawing.Size(145, 20)
        Me.TextBoxXTherapeutName.TabIndex = 6
        Me.TextBoxXTherapeutName.Text = "*"
        'DateTimeInputRezeptdatum_Bis
        Me.DateTimeInputRezeptdatum_Bis.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputRezeptdatum_Bis.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Bis.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputRezeptdatum_Bis.ButtonDropDown.Visible = True
        Me.DateTimeInputRezeptdatum_Bis.IsPopupCalendarOpen = False
        Me.DateTimeInputRezeptdatum_Bis.Location = New System.Drawing.Point(488, 158)
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.ClearButtonVisible = True
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.DisplayMonth = New Date(2019, 2, 1, 0, 0, 0, 0)
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputRezeptdatum_Bis.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputRezeptdatum_Bis.Name = "DateTimeInputRezeptdatum_Bis"
        Me.DateTimeInputRezeptdatum_Bis.Size = New System.Drawing.Size(145, 20)
        Me.DateTimeInputRezeptdatum_Bis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInputRezeptdatum_Bis.TabIndex = 10
        Me.SuperValidatorRezeptBis.SetValidator1(Me.DateTimeInputRezeptdatum_Bis, Me.RequiredFieldValidator2)
        'DateTimeInputBehandlung_Bis
        Me.DateTimeInputBehandlung_Bis.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputBehandlung_Bis.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Bis.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputBehandlung_Bis.ButtonDropDown.Visible = True
        Me.DateTimeInputBehandlung_Bis.IsPopupCalendarOpen = False
        Me.DateTimeInputBehandlung_Bis.Location = New System.Drawing.Point(488, 184)
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.ClearButtonVisible = True
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.DisplayMonth = New Date(2019, 2, 1, 0, 0, 0, 0)
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputBehandlung_Bis.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputBehandlung_Bis.Name = "DateTimeInputBehandlung_Bis"
        Me.DateTimeInputBehandlung_Bis.Size = New System.Drawing.Size(145, 20)
        Me.DateTimeInputBehandlung_Bis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInputBehandlung_Bis.TabIndex = 12
        Me.SuperValidatorBehandlung_Bis.SetValidator1(Me.DateTimeInputBehandlung_Bis, Me.RequiredFieldValidator4)
        'DateTimeInputBehandlung_Von
        Me.DateTimeInputBehandlung_Von.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInputBehandlung_Von.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Von.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.DateTimeInputBehandlung_Von.ButtonDropDown.Visible = True
        Me.DateTimeInputBehandlung_Von.IsPopupCalendarOpen = False
        Me.DateTimeInputBehandlung_Von.Location = New System.Drawing.Point(133, 182)
        Me.DateTimeInputBehandlung_Von.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        Me.DateTimeInputBehandlung_Von.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInputBehandlung_Von.MonthCalendar.ClearButtonVisible = True
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.DateTimeInputBehandlung_Von.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Von.MonthCalendar.DisplayMonth = New Date(2019, 2, 1, 0, 0, 0, 0)
        Me.DateTimeInputBehandlung_Von.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateTimeInputBehandlung_Von.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.DateTimeInputBehandlung_Von.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        Me.DateTimeInputBehandlung_Von.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.DateTimeInputBehandlung_Von.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.DateTimeInputBehandlung_Von.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.DateTimeInputBehandlung_Von.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DateTimeInputBehandlung_Von.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInputBehandlung_Von.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.DateTimeInputBehandlung_Von.Name = "DateTimeInputBehandlung_Von"
        Me.DateTimeInputBehandlung_Von.Size = New System.Drawing.Size(145, 20)
        Me.DateTimeInputBehandlung_Von.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.DateTimeInputBehandlung_Von.TabIndex = 11
        Me.SuperValidatorBehandlung_Von.SetValidator1(Me.DateTimeInputBehandlung_Von, Me.RequiredFieldValidator3)
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(374, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Behandlung bis:"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(372, 165)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Rezeptdatum bis:"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Behandlung von:"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Rezeptdatum von:"
        'SuperGridControl1
        Me.SuperGridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 222)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn9)
        Me.SuperGridControl1.Size = New System.Drawing.Size(1250, 402)
        Me.SuperGridControl1.TabIndex = 17
        Me.SuperGridControl1.Text = "SuperGridControl1"
        'GridColumn1
        Me.GridColumn1.AllowEdit = False
        Me.GridColumn1.HeaderText = "Rezept Nr."
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.ReadOnly = True
        'GridColumn2
        Me.GridColumn2.AllowEdit = False
        Me.GridColumn2.HeaderText = "Name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.ReadOnly = True
        'GridColumn3
        Me.GridColumn3.AllowEdit = False
        Me.GridColumn3.HeaderText = "Vorname"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.ReadOnly = True
        'GridColumn4
        Me.GridColumn4.AllowEdit = False
        Me.GridColumn4.HeaderText = "Verordnungsdatum"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.ReadOnly = True
        'GridColumn5
        Me.GridColumn5.AllowEdit = False
        Me.GridColumn5.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn5.HeaderText = "Diagnose"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.ReadOnly = True
        'GridColumn6
        Me.GridColumn6.AllowEdit = False
        Me.GridColumn6.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn6.HeaderText = "Befund"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.ReadOnly = True
        'GridColumn7
        Me.GridColumn7.AllowEdit = False
        Me.GridColumn7.HeaderText = "Therapeut"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.ReadOnly = True
        'GridColumn8
        Me.GridColumn8.AllowEdit = False
        Me.GridColumn8.HeaderText = "Arzt"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.ReadOnly = True
        'GridColumn9
        Me.GridColumn9.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn9.HeaderText = "Status"
        Me.GridColumn9.Name = "GridColumn9"
        'ButtonXStart
        Me.ButtonXStart.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXStart.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonXStart.Location = New System.Drawing.Point(733, 79)
        Me.ButtonXStart.Name = "ButtonXStart"
        Me.ButtonXStart.Size = New System.Drawing.Size(115, 23)
        Me.ButtonXStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXStart.TabIndex = 18
        Me.ButtonXStart.Text = "Suche starten"
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(372, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Arzt Nachname:"
        'LabelFound
        Me.LabelFound.AutoSize = True
        Me.LabelFound.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFound.Location = New System.Drawing.Point(728, 109)
        Me.LabelFound.Name = "LabelFound"
        Me.LabelFound.Size = New System.Drawing.Size(186, 25)
        Me.LabelFound.TabIndex = 19
        Me.LabelFound.Text = "Anzahl gefunden: "
        'CheckBoxX1PatientName
        Me.CheckBoxX1PatientName.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxX1PatientName.Checked = True
        Me.CheckBoxX1PatientName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX1PatientName.CheckValue = "Y"
        Me.CheckBoxX1PatientName.Location = New System.Drawing.Point(284, 79)
        Me.CheckBoxX1PatientName.Name = "CheckBoxX1PatientName"
        Me.CheckBoxX1PatientName.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxX1PatientName.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxX1PatientName.TabIndex = 20
        'CheckBoxXArzt
        Me.CheckBoxXArzt.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXArzt.Checked = True
        Me.CheckBoxXArzt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXArzt.CheckValue = "Y"
        Me.CheckBoxXArzt.Location = New System.Drawing.Point(639, 104)
        Me.CheckBoxXArzt.Name = "CheckBoxXArzt"
        Me.CheckBoxXArzt.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXArzt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXArzt.TabIndex = 21
        'CheckBoxXTherapeut
        Me.CheckBoxXTherapeut.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXTherapeut.Checked = True
        Me.CheckBoxXTherapeut.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXTherapeut.CheckValue = "Y"
        Me.CheckBoxXTherapeut.Location = New System.Drawing.Point(639, 83)
        Me.CheckBoxXTherapeut.Name = "CheckBoxXTherapeut"
        Me.CheckBoxXTherapeut.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXTherapeut.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXTherapeut.TabIndex = 22
        'CheckBoxXPatientVorname
        Me.CheckBoxXPatientVorname.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXPatientVorname.Checked = True
        Me.CheckBoxXPatientVorname.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxXPatientVorname.CheckValue = "Y"
        Me.CheckBoxXPatientVorname.Location = New System.Drawing.Point(284, 105)
        Me.CheckBoxXPatientVorname.Name = "CheckBoxXPatientVorname"
        Me.CheckBoxXPatientVorname.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXPatientVorname.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXPatientVorname.TabIndex = 23
        'ToolStrip1
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1250, 25)
        Me.ToolStrip1.TabIndex = 24
        Me.ToolStrip1.Text = "ToolStrip1"
        'StatusStrip1
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 627)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1250, 22)
        Me.StatusStrip1.TabIndex = 25
        Me.StatusStrip1.Text = "StatusStrip1"
        'ToolStripStatusLabel1
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(120, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        'CheckBoxXBehandlung_Bis
        Me.CheckBoxXBehandlung_Bis.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXBehandlung_Bis.Location = New System.Drawing.Point(639, 184)
        Me.CheckBoxXBehandlung_Bis.Name = "CheckBoxXBehandlung_Bis"
        Me.CheckBoxXBehandlung_Bis.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXBehandlung_Bis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXBehandlung_Bis.TabIndex = 26
        'CheckBoxXRezeptdatum_Bis
        Me.CheckBoxXRezeptdatum_Bis.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXRezeptdatum_Bis.Location = New System.Drawing.Point(639, 158)
        Me.CheckBoxXRezeptdatum_Bis.Name = "CheckBoxXRezeptdatum_Bis"
        Me.CheckBoxXRezeptdatum_Bis.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXRezeptdatum_Bis.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXRezeptdatum_Bis.TabIndex = 27
        'CheckBoxXBehandlung_Von
        Me.CheckBoxXBehandlung_Von.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXBehandlung_Von.Location = New System.Drawing.Point(284, 182)
        Me.CheckBoxXBehandlung_Von.Name = "CheckBoxXBehandlung_Von"
        Me.CheckBoxXBehandlung_Von.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXBehandlung_Von.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXBehandlung_Von.TabIndex = 28
        'CheckBoxXRezeptdatum_Von
        Me.CheckBoxXRezeptdatum_Von.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxXRezeptdatum_Von.Location = New System.Drawing.Point(284, 156)
        Me.CheckBoxXRezeptdatum_Von.Name = "CheckBoxXRezeptdatum_Von"
        Me.CheckBoxXRezeptdatum_Von.Size = New System.Drawing.Size(28, 23)
        Me.CheckBoxXRezeptdatum_Von.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CheckBoxXRezeptdatum_Von.TabIndex = 29
        'SuperValidatorRezeptVon
        Me.SuperValidatorRezeptVon.ContainerControl = Me
        Me.SuperValidatorRezeptVon.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidatorRezeptVon.Highlighter = Me.Highlighter1
        Me.SuperValidatorRezeptVon.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'RequiredFieldValidator1
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'ErrorProvider1
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.Icon = CType(resources.GetObject("ErrorProvider1.Icon"), System.Drawing.Icon)
        'Highlighter1
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'SuperValidatorRezeptBis
        Me.SuperValidatorRezeptBis.ContainerControl = Me
        Me.SuperValidatorRezeptBis.ErrorProvider = Me.ErrorProvider2
        Me.SuperValidatorRezeptBis.Highlighter = Me.Highlighter2
        Me.SuperValidatorRezeptBis.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'RequiredFieldValidator2
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'ErrorProvider2
        Me.ErrorProvider2.ContainerControl = Me
        Me.ErrorProvider2.Icon = CType(resources.GetObject("ErrorProvider2.Icon"), System.Drawing.Icon)
        'Highlighter2
        Me.Highlighter2.ContainerControl = Me
        Me.Highlighter2.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'SuperValidatorBehandlung_Von
        Me.SuperValidatorBehandlung_Von.ContainerControl = Me
        Me.SuperValidatorBehandlung_Von.ErrorProvider = Me.ErrorProvider3
        Me.SuperValidatorBehandlung_Von.Highlighter = Me.Highlighter3
        Me.SuperValidatorBehandlung_Von.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'RequiredFieldValidator3
        Me.RequiredFieldValidator3.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator3.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'ErrorProvider3
        Me.ErrorProvider3.ContainerControl = Me
        Me.ErrorProvider3.Icon = CType(resources.GetObject("ErrorProvider3.Icon"), System.Drawing.Icon)
        'Highlighter3
        Me.Highlighter3.ContainerControl = Me
        Me.Highlighter3.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'SuperValidatorBehandlung_Bis
        Me.SuperValidatorBehandlung_Bis.ContainerControl = Me
        Me.SuperValidatorBehandlung_Bis.ErrorProvider = Me.ErrorProvider4
        Me.SuperValidatorBehandlung_Bis.Highlighter = Me.Highlighter4
        Me.SuperValidatorBehandlung_Bis.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'RequiredFieldValidator4
        Me.RequiredFieldValidator4.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator4.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        'ErrorProvider4
        Me.ErrorProvider4.ContainerControl = Me
        Me.ErrorProvider4.Icon = CType(resources.GetObject("ErrorProvider4.Icon"), System.Drawing.Icon)
        'Highlighter4
        Me.Highlighter4.ContainerControl = Me
        Me.Highlighter4.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        'ToolStripButtonSave
        Me.ToolStripButtonSave.Image = CType(resources.GetObject("ToolStripButtonSave.Image"), System.Drawing.Image)
        Me.ToolStripButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripButtonSave.Text = "Änderungen speichern"
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1250, 649)
        Me.Controls.Add(Me.CheckBoxXRezeptdatum_Von)
        Me.Controls.Add(Me.CheckBoxXBehandlung_Von)
        Me.Controls.Add(Me.CheckBoxXRezeptdatum_Bis)
        Me.Controls.Add(Me.CheckBoxXBehandlung_Bis)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CheckBoxXPatientVorname)
        Me.Controls.Add(Me.CheckBoxXTherapeut)
        Me.Controls.Add(Me.CheckBoxXArzt)
        Me.Controls.Add(Me.CheckBoxX1PatientName)
        Me.Controls.Add(Me.LabelFound)
        Me.Controls.Add(Me.ButtonXStart)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DateTimeInputBehandlung_Bis)
        Me.Controls.Add(Me.DateTimeInputBehandlung_Von)
        Me.Controls.Add(Me.DateTimeInputRezeptdatum_Bis)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBoxXArztNachname)
        Me.Controls.Add(Me.TextBoxXTherapeutName)
        Me.Controls.Add(Me.DateTimeInputRezeptdatum_Von)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxXPatientVorname)
        Me.Controls.Add(Me.TextBoxXPatientName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Rezeptarchiv"
        CType(Me.DateTimeInputRezeptdatum_Von, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInputRezeptdatum_Bis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInputBehandlung_Bis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeInputBehandlung_Von, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxXPatientName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXPatientVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateTimeInputRezeptdatum_Von As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXArztNachname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXTherapeutName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInputRezeptdatum_Bis As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInputBehandlung_Bis As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInputBehandlung_Von As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ButtonXStart As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelFound As System.Windows.Forms.Label
    Friend WithEvents CheckBoxX1PatientName As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXArzt As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXTherapeut As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXPatientVorname As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButtonSave As ToolStripButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents CheckBoxXBehandlung_Bis As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXRezeptdatum_Bis As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXBehandlung_Von As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXRezeptdatum_Von As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents SuperValidatorRezeptVon As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents SuperValidatorRezeptBis As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider2 As ErrorProvider
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents SuperValidatorBehandlung_Bis As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider4 As ErrorProvider
    Friend WithEvents Highlighter4 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents SuperValidatorBehandlung_Von As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider3 As ErrorProvider
    Friend WithEvents Highlighter3 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
End Class
