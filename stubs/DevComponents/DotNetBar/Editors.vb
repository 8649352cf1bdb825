' Stand-in for the DevComponents DotNetBar control suite: the Editors (numeric and date input, ComboItem).
Imports System.ComponentModel
Imports System.Globalization
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Namespace DevComponents.Editors

    ''' <summary>An entry of a ComboBoxEx: shows Text, carries Value.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class ComboItem
        Inherits Component
        Public Property Text As String = ""
        Public Property Value As Object
        Public Property Tag As Object
        Public Property Image As Image
        Public Property ForeColor As Color
        Public Property BackColor As Color
        Public Property Name As String = ""
        Public Sub New()
        End Sub
        Public Sub New(text As String)
            Me.Text = text
        End Sub
        Public Sub New(text As String, value As Object)
            Me.Text = text
            Me.Value = value
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    ''' <summary>Number entry in a text field with up/down buttons; Value is a Double held here.</summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public MustInherit Class NumericInputBase
        Inherits UpDownBase
        Implements ISupportInitialize
        Private _value As Double
        Private _empty As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public ReadOnly Property ButtonClear As New InputButtonSettings
        Public Property ShowUpDown As Boolean
        Public Property FocusHighlightEnabled As Boolean
        Public Property WatermarkText As String = ""
        Public Property AllowEmptyState As Boolean = True
        Public Property DisplayFormat As String = ""
        Public Property IsInputReadOnly As Boolean
            Get
                Return [ReadOnly]
            End Get
            Set(value As Boolean)
                [ReadOnly] = value
            End Set
        End Property
        Public Event ValueChanged As EventHandler

        Protected Sub New()
            Text = Format(0)
        End Sub

        Protected Property Minimum As Double = Double.MinValue
        Protected Property Maximum As Double = Double.MaxValue
        Protected Property Step_ As Double = 1

        Protected Property DoubleValue As Double
            Get
                If UserEdit Then ParseText()
                Return _value
            End Get
            Set(value As Double)
                value = Math.Max(Minimum, Math.Min(Maximum, value))
                Dim changed = value <> _value OrElse _empty
                _value = value
                _empty = False
                UpdateEditText()
                If changed Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The value, or Nothing when the field is empty.</summary>
        <Bindable(True)>
        Public Property ValueObject As Object
            Get
                If UserEdit Then ParseText()
                Return If(_empty, Nothing, ToValueObject(_value))
            End Get
            Set(value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    _empty = True
                    Text = ""
                    OnValueChanged(EventArgs.Empty)
                Else
                    DoubleValue = Convert.ToDouble(value)
                End If
            End Set
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _empty
            End Get
        End Property

        Protected MustOverride Function ToValueObject(v As Double) As Object
        Protected MustOverride Function Format(v As Double) As String

        Protected Overridable Sub OnValueChanged(e As EventArgs)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Private Sub ParseText()
            UserEdit = False
            Dim d As Double
            If Text.Trim() = "" AndAlso AllowEmptyState Then
                _empty = True
                OnValueChanged(EventArgs.Empty)
            ElseIf Double.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, d) Then
                DoubleValue = d
            Else
                UpdateEditText()
            End If
        End Sub

        Protected Overrides Sub ValidateEditText()
            ParseText()
        End Sub

        Protected Overrides Sub UpdateEditText()
            If Not _empty Then Text = Format(_value)
        End Sub

        Public Overrides Sub UpButton()
            DoubleValue = DoubleValue + Step_
        End Sub

        Public Overrides Sub DownButton()
            DoubleValue = DoubleValue - Step_
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Double entry.</summary>
    Public Class DoubleInput
        Inherits NumericInputBase
        <Bindable(True)>
        Public Property Value As Double
            Get
                Return DoubleValue
            End Get
            Set(v As Double)
                DoubleValue = v
            End Set
        End Property
        Public Property MinValue As Double
            Get
                Return Minimum
            End Get
            Set(v As Double)
                Minimum = v
            End Set
        End Property
        Public Property MaxValue As Double
            Get
                Return Maximum
            End Get
            Set(v As Double)
                Maximum = v
            End Set
        End Property
        Public Property Increment As Double
            Get
                Return Step_
            End Get
            Set(v As Double)
                Step_ = v
            End Set
        End Property
        Protected Overrides Function ToValueObject(v As Double) As Object
            Return v
        End Function
        Protected Overrides Function Format(v As Double) As String
            Return If(DisplayFormat = "", v.ToString("0.00"), v.ToString(DisplayFormat))
        End Function
    End Class

    ''' <summary>Integer entry.</summary>
    Public Class IntegerInput
        Inherits NumericInputBase
        <Bindable(True)>
        Public Property Value As Integer
            Get
                Return CInt(DoubleValue)
            End Get
            Set(v As Integer)
                DoubleValue = v
            End Set
        End Property
        Public Property MinValue As Integer
            Get
                Return CInt(Math.Max(Integer.MinValue, Minimum))
            End Get
            Set(v As Integer)
                Minimum = v
            End Set
        End Property
        Public Property MaxValue As Integer
            Get
                Return CInt(Math.Min(Integer.MaxValue, Maximum))
            End Get
            Set(v As Integer)
                Maximum = v
            End Set
        End Property
        Public Property Increment As Integer
            Get
                Return CInt(Step_)
            End Get
            Set(v As Integer)
                Step_ = v
            End Set
        End Property
        Protected Overrides Function ToValueObject(v As Double) As Object
            Return CInt(v)
        End Function
        Protected Overrides Function Format(v As Double) As String
            Return If(DisplayFormat = "", CInt(v).ToString(), CInt(v).ToString(DisplayFormat))
        End Function
    End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>Settings of a month calendar (the drop-down of DateTimeInput).</summary>
    Public Class MonthCalendarItem
        Inherits BaseItem
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
        Public Property AnnuallyMarkedDates As Date() = New Date() {}
        Public Property MonthlyMarkedDates As Date() = New Date() {}
        Public Property MarkedDates As Date() = New Date() {}
        Public Property WeeklyMarkedDays As DayOfWeek() = New DayOfWeek() {}
        Public Property CalendarDimensions As Size = New Size(1, 1)
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date = Date.Today
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Public Property DayClickAutoClosePopup As Boolean = True
        Public Property DayNames As String()
    End Class

    ''' <summary>Date/time entry over a DateTimePicker.</summary>
    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize
        Private _format As eDateTimePickerFormat = eDateTimePickerFormat.Short
        Private _empty As Boolean
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property ButtonFreeText As New InputButtonSettings
        Public ReadOnly Property ButtonClear As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarItem
        Public Property IsPopupCalendarOpen As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property FocusHighlightEnabled As Boolean
        Public Property WatermarkText As String = ""
        Public Property DateTimeSelectorVisibility As eDateTimeSelectorVisibility
        Public Property TimeSelectorTimeFormat As eTimeSelectorFormat
        Public Property AllowEmptyState As Boolean = True
        Public Property IsInputReadOnly As Boolean

        ' The picker's own default is the long date; the suite's input shows the short one.
        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Short
        End Sub

        Public Shadows Property Format As eDateTimePickerFormat
            Get
                Return _format
            End Get
            Set(value As eDateTimePickerFormat)
                _format = value
                MyBase.Format = If(value = eDateTimePickerFormat.Long, DateTimePickerFormat.Long, If(value = eDateTimePickerFormat.Custom, DateTimePickerFormat.Custom, DateTimePickerFormat.Short))
            End Set
        End Property

        ''' <summary>The date, or Nothing when empty; in the short format the date alone (the picker holds a time of day).</summary>
        <Bindable(True)>
        Public Property ValueObject As Object
            Get
                Return If(_empty, Nothing, CObj(If(_format = eDateTimePickerFormat.Short, Value.Date, Value)))
            End Get
            Set(v As Object)
                ' A date before the picker's first day (as 01.01.0001) shows empty, as the suite's input does not throw on it.
                If v Is Nothing OrElse TypeOf v Is DBNull OrElse CDate(v) < MinDate Then
                    ' Empty, the input holds the picker's first day, not the row shown before: the parts typed into it
                    ' make no date of that row's year on the way (a new patient's birth day alone made a minor).
                    Value = MinDate
                    _empty = True
                Else
                    _empty = False
                    Value = CDate(v)
                End If
                Invalidate()
            End Set
        End Property

        ''' <summary>An empty input shows no date: the date the picker holds is drawn in the colour of its background.</summary>
        Public Overrides Property ForeColor As Color
            Get
                Return If(_empty, SystemColors.Window, MyBase.ForeColor)
            End Get
            Set(value As Color)
                MyBase.ForeColor = value
            End Set
        End Property

        ''' <summary>A date's text in any form the culture reads (callers assign a Date) sets the value.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(v As String)
                Dim d As Date
                If Date.TryParse(v, d) Then Value = d Else MyBase.Text = v
            End Set
        End Property

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _empty
            End Get
        End Property

        ''' <summary>A new value is a new text: TextChanged follows, as the suite's input raises it (the picker does not).</summary>
        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            _empty = False
            MyBase.OnValueChanged(eventargs)
            OnTextChanged(eventargs)
        End Sub

        ''' <summary>
        ''' Entered, the input selects its first part, as the suite's input does (the picker selects none, so the digits
        ''' typed after Tab went nowhere).
        ''' </summary>
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            OnKeyDown(New KeyEventArgs(Keys.Right))
        End Sub

        ''' <summary>
        ''' A click beside the parts selects the first part, as entering does (the picker selected none, so the digits typed
        ''' went nowhere); a part selected stays selected, as Left and then Right come back to it. Empty, the input shows no
        ''' part to click: the click selects the first part wherever it falls (the picker's LostFocus drops the part clicked).
        ''' </summary>
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If _empty Then MyBase.OnLostFocus(e)
            OnKeyDown(New KeyEventArgs(Keys.Left))
            OnKeyDown(New KeyEventArgs(Keys.Right))
        End Sub

        ''' <summary>The date separator typed moves on to the next part, as the suite's input does (the picker ignores it).</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If CultureInfo.CurrentCulture.DateTimeFormat.DateSeparator = e.KeyChar Then OnKeyDown(New KeyEventArgs(Keys.Right))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Time entry: a DateTimePicker showing the time; SelectedTime is its time of day.</summary>
    Public Class TimeSelector
        Inherits DateTimePicker
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property TimeFormat As eTimeSelectorFormat
        Public Property SelectorType As eTimeSelectorType
        Public Property OkButtonVisible As Boolean = True
        Public Property ClearText As String = ""
        Public Property HourText As String = ""
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Event SelectedTimeChanged As EventHandler

        Public Sub New()
            MyBase.Format = DateTimePickerFormat.Custom
            CustomFormat = "HH:mm"
            ShowUpDown = True
        End Sub

        Public Property SelectedTime As TimeSpan
            Get
                Return Value.TimeOfDay
            End Get
            Set(v As TimeSpan)
                Value = Value.Date.Add(v)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(eventargs As EventArgs)
            MyBase.OnValueChanged(eventargs)
            RaiseEvent SelectedTimeChanged(Me, eventargs)
        End Sub
    End Class
End Namespace
