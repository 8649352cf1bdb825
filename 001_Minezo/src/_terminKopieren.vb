' Copies one user's calendar appointments from a range of days to the same times one week later.
' Both click handlers take a date range from FormKalender's CalendarView1 and the user key from
' the clicked item's Tag, then call CopyToWeek. CopyToWeek checks the permission and walks the
' days. For each appointment it goes by colour, either inserting a treatment appointment through
' sql.SQL or passing the follow-up to a _Kalender routine.
Imports DevComponents.Schedule.Model
Imports tools
Imports sql
Imports DevComponents.DotNetBar

Public Module _terminKopieren

    Private Sub CopyToWeek(ByVal StartDate As DateTime, ByVal EndDate As DateTime, ByVal userKey As String)
        Dim term As Appointment
        Dim theDay As Day
        Dim sTermin As DateTime = StartDate
        ' The method returns before touching any day when the check fails.
        If _Kalender.checkUserBerechtigung = False Then
            Return
        End If
        ' Both ends of the range are inclusive, so a Monday to Sunday range visits seven days,
        ' advancing one day per pass.
        While sTermin <= EndDate
            theDay = FormKalender.CalendarView1.CalendarModel.GetDay(sTermin)
            For Each term In theDay.Appointments
                If term.OwnerKey = userKey Then
                    Dim _startTime As DateTime = term.StartTime
                    Dim _endTime As DateTime = term.EndTime
                    'interner Termin 7 Tage hinzufügen
                    Dim _startTime_plus7 As DateTime = _startTime.AddHours(168)
                    Dim _endTime_plus7 As DateTime = _endTime.AddHours(168)
                    ' The owner key is resolved to a numeric user number from the first field
                    ' LoadDataForUser returns. The stored appointment row is fetched by the model
                    ' Id to supply Raumnummer, Tischnummer, Geracename and the other fields for
                    ' the copy.
                    Dim UserNr As Integer = tools.tools.saveCastToInteger(sql.user.LoadDataForUser(term.OwnerKey)(0))
                    Dim TerminData() As String = sql.SQL.GetTerminFromIDX(term.Id)
                    Dim Raumnummer As Integer = tools.tools.saveCastToInteger(TerminData(12))
                    Dim Tischnummer As Integer = tools.tools.saveCastToInteger(TerminData(13))
                    Dim Geracename As String = TerminData(10)
                    If (term.CategoryColor = Appointment.CategoryBlue) Then 'Behandlungstermin 
                        ' The copy is inserted only when behandlungFolgetermin returns 0. Other
                        ' colours hand the whole follow-up to _Kalender routines with the numeric
                        ' ranges given.
                        If (_Kalender.behandlungFolgetermin(term, _startTime_plus7, _endTime_plus7) = 0) Then

                            sql.SQL.InsertTermin(UserNr, _startTime_plus7, _endTime_plus7, 0, "", TerminData(6), Geracename, 3, Raumnummer, Tischnummer)
                        End If
                    Else
                        If (term.CategoryColor = Appointment.CategoryPurple) Then  'Lila-> 5..7 freier Termin
                            _Kalender.freierFolgetermin(term, _startTime_plus7, _endTime_plus7, 5, 7)
                        End If
                        If (term.CategoryColor = Appointment.CategoryYellow) Then  'Gelb-> 4..5 freier Termin
                            _Kalender.freierFolgetermin(term, _startTime_plus7, _endTime_plus7, 4, 5)
                        End If
                        If (term.CategoryColor = Appointment.CategoryGreen) Then  ' Grün Termin 1,2,3
                            _Kalender.freierFolgetermin(term, _startTime_plus7, _endTime_plus7, 1, 3)
                        End If
                        If (term.CategoryColor = Appointment.CategoryRed) Then  'Rot Termin 3..4
                            _Kalender.freierFolgetermin(term, _startTime_plus7, _endTime_plus7, 3, 4)
                        End If
                        ' This colour is compared by its name string rather than by an Appointment
                        ' constant.
                        If (term.CategoryColor = "NavyColor") Then 'Patienten Termin 7..20
                            _Kalender.patientenFolgetermin(term, _startTime_plus7, _endTime_plus7, 7, 20)
                        End If
                    End If
                End If
            Next
            sTermin = sTermin.AddDays(1)
        End While
    End Sub
    Public Sub ButtonItemCopyAllWeek_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sTermin As DateTime = FormKalender.CalendarView1.WeekViewStartDate
        Dim eTermin As DateTime = FormKalender.CalendarView1.WeekViewEndDate
        ' The clicked item's Tag carries the owner key that the appointments are filtered by.
        Dim UserKey As String = CType(sender, BaseItem).Tag
        CopyToWeek(sTermin, eTermin, UserKey)
    End Sub
    Public Sub ButtonItemCopyDayWeek_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim sTermin As DateTime
        Dim eTermin As DateTime
        If FormKalender.CalendarView1.DateSelectionStart.HasValue Then

            If FormKalender.CalendarView1.DateSelectionEnd.HasValue Then
                ' The dates are taken, cut to midnight, only when both selection ends exist.
                ' Otherwise both remain at DateTime's default value when CopyToWeek is called.
                sTermin = FormKalender.CalendarView1.DateSelectionStart.Value.Date
                eTermin = FormKalender.CalendarView1.DateSelectionEnd.Value.Date
            End If
        End If

        Dim UserKey As String = CType(sender, BaseItem).Tag
        CopyToWeek(sTermin, eTermin, UserKey)
    End Sub
End Module
