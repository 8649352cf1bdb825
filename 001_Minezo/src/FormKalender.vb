Imports DevComponents.DotNetBar.Schedule

''' <summary>
''' The calendar window. Its menus and the appointment logic live in the modules _Kalender,
''' _kalenderUpdate and _terminKopieren, which reach it as FormKalender; init wires them once, so
''' closing the window only hides it.
''' </summary>
Public Class FormKalender

    Public kalenderProperties As KalenderProperties

    ''' <summary>Start-up (SplashScreen): settings, handlers, owners and the location filter.</summary>
    Public Sub init()
        kalenderProperties = New KalenderProperties()
        _Kalender.initKalender(Me, CalendarView1)
        kalenderProperties.setValues()
        ' Before login there is no current user to fall back on; Shown falls back to the current user when nothing is stored.
        If kalenderProperties.ShowUsers IsNot Nothing AndAlso kalenderProperties.ShowUsers.Count > 0 Then _Kalender.displayUsers(kalenderProperties.ShowUsers)
        filter.initStandortFilter()
    End Sub

    ''' <summary>After login: the tree of the therapist's patients with prescriptions that still have undated appointments.</summary>
    Public Sub initPatientenUebersicht(ByVal TherapeutIDX As Integer)
        barPatientenSQL._FillTree(AdvTreePatienten, TherapeutIDX, True)
    End Sub

    ''' <summary>Minute tick (tasking): moves the time indicator and re-reads the loaded range, unless a mouse action holds the update.</summary>
    Public Sub initTagesansicht(ByVal standort As Integer)
        CalendarView1.TimeIndicator.IndicatorTime = DateTime.Now
        If _kalenderUpdate.updateEnabled AndAlso Visible Then _kalenderUpdate.refreshKalender(CalendarView1)
    End Sub

    ''' <summary>At program end: the calendar settings, with the owners shown, go to My.Settings.</summary>
    Public Sub saveLayout()
        If kalenderProperties IsNot Nothing Then kalenderProperties.save()
    End Sub

    Private Sub FormKalender_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If CalendarView1.DisplayedOwners.Count = 0 Then _Kalender.displayUsers(Nothing)
        _kalenderUpdate.updateKalender(CalendarView1)
    End Sub

    Private Sub FormKalender_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub

    Private Sub ButtonItemView_Click(sender As Object, e As EventArgs) Handles ButtonItemTag.Click, ButtonItemWoche.Click, ButtonItemMonat.Click
        If sender Is ButtonItemTag Then CalendarView1.SelectedView = eCalendarView.Day
        If sender Is ButtonItemWoche Then CalendarView1.SelectedView = eCalendarView.Week
        If sender Is ButtonItemMonat Then CalendarView1.SelectedView = eCalendarView.Month
        _kalenderUpdate.updateKalender(CalendarView1)
    End Sub

    ''' <summary>Back/forward by one day, week or month as shown; "Heute" goes to today.</summary>
    Private Sub ButtonItemBlaettern_Click(sender As Object, e As EventArgs) Handles ButtonItemZurueck.Click, ButtonItemHeute.Click, ButtonItemVor.Click
        Dim d As Date = CalendarView1.DayViewDate
        If CalendarView1.SelectedView = eCalendarView.Week Then d = CalendarView1.WeekViewStartDate
        If CalendarView1.SelectedView = eCalendarView.Month Then d = CalendarView1.MonthViewStartDate
        Dim schritt As Integer = If(sender Is ButtonItemZurueck, -1, 1)
        If sender Is ButtonItemHeute Then
            d = Date.Today
        ElseIf CalendarView1.SelectedView = eCalendarView.Month Then
            d = d.AddMonths(schritt)
        Else
            d = d.AddDays(schritt * If(CalendarView1.SelectedView = eCalendarView.Week, 7, 1))
        End If
        CalendarView1.EnsureVisible(d)
        _kalenderUpdate.updateKalender(CalendarView1)
    End Sub

    ''' <summary>The chosen location filters the appointments loaded and is kept for the next start.</summary>
    Private Sub ComboBoxItemFilterStandort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxItemFilterStandort.SelectedIndexChanged
        My.Settings.KalenderComboFilterStandort = ComboBoxItemFilterStandort.Text
        filter._standort = tools.tools.saveCastToInteger(sql.SQL.getDatensatz(sql.SQL.LoadStandorte(), ComboBoxItemFilterStandort.SelectedIndex)(0))
        _kalenderUpdate.refreshKalender(CalendarView1)
    End Sub

End Class
