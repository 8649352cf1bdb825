' Stand-in for the DevComponents DotNetBar control suite: MonthCalendarAdv, a month of clickable day labels.
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors.DateTimeAdv

    Public Enum eLabelPartAlignment : TopLeft : TopCenter : TopRight : MiddleLeft : MiddleCenter : MiddleRight : BottomLeft : BottomCenter : BottomRight : End Enum

    ''' <summary>One day (or week number) of a MonthCalendarAdv.</summary>
    Public Class DayLabel
        Inherits BaseItem
        Public Property [Date] As Date
        Public Property IsWeekOfYear As Boolean
        Public Property Image As Image
        Public Property ImageAlign As eLabelPartAlignment
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Friend Bounds As Rectangle
    End Class

    ''' <summary>A month grid; clicking a day raises ItemClick with the DayLabel as sender.</summary>
    Public Class MonthCalendarAdv
        Inherits Control
        Private Const HeaderHeight As Integer = 24
        Private _month As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private ReadOnly _labels As New List(Of DayLabel)
        Private _selected As Date = Date.Today
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New ElementStyle
        ''' <summary>
        ''' The marked-date arrays and WeeklyMarkedDays are only stored, and OnPaint never reads
        ''' them; DotNetBar's MonthCalendarAdv shows marked days in bold.
        ''' </summary>
        Public Property AnnuallyMarkedDates As Date() = New Date() {}
        Public Property MonthlyMarkedDates As Date() = New Date() {}
        Public Property MarkedDates As Date() = New Date() {}
        Public Property WeeklyMarkedDays As DayOfWeek() = New DayOfWeek() {}
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DaySize As Size = New Size(24, 20)
        ''' <summary>
        ''' MultiSelect is stored only: a click here always replaces SelectedDate with a single day.
        ''' </summary>
        Public Property MultiSelect As Boolean
        Public Property ShowWeekNumbers As Boolean
        Private _firstDay As DayOfWeek = DayOfWeek.Monday
        Public Event ItemClick As EventHandler
        Public Event MonthChanged As EventHandler
        Public Event DateChanged As EventHandler

        Public Sub New()
            DoubleBuffered = True
            BuildLabels()
        End Sub

        Public Property FirstDayOfWeek As DayOfWeek
            Get
                Return _firstDay
            End Get
            Set(value As DayOfWeek)
                _firstDay = value
                BuildLabels()
            End Set
        End Property

        Public Property DisplayMonth As Date
            Get
                Return _month
            End Get
            Set(value As Date)
                Dim m As New Date(value.Year, value.Month, 1)
                If m = _month Then Return
                _month = m
                BuildLabels()
                RaiseEvent MonthChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedDate As Date
            Get
                Return _selected
            End Get
            Set(value As Date)
                _selected = value.Date
                RaiseEvent DateChanged(Me, EventArgs.Empty)
                Invalidate()
            End Set
        End Property

        ''' <summary>The label of a day of the displayed month, else Nothing.</summary>
        Public Function GetDay(d As Date) As DayLabel
            Return _labels.FirstOrDefault(Function(l) Not l.IsWeekOfYear AndAlso l.Date = d.Date AndAlso d.Month = _month.Month AndAlso d.Year = _month.Year)
        End Function

        Private Sub BuildLabels()
            _labels.Clear()
            Dim start = _month.AddDays(-((7 + _month.DayOfWeek - _firstDay) Mod 7))
            For w = 0 To 5
                Dim wk As New DayLabel With {.IsWeekOfYear = True, .Date = start.AddDays(w * 7)}
                wk.Text = Globalization.CultureInfo.CurrentCulture.Calendar.GetWeekOfYear(wk.Date, Globalization.CalendarWeekRule.FirstFourDayWeek, _firstDay).ToString()
                _labels.Add(wk)
                For d = 0 To 6
                    Dim day = start.AddDays(w * 7 + d)
                    _labels.Add(New DayLabel With {.Date = day, .Text = day.Day.ToString()})
                Next
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim off = If(ShowWeekNumbers, 1, 0)
            Dim cw = Math.Max(1, Width \ (7 + off))
            Dim ch = Math.Max(1, (Height - 2 * HeaderHeight) \ 6)
            TextRenderer.DrawText(g, "<", Font, New Rectangle(0, 0, cw, HeaderHeight), ForeColor)
            TextRenderer.DrawText(g, ">", Font, New Rectangle(Width - cw, 0, cw, HeaderHeight), ForeColor)
            TextRenderer.DrawText(g, _month.ToString("MMMM yyyy"), Font, New Rectangle(0, 0, Width, HeaderHeight), ForeColor)
            For d = 0 To 6
                Dim name = Globalization.CultureInfo.CurrentCulture.DateTimeFormat.AbbreviatedDayNames((d + _firstDay) Mod 7)
                TextRenderer.DrawText(g, name, Font, New Rectangle((d + off) * cw, HeaderHeight, cw, HeaderHeight), SystemColors.GrayText)
            Next
            For i = 0 To _labels.Count - 1
                Dim l = _labels(i)
                Dim col = i Mod 8, row = i \ 8
                If l.IsWeekOfYear AndAlso Not ShowWeekNumbers Then l.Bounds = Rectangle.Empty : Continue For
                l.Bounds = New Rectangle((col - 1 + off) * cw, 2 * HeaderHeight + row * ch, cw, ch)
                If Not l.BackgroundStyle.BackColor.IsEmpty Then g.FillRectangle(New SolidBrush(l.BackgroundStyle.BackColor), l.Bounds)
                If Not l.IsWeekOfYear AndAlso l.Date = _selected Then g.DrawRectangle(SystemPens.Highlight, l.Bounds)
                Dim fc = If(l.IsWeekOfYear OrElse l.Date.Month <> _month.Month, SystemColors.GrayText, ForeColor)
                TextRenderer.DrawText(g, l.Text, Font, l.Bounds, fc)
                If l.Image IsNot Nothing Then g.DrawImage(l.Image, l.Bounds.Right - Math.Min(16, cw \ 2), l.Bounds.Bottom - Math.Min(16, ch \ 2), Math.Min(16, cw \ 2), Math.Min(16, ch \ 2))
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If e.Y < HeaderHeight Then
                If e.X < Width \ 8 Then DisplayMonth = _month.AddMonths(-1)
                If e.X > Width - Width \ 8 Then DisplayMonth = _month.AddMonths(1)
                Return
            End If
            Dim l = _labels.FirstOrDefault(Function(x) x.Bounds.Contains(e.Location))
            If l Is Nothing Then Return
            If Not l.IsWeekOfYear Then SelectedDate = l.Date
            RaiseEvent ItemClick(l, EventArgs.Empty)
            Invalidate()
        End Sub
    End Class
End Namespace
