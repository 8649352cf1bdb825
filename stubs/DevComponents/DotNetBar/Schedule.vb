' Stand-in for the DevComponents DotNetBar control suite: the schedule model (appointments, owners, work days) and
' CalendarView, which shows the appointments of its CalendarModel for the selected owner by day, week or month and
' lets the mouse select time ranges and move appointments.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevComponents.Schedule.Model

Namespace DevComponents.Schedule.Model

    ''' <summary>An appointment; OwnerKey names its owner, CategoryColor its colour category.</summary>
    Public Class Appointment
        Public Const CategoryDefault As String = "Default"
        Public Const CategoryBlue As String = "Blue"
        Public Const CategoryGreen As String = "Green"
        Public Const CategoryOrange As String = "Orange"
        Public Const CategoryPurple As String = "Purple"
        Public Const CategoryRed As String = "Red"
        Public Const CategoryYellow As String = "Yellow"
        Private _start As Date
        Private _end As Date
        Friend Model As CalendarModel
        Public Property Id As Integer
        Public Property Subject As String = ""
        Public Property Description As String = ""
        Public Property OwnerKey As String = ""
        Public Property CategoryColor As String = CategoryDefault
        Public Property TimeMarkedAs As String
        Public Property Tooltip As String = ""
        Public Property DisplayTemplate As String = ""
        Public Property ImageKey As String = ""
        Public Property ImageAlign As DevComponents.DotNetBar.eImageContentAlignment
        Public Property Tag As Object
        Public Property Locked As Boolean
        ''' <summary>
        ''' Always False in this stub, which has no recurrence at all; in DotNetBar this is true for
        ''' an appointment generated from another appointment's recurrence pattern.
        ''' </summary>
        Public ReadOnly Property IsRecurringInstance As Boolean
            Get
                Return False
            End Get
        End Property

        Public Property StartTime As Date
            Get
                Return _start
            End Get
            Set(value As Date)
                _start = value
                Model?.OnChanged()
            End Set
        End Property

        Public Property EndTime As Date
            Get
                Return _end
            End Get
            Set(value As Date)
                _end = value
                Model?.OnChanged()
            End Set
        End Property

        Public ReadOnly Property Length As TimeSpan
            Get
                Return _end - _start
            End Get
        End Property

        ''' <summary>Moves the appointment to a new start, keeping its length.</summary>
        Public Sub MoveTo(newStart As Date)
            Dim len = Length
            _start = newStart
            _end = newStart + len
            Model?.OnChanged()
        End Sub
    End Class

    Public Class AppointmentCollection
        Inherits Collection(Of Appointment)
        Private ReadOnly _model As CalendarModel
        Friend Sub New(model As CalendarModel)
            _model = model
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Appointment)
            item.Model = _model
            MyBase.InsertItem(index, item)
            _model.OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Model = Nothing
            MyBase.RemoveItem(index)
            _model.OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _model.OnChanged()
        End Sub
    End Class

    ''' <summary>A person whose appointments a calendar shows (Key = OwnerKey of the appointments).</summary>
    Public Class Owner
        Public Property Key As String = ""
        Public Property Description As String = ""
        Public Property ColorScheme As DotNetBar.Schedule.eCalendarColor
        Public Sub New()
        End Sub
        Public Sub New(key As String)
            Me.Key = key
            Description = key
        End Sub
    End Class

    Public Class OwnerCollection
        Inherits Collection(Of Owner)
        Default Public Overloads ReadOnly Property Item(key As String) As Owner
            Get
                Return Me.FirstOrDefault(Function(o) o.Key = key)
            End Get
        End Property
    End Class

    ''' <summary>A time of day: an hour outside 0-23 or a minute outside 0-59 is refused.</summary>
    Public Class WorkTime
        Private _hour, _minute As Integer
        Public Property Hour As Integer
            Get
                Return _hour
            End Get
            Set(value As Integer)
                If value < 0 OrElse value > 23 Then Throw New ArgumentOutOfRangeException(NameOf(Hour))
                _hour = value
            End Set
        End Property
        Public Property Minute As Integer
            Get
                Return _minute
            End Get
            Set(value As Integer)
                If value < 0 OrElse value > 59 Then Throw New ArgumentOutOfRangeException(NameOf(Minute))
                _minute = value
            End Set
        End Property
        Public Sub New()
        End Sub
        Public Sub New(hour As Integer, minute As Integer)
            Me.Hour = hour
            Me.Minute = minute
        End Sub
        Friend Function ToTimeSpan() As TimeSpan
            Return New TimeSpan(Hour, Minute, 0)
        End Function
    End Class

    Public Class WorkDay
        Public Property DayOfWeek As DayOfWeek
        Public Property WorkStartTime As New WorkTime(8, 0)
        Public Property WorkEndTime As New WorkTime(17, 0)
        Public Sub New()
        End Sub
        Public Sub New(day As DayOfWeek)
            DayOfWeek = day
        End Sub
    End Class

    ''' <summary>Work days by day of week (Monday to Friday at first); a missing day gives Nothing.</summary>
    Public Class WorkDayCollection
        Inherits Collection(Of WorkDay)
        Default Public Overloads ReadOnly Property Item(day As DayOfWeek) As WorkDay
            Get
                Return Me.FirstOrDefault(Function(w) w.DayOfWeek = day)
            End Get
        End Property
    End Class

    ''' <summary>The appointments starting on one day.</summary>
    Public Class Day
        Public ReadOnly Property [Date] As Date
        Public ReadOnly Property Appointments As ReadOnlyCollection(Of Appointment)
        Friend Sub New(d As Date, apps As IList(Of Appointment))
            [Date] = d
            Appointments = New ReadOnlyCollection(Of Appointment)(apps)
        End Sub
    End Class

    ''' <summary>Appointments, owners and work days shared by calendar views.</summary>
    Public Class CalendarModel
        Public ReadOnly Property Appointments As AppointmentCollection
        Public ReadOnly Property Owners As New OwnerCollection
        Public ReadOnly Property WorkDays As New WorkDayCollection
        Public Event Changed As EventHandler

        Public Sub New()
            Appointments = New AppointmentCollection(Me)
            For Each d In {DayOfWeek.Monday, DayOfWeek.Tuesday, DayOfWeek.Wednesday, DayOfWeek.Thursday, DayOfWeek.Friday}
                WorkDays.Add(New WorkDay(d))
            Next
        End Sub

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The appointments that start on the given day (a snapshot).</summary>
        Public Function GetDay(d As Date) As Day
            Return New Day(d.Date, Appointments.Where(Function(a) a.StartTime.Date = d.Date).ToList())
        End Function
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Schedule

    Public Enum eCalendarColor : Automatic : Blue : Green : Maroon : Steel : Teal : Purple : Olive : Red : DarkPeach : DarkSteel : DarkGreen : Yellow : End Enum
    Public Enum eTimeIndicatorSource : SystemTime : UserSpecified : End Enum
    Public Enum eTimeIndicatorVisibility : Hidden : AllResources : SelectedResources : End Enum
    Public Enum eCalendarView : None : Day : Week : Month : Year : TimeLine : End Enum
    Public Enum eCondensedViewVisibility : AllResources : SelectedResource : Hidden : End Enum
    Public Enum eViewArea : NotInView : InTab : InDayOfWeekHeader : InAllDayPanel : InContent : InTimeRuler : End Enum

    ''' <summary>Colours of an appointment category: the gradient's colours and their positions.</summary>
    Public Class ColorDef
        Public ReadOnly Property Colors As Color()
        Public ReadOnly Property Positions As Single()
        Public Sub New(colors As Color(), positions As Single())
            Me.Colors = colors
            Me.Positions = positions
        End Sub
        Public Sub New(color As Color)
            Me.New(New Color() {color}, New Single() {0})
        End Sub
    End Class

    Public Class AppointmentCategoryColor
        Public Property ColorName As String
        Public Property TextColor As Color
        Public Property BorderColor As Color
        Public Property BackColor As ColorDef
        Public Sub New(colorName As String, textColor As Color, borderColor As Color, backColor As ColorDef)
            Me.ColorName = colorName
            Me.TextColor = textColor
            Me.BorderColor = borderColor
            Me.BackColor = backColor
        End Sub
    End Class

    Public Class AppointmentCategoryColorCollection
        Inherits Collection(Of AppointmentCategoryColor)
        Default Public Overloads ReadOnly Property Item(name As String) As AppointmentCategoryColor
            Get
                Return Me.FirstOrDefault(Function(c) c.ColorName = name)
            End Get
        End Property
    End Class

    ''' <summary>The owners shown as tabs of a CalendarView.</summary>
    Public Class DisplayedOwnerCollection
        Inherits Collection(Of String)
        Friend Event Changed As EventHandler
        Protected Overrides Sub InsertItem(index As Integer, item As String)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As String)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class TimeIndicator
        Public Property Visibility As eTimeIndicatorVisibility
        Public Property IndicatorTime As Date = Date.Now
        Public Property IndicatorSource As eTimeIndicatorSource
        Public Property BorderColor As Color = Color.Orange
    End Class

    ''' <summary>What the mouse is over: sender of the CalendarView mouse events outside appointments.</summary>
    Public Class BaseView
        Friend Owner As CalendarView
        Public ReadOnly Property CalendarView As CalendarView
            Get
                Return Owner
            End Get
        End Property
        Public Function GetViewAreaFromPoint(pt As Point) As eViewArea
            Return Owner.AreaAt(pt)
        End Function
    End Class

    Public Class DayView
        Inherits BaseView
    End Class

    Public Class WeekView
        Inherits BaseView
    End Class

    Public Class MonthView
        Inherits BaseView
    End Class

    Public Class YearView
        Inherits BaseView
    End Class

    Public Class TimeLineView
        Inherits BaseView
    End Class

    ''' <summary>The time column at the left (sender of mouse events over it).</summary>
    Public Class TimeRulerPanel
    End Class

    ''' <summary>An appointment as shown; sender of mouse events over it.</summary>
    Public Class AppointmentView
        Public ReadOnly Property Appointment As Appointment
        Public Property IsSelected As Boolean
        Public Property Bounds As Rectangle
        Public Sub New(appointment As Appointment)
            Me.Appointment = appointment
        End Sub
    End Class

    Public Class AppointmentViewChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property CalendarItem As Object
        Public ReadOnly Property OldStartTime As Date
        Public ReadOnly Property OldEndTime As Date
        Public Sub New(item As Object, oldStart As Date, oldEnd As Date)
            CalendarItem = item
            OldStartTime = oldStart
            OldEndTime = oldEnd
        End Sub
    End Class

    Public Class GetDisplayTemplateTextEventArgs
        Inherits EventArgs
        Public ReadOnly Property CalendarItem As Object
        Public ReadOnly Property DisplayTemplate As String
        Public Property DisplayText As String
        Public Sub New(item As Object, template As String, text As String)
            CalendarItem = item
            DisplayTemplate = template
            DisplayText = text
        End Sub
    End Class

    ''' <summary>Shows the appointments of the selected owner (owners as tabs) by day or week in time slots, or by
    ''' month; selects time ranges with the mouse and moves appointments by dragging.</summary>
    Public Class CalendarView
        Inherits Control
        Private Const TabHeight As Integer = 22
        Private Const HeaderHeight As Integer = 20
        Private Const RulerWidth As Integer = 48
        Private Const SlotHeight As Integer = 20
        Private _model As CalendarModel
        Private _view As eCalendarView = eCalendarView.Day
        Private _selectedOwner As Integer = -1
        Private _scroll As Integer
        Private ReadOnly _views As New List(Of AppointmentView)
        Private ReadOnly _tabs As New List(Of Rectangle)
        Private _dragView As AppointmentView
        Private _dragStart As Point
        Private _dragOrigin As Date
        Private _selecting As Boolean
        Private _selAnchor As Date
        Private ReadOnly _baseViews As New Dictionary(Of eCalendarView, BaseView)
        Public ReadOnly Property DisplayedOwners As New DisplayedOwnerCollection
        Public ReadOnly Property CategoryColors As New AppointmentCategoryColorCollection
        Public ReadOnly Property TimeIndicator As New TimeIndicator
        Public Property TimeSlotDuration As Integer = 30
        Public Property DayViewDate As Date = Date.Today
        Public Property WeekViewStartDate As Date = Date.Today.AddDays(-((7 + Date.Today.DayOfWeek - DayOfWeek.Monday) Mod 7))
        Public Property WeekViewEndDate As Date = WeekViewStartDate.AddDays(6)
        Public Property MonthViewStartDate As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Public Property MonthViewEndDate As Date = MonthViewStartDate.AddMonths(1).AddDays(-1)
        Public Property YearViewStartDate As Date = New Date(Date.Today.Year, 1, 1)
        Public Property YearViewEndDate As Date = New Date(Date.Today.Year, 12, 31)
        Public Property TimeLineShowPageNavigation As Boolean
        Public Property TimeLineCondensedViewVisibility As eCondensedViewVisibility = eCondensedViewVisibility.Hidden
        Public Property DateSelectionStart As Date?
        Public Property DateSelectionEnd As Date?
        Public Property LicenseKey As String = ""
        Public Shadows Event MouseDown As MouseEventHandler
        Public Shadows Event MouseUp As MouseEventHandler
        Public Shadows Event MouseMove As MouseEventHandler
        Public Event AppointmentViewChanged As EventHandler(Of AppointmentViewChangedEventArgs)
        Public Event GetDisplayTemplateText As EventHandler(Of GetDisplayTemplateTextEventArgs)
        Public Event SelectedViewChanged As EventHandler
        Public Event SelectedOwnerChanged As EventHandler
        Public Event DateSelectionChanged As EventHandler

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            _baseViews(eCalendarView.Day) = New DayView With {.Owner = Me}
            _baseViews(eCalendarView.Week) = New WeekView With {.Owner = Me}
            _baseViews(eCalendarView.Month) = New MonthView With {.Owner = Me}
            _baseViews(eCalendarView.Year) = New YearView With {.Owner = Me}
            _baseViews(eCalendarView.TimeLine) = New TimeLineView With {.Owner = Me}
            AddHandler DisplayedOwners.Changed, Sub(s, e)
                                                    If _selectedOwner >= DisplayedOwners.Count Then _selectedOwner = DisplayedOwners.Count - 1
                                                    If _selectedOwner < 0 AndAlso DisplayedOwners.Count > 0 Then _selectedOwner = 0
                                                    Invalidate()
                                                End Sub
            CalendarModel = New CalendarModel
        End Sub

        Public Property CalendarModel As CalendarModel
            Get
                Return _model
            End Get
            Set(value As CalendarModel)
                If _model IsNot Nothing Then RemoveHandler _model.Changed, AddressOf ModelChanged
                _model = value
                If _model IsNot Nothing Then AddHandler _model.Changed, AddressOf ModelChanged
                Invalidate()
            End Set
        End Property

        Private Sub ModelChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        Public Property SelectedView As eCalendarView
            Get
                Return _view
            End Get
            Set(value As eCalendarView)
                If _view = value Then Return
                _view = value
                Invalidate()
                RaiseEvent SelectedViewChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedOwnerIndex As Integer
            Get
                Return _selectedOwner
            End Get
            Set(value As Integer)
                If value = _selectedOwner OrElse value >= DisplayedOwners.Count Then Return
                _selectedOwner = value
                Invalidate()
                RaiseEvent SelectedOwnerChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedOwner As String
            Get
                Return If(_selectedOwner >= 0 AndAlso _selectedOwner < DisplayedOwners.Count, DisplayedOwners(_selectedOwner), "")
            End Get
            Set(value As String)
                SelectedOwnerIndex = DisplayedOwners.IndexOf(value)
            End Set
        End Property

        ' ---- geometry -------------------------------------------------------------------------------------------

        Private Function Days() As List(Of Date)
            Dim first As Date, last As Date
            Select Case _view
                Case eCalendarView.Week : first = WeekViewStartDate.Date : last = WeekViewEndDate.Date
                ' Year and TimeLine are drawn here as the month grid over MonthViewStartDate to
                ' MonthViewEndDate, and the Year and TimeLine date and display properties are
                ' ignored; DotNetBar gives both views their own layouts, with their own date
                ' ranges.
                Case eCalendarView.Month, eCalendarView.Year, eCalendarView.TimeLine : first = MonthViewStartDate.Date : last = MonthViewEndDate.Date
                Case Else : first = DayViewDate.Date : last = first
            End Select
            Dim l As New List(Of Date)
            Dim d = first
            While d <= last AndAlso l.Count < 62
                l.Add(d)
                d = d.AddDays(1)
            End While
            If l.Count = 0 Then l.Add(first)
            Return l
        End Function

        Private ReadOnly Property IsTimeGrid As Boolean
            Get
                Return _view = eCalendarView.Day OrElse _view = eCalendarView.Week OrElse _view = eCalendarView.None
            End Get
        End Property

        Private ReadOnly Property ContentTop As Integer
            Get
                Return TabHeight + HeaderHeight
            End Get
        End Property

        Private Function SlotMinutes() As Integer
            Return Math.Max(5, TimeSlotDuration)
        End Function

        Private Function ColumnWidth(count As Integer) As Integer
            Return Math.Max(1, (Width - If(IsTimeGrid, RulerWidth, 0)) \ Math.Max(1, If(IsTimeGrid, count, 7)))
        End Function

        Private Function CellHeight(days As List(Of Date)) As Integer
            Return Math.Max(SlotHeight, (Height - ContentTop) \ Math.Max(1, CInt(Math.Ceiling(days.Count / 7.0))))
        End Function

        ''' <summary>Bounds of a time range on the screen (time grid), or of a day cell (month).</summary>
        Private Function RangeBounds(days As List(Of Date), start As Date, [end] As Date) As Rectangle
            Dim idx = days.IndexOf(start.Date)
            If idx < 0 Then Return Rectangle.Empty
            If IsTimeGrid Then
                Dim cw = ColumnWidth(days.Count)
                Dim y1 = ContentTop + CInt(start.TimeOfDay.TotalMinutes / SlotMinutes() * SlotHeight) - _scroll
                Dim endMin = If([end].Date > start.Date, 24 * 60, [end].TimeOfDay.TotalMinutes)
                Dim y2 = ContentTop + CInt(endMin / SlotMinutes() * SlotHeight) - _scroll
                Return New Rectangle(RulerWidth + idx * cw + 2, y1, cw - 6, Math.Max(SlotHeight \ 2, y2 - y1))
            End If
            Dim w = ColumnWidth(7), h = CellHeight(days)
            Return New Rectangle((idx Mod 7) * w, ContentTop + (idx \ 7) * h, w, h)
        End Function

        ''' <summary>The time (grid) or day (month) under a point, Nothing outside the content.</summary>
        Private Function TimeAt(pt As Point) As Date?
            Dim days = Me.Days()
            If pt.Y < ContentTop Then Return Nothing
            If IsTimeGrid Then
                If pt.X < RulerWidth Then Return Nothing
                Dim idx = (pt.X - RulerWidth) \ ColumnWidth(days.Count)
                If idx < 0 OrElse idx >= days.Count Then Return Nothing
                Dim slot = (pt.Y - ContentTop + _scroll) \ SlotHeight
                Dim minutes = Math.Max(0, Math.Min(24 * 60 - SlotMinutes(), slot * SlotMinutes()))
                Return days(idx).AddMinutes(minutes)
            End If
            Dim i = ((pt.Y - ContentTop) \ CellHeight(days)) * 7 + pt.X \ ColumnWidth(7)
            If i < 0 OrElse i >= days.Count Then Return Nothing
            Return days(i)
        End Function

        Friend Function AreaAt(pt As Point) As eViewArea
            If pt.Y < TabHeight Then Return eViewArea.InTab
            If pt.Y < ContentTop Then Return eViewArea.InDayOfWeekHeader
            If IsTimeGrid AndAlso pt.X < RulerWidth Then Return eViewArea.InTimeRuler
            Return If(TimeAt(pt).HasValue, eViewArea.InContent, eViewArea.NotInView)
        End Function

        ''' <summary>The slot (grid) or day (month) under a point.</summary>
        Public Function GetDateSelectionFromPoint(pt As Point, ByRef startDate As Date, ByRef endDate As Date) As Boolean
            Dim t = TimeAt(pt)
            If Not t.HasValue Then Return False
            startDate = t.Value
            endDate = If(IsTimeGrid, t.Value.AddMinutes(SlotMinutes()), t.Value.AddDays(1))
            Return True
        End Function

        ''' <summary>Brings an appointment into view: its day is shown and its start scrolled to.</summary>
        Public Sub EnsureVisible(app As Appointment)
            If app Is Nothing Then Return
            EnsureVisible(app.StartTime)
        End Sub

        Public Sub EnsureVisible(d As Date)
            If Not Days().Contains(d.Date) Then
                DayViewDate = d.Date
                WeekViewStartDate = d.Date.AddDays(-((7 + d.DayOfWeek - DayOfWeek.Monday) Mod 7))
                WeekViewEndDate = WeekViewStartDate.AddDays(6)
                MonthViewStartDate = New Date(d.Year, d.Month, 1)
                MonthViewEndDate = MonthViewStartDate.AddMonths(1).AddDays(-1)
            End If
            _scroll = Math.Max(0, CInt(d.TimeOfDay.TotalMinutes / SlotMinutes() * SlotHeight) - SlotHeight)
            Invalidate()
        End Sub

        ' ---- painting -------------------------------------------------------------------------------------------

        Private Function OwnerColor(key As String) As Color
            Dim o = _model?.Owners(key)
            Select Case If(o Is Nothing, eCalendarColor.Automatic, o.ColorScheme)
                Case eCalendarColor.Blue : Return Color.LightSteelBlue
                Case eCalendarColor.Green, eCalendarColor.DarkGreen : Return Color.DarkSeaGreen
                Case eCalendarColor.Maroon, eCalendarColor.Red : Return Color.RosyBrown
                Case eCalendarColor.Steel, eCalendarColor.DarkSteel : Return Color.LightSlateGray
                Case eCalendarColor.Teal : Return Color.MediumAquamarine
                Case eCalendarColor.Purple : Return Color.Plum
                Case eCalendarColor.Olive : Return Color.DarkKhaki
                Case eCalendarColor.DarkPeach : Return Color.PeachPuff
                Case eCalendarColor.Yellow : Return Color.Khaki
                Case Else : Return Color.LightBlue
            End Select
        End Function

        Private Function CategoryBack(name As String) As Color
            Dim c = CategoryColors(name)
            If c IsNot Nothing AndAlso c.BackColor IsNot Nothing AndAlso c.BackColor.Colors.Length > 0 Then Return c.BackColor.Colors(c.BackColor.Colors.Length - 1)
            Select Case name
                Case Appointment.CategoryBlue : Return Color.LightSkyBlue
                Case Appointment.CategoryGreen : Return Color.LightGreen
                Case Appointment.CategoryOrange : Return Color.SandyBrown
                Case Appointment.CategoryPurple : Return Color.Plum
                Case Appointment.CategoryRed : Return Color.LightCoral
                Case Appointment.CategoryYellow : Return Color.Khaki
                Case Else : Return Color.WhiteSmoke
            End Select
        End Function

        Private Function TextOf(v As AppointmentView) As String
            Dim a = v.Appointment
            Dim t = a.Subject & vbLf & a.Description.Replace("<br/>", vbLf)
            Dim tpl = a.DisplayTemplate
            If String.IsNullOrEmpty(tpl) Then Return t
            Dim result = tpl
            For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(tpl, "\[[^\]]+\]")
                Dim e As New GetDisplayTemplateTextEventArgs(v, m.Value, DefaultTemplateText(a, m.Value))
                RaiseEvent GetDisplayTemplateText(Me, e)
                result = result.Replace(m.Value, e.DisplayText)
            Next
            Return result.Replace("<br/>", vbLf)
        End Function

        Private Shared Function DefaultTemplateText(a As Appointment, token As String) As String
            Select Case token
                Case "[Subject]" : Return a.Subject
                Case "[Description]" : Return a.Description
                Case "[StartTime]" : Return a.StartTime.ToShortTimeString()
                Case "[EndTime]" : Return a.EndTime.ToShortTimeString()
                Case Else : Return ""
            End Select
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim days = Me.Days()
            ' owner tabs
            _tabs.Clear()
            Dim x = 2
            For i = 0 To DisplayedOwners.Count - 1
                Dim w = TextRenderer.MeasureText(DisplayedOwners(i), Font).Width + 16
                Dim r As New Rectangle(x, 2, w, TabHeight - 2)
                g.FillRectangle(New SolidBrush(If(i = _selectedOwner, OwnerColor(DisplayedOwners(i)), SystemColors.ControlLight)), r)
                g.DrawRectangle(SystemPens.ControlDark, r)
                TextRenderer.DrawText(g, DisplayedOwners(i), Font, r, ForeColor)
                _tabs.Add(r)
                x += w + 1
            Next
            ' day headers
            Dim cw = ColumnWidth(days.Count)
            If IsTimeGrid Then
                For i = 0 To days.Count - 1
                    Dim r As New Rectangle(RulerWidth + i * cw, TabHeight, cw, HeaderHeight)
                    g.DrawRectangle(SystemPens.ControlDark, r)
                    TextRenderer.DrawText(g, days(i).ToString("ddd dd.MM."), Font, r, ForeColor)
                Next
                g.SetClip(New Rectangle(0, ContentTop, Width, Height - ContentTop))
                Dim slots = 24 * 60 \ SlotMinutes()
                Dim wd = _model?.WorkDays
                For s = 0 To slots - 1
                    Dim y = ContentTop + s * SlotHeight - _scroll
                    If y + SlotHeight < ContentTop OrElse y > Height Then Continue For
                    Dim t = TimeSpan.FromMinutes(s * SlotMinutes())
                    For i = 0 To days.Count - 1
                        Dim w = wd?.Item(days(i).DayOfWeek)
                        Dim work = w IsNot Nothing AndAlso t >= w.WorkStartTime.ToTimeSpan() AndAlso t < w.WorkEndTime.ToTimeSpan()
                        Dim r As New Rectangle(RulerWidth + i * cw, y, cw, SlotHeight)
                        If DateSelectionStart.HasValue AndAlso DateSelectionEnd.HasValue AndAlso days(i) + t >= DateSelectionStart.Value AndAlso days(i) + t < DateSelectionEnd.Value Then
                            g.FillRectangle(SystemBrushes.Highlight, r)
                        ElseIf work Then
                            g.FillRectangle(Brushes.LightYellow, r)
                        End If
                        g.DrawRectangle(Pens.Gainsboro, r)
                    Next
                    If t.Minutes = 0 Then TextRenderer.DrawText(g, t.ToString("hh\:mm"), Font, New Point(2, y + 2), ForeColor)
                Next
                If TimeIndicator.Visibility <> eTimeIndicatorVisibility.Hidden Then
                    Dim now = If(TimeIndicator.IndicatorSource = eTimeIndicatorSource.SystemTime, Date.Now, TimeIndicator.IndicatorTime)
                    Dim r = RangeBounds(days, now, now)
                    If Not r.IsEmpty Then g.DrawLine(New Pen(TimeIndicator.BorderColor, 2), RulerWidth, r.Y, Width, r.Y)
                End If
            Else
                For i = 0 To days.Count - 1
                    Dim r = RangeBounds(days, days(i), days(i))
                    If DateSelectionStart.HasValue AndAlso DateSelectionEnd.HasValue AndAlso days(i) >= DateSelectionStart.Value.Date AndAlso days(i) < DateSelectionEnd.Value Then g.FillRectangle(SystemBrushes.Highlight, r)
                    g.DrawRectangle(Pens.Gainsboro, r)
                    TextRenderer.DrawText(g, days(i).ToString("dd.MM."), Font, New Point(r.X + 2, r.Y + 2), ForeColor)
                Next
            End If
            ' appointments of the selected owner
            Dim selectedIds = New HashSet(Of Appointment)(_views.Where(Function(v) v.IsSelected).Select(Function(v) v.Appointment))
            _views.Clear()
            If _model Is Nothing Then Return
            Dim owner = SelectedOwner
            Dim perDay As New Dictionary(Of Date, Integer)
            For Each a In _model.Appointments.Where(Function(ap) (owner = "" OrElse ap.OwnerKey = owner OrElse ap.OwnerKey = "") AndAlso days.Contains(ap.StartTime.Date)).OrderBy(Function(ap) ap.StartTime)
                Dim r = RangeBounds(days, a.StartTime, a.EndTime)
                If Not IsTimeGrid Then
                    Dim n = 0
                    perDay.TryGetValue(a.StartTime.Date, n)
                    perDay(a.StartTime.Date) = n + 1
                    r = New Rectangle(r.X + 2, r.Y + 18 + n * 16, r.Width - 4, 15)
                End If
                Dim v As New AppointmentView(a) With {.Bounds = r, .IsSelected = selectedIds.Contains(a)}
                _views.Add(v)
                g.FillRectangle(New SolidBrush(CategoryBack(a.CategoryColor)), r)
                If Not String.IsNullOrEmpty(a.TimeMarkedAs) Then
                    Try
                        g.FillRectangle(New SolidBrush(ColorTranslator.FromHtml(a.TimeMarkedAs)), r.X, r.Y, 5, r.Height)
                    Catch
                    End Try
                End If
                g.DrawRectangle(If(v.IsSelected, Pens.Black, Pens.Gray), r)
                TextRenderer.DrawText(g, TextOf(v), Font, New Rectangle(r.X + 6, r.Y, r.Width - 6, r.Height), Color.Black, TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis)
            Next
        End Sub

        ' ---- mouse ----------------------------------------------------------------------------------------------

        Private Function SenderAt(pt As Point) As Object
            Dim v = _views.LastOrDefault(Function(x) x.Bounds.Contains(pt))
            If v IsNot Nothing Then Return v
            If AreaAt(pt) = eViewArea.InTimeRuler Then Return New TimeRulerPanel
            Return _baseViews(If(_view = eCalendarView.None, eCalendarView.Day, _view))
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            Dim sender = SenderAt(e.Location)
            If e.Location.Y < TabHeight Then
                For i = 0 To _tabs.Count - 1
                    If _tabs(i).Contains(e.Location) Then SelectedOwnerIndex = i
                Next
            End If
            Dim v = TryCast(sender, AppointmentView)
            If v IsNot Nothing Then
                For Each x In _views
                    x.IsSelected = x Is v
                Next
                If e.Button = MouseButtons.Left AndAlso Not v.Appointment.Locked Then
                    _dragView = v
                    _dragStart = e.Location
                    _dragOrigin = v.Appointment.StartTime
                End If
                Invalidate()
            ElseIf e.Button = MouseButtons.Left AndAlso AreaAt(e.Location) = eViewArea.InContent Then
                Dim s As Date, en As Date
                If GetDateSelectionFromPoint(e.Location, s, en) Then
                    _selecting = True
                    _selAnchor = s
                    SetSelection(s, en)
                End If
            End If
            RaiseEvent MouseDown(sender, e)
        End Sub

        Private Sub SetSelection(s As Date, en As Date)
            DateSelectionStart = s
            DateSelectionEnd = en
            RaiseEvent DateSelectionChanged(Me, EventArgs.Empty)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If _selecting AndAlso e.Button = MouseButtons.Left Then
                Dim s As Date, en As Date
                If GetDateSelectionFromPoint(e.Location, s, en) Then
                    If s < _selAnchor Then SetSelection(s, _selAnchor.AddMinutes(If(IsTimeGrid, SlotMinutes(), 24 * 60))) Else SetSelection(_selAnchor, en)
                End If
            End If
            RaiseEvent MouseMove(SenderAt(e.Location), e)
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            _selecting = False
            If _dragView IsNot Nothing Then
                Dim v = _dragView
                _dragView = Nothing
                Dim target = TimeAt(e.Location)
                Dim origin = TimeAt(_dragStart)
                If target.HasValue AndAlso origin.HasValue AndAlso target.Value <> origin.Value Then
                    Dim oldStart = v.Appointment.StartTime, oldEnd = v.Appointment.EndTime
                    v.Appointment.MoveTo(_dragOrigin + (target.Value - origin.Value))
                    Dim moved = New AppointmentView(v.Appointment) With {.IsSelected = True}
                    RaiseEvent AppointmentViewChanged(Me, New AppointmentViewChangedEventArgs(moved, oldStart, oldEnd))
                End If
            End If
            RaiseEvent MouseUp(SenderAt(e.Location), e)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not IsTimeGrid Then Return
            Dim max = Math.Max(0, 24 * 60 \ SlotMinutes() * SlotHeight - (Height - ContentTop))
            _scroll = Math.Max(0, Math.Min(max, _scroll - Math.Sign(e.Delta) * SlotHeight * 2))
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            Invalidate()
        End Sub
    End Class
End Namespace
