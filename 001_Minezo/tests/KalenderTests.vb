Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Imports Xunit

<Collection("database")>
Public Class KalenderTests

    ''' <summary>
    ''' The calendar as the program starts it (FormKalender.init): a free appointment made for the user's own calendar,
    ''' moved from the all-day panel to the work start, then marked attended from its context menu; a second one marked
    ''' and reset.
    ''' </summary>
    <Fact>
    Public Sub MakesMovesAndMarksAnAppointmentAttended()
        Jalnevan.currentUser.UserName = "Admin"
        ' the default instance the modules use (My.Forms.FormKalender in Minezo)
        Dim FormKalender As FormKalender = Global.Minezo.My.MyProject.Forms.FormKalender
        FormKalender.init()
        FormKalender.CalendarView1.DisplayedOwners.Clear()
        FormKalender.CalendarView1.DisplayedOwners.Add("Admin")
        Dim admin As Integer = CInt(sql.user.LoadIDForUser("Admin"))
        Dim tag As New Date(2026, 12, 7)

        _Kalender.neuerFreierTermin("Hausbesuch", "Frau Berger", admin, "Admin", tag, tag.AddDays(1), 0, 0, False)
        Dim app As Appointment = FormKalender.CalendarView1.CalendarModel.Appointments.Last()
        Assert.Equal(Appointment.CategoryGreen, app.CategoryColor)
        Assert.Equal(CStr(_Kalender.ClassFreierTermin), sql.SQL.GetTerminFromIDX(app.Id)(sql.rows.eTermineTableFullRow.Kategorie))

        FormKalender.ButtonItemAllDayPanelMove.Tag = New AppointmentView(app)
        FormKalender.ButtonItemAllDayPanelMove.RaiseClick()
        Dim moved As Appointment = FormKalender.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = app.Id)
        Assert.Equal(tag.AddHours(8), moved.StartTime)
        Assert.Equal(tag.AddHours(8).AddMinutes(30), Date.Parse(sql.SQL.GetTerminFromIDX(app.Id)(sql.rows.eTermineTableFullRow.EndDate)))

        FormKalender.AppointmentContextMenu.Tag = New AppointmentView(moved)
        FormKalender.ButtonItemWahrgenommen.RaiseClick()
        Assert.Equal(_Kalender.ClassZugeordnetWahrgenommen, sql.SQL.GetTerminKategorie(app.Id))
        Assert.Equal(_Kalender.TimeMarkerWahrgenommen, moved.TimeMarkedAs)
        ' a free appointment marked attended and reset is a free one again, not a treatment
        _Kalender.neuerFreierTermin("Telefon", "Frau Berger", admin, "Admin", tag.AddDays(1), tag.AddDays(2), 0, 0, False)
        Dim free As Appointment = FormKalender.CalendarView1.CalendarModel.Appointments.Last()
        FormKalender.AppointmentContextMenu.Tag = New AppointmentView(free)
        FormKalender.ButtonItemWahrgenommen.RaiseClick()
        FormKalender.ButtonItemTerminstatusReset.RaiseClick()
        Assert.Equal(_Kalender.ClassFreierTermin, sql.SQL.GetTerminKategorie(free.Id))
    End Sub

    ''' <summary>
    ''' A prescription's series holds one appointment per unit. The calendar's follow-up books the next undated one; once
    ''' all are booked it gets 0 (the "no further free appointment" message) and adds nothing to the calendar.
    ''' </summary>
    <Fact>
    Public Sub BooksNoMoreTreatmentsThanThePrescriptionHasUnits()
        Dim model As CalendarModel = Global.Minezo.My.MyProject.Forms.FormKalender.CalendarView1.CalendarModel
        Dim admin As Integer = CInt(sql.user.LoadIDForUser("Admin"))
        Dim vIdx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = 1, .Rezept_Datum = #12/1/2026#, .Behandlungsbegin = #12/1/2026#, .HMVTyp = 13})
        Dim hm As Integer = HMVSql.InsertHeilmittel(New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = 2, .Leistung = "54102"})
        For i As Integer = 1 To 2
            HMVSql.InsertBehandlungstermin(New HMVSql.sTermin With {.Therapeut = admin, .Behandlung_IDX = hm, .Zugeordnet = True, .kategorie = sql.KategTermin.dummy_Termin, .HMVTyp = 13})
        Next
        Dim ersterTag As Date = #12/8/2026 9:00:00 AM#
        Dim first As New Appointment With {.Id = sql.SQL.insertBehandlungsTermin(hm, admin, ersterTag, ersterTag.AddMinutes(45), 0, 0),
                                            .OwnerKey = "Admin", .StartTime = ersterTag, .EndTime = ersterTag.AddMinutes(45), .Subject = "Behandlung"}

        Assert.NotEqual(0, _Kalender.behandlungFolgetermin(first, ersterTag.AddDays(7), ersterTag.AddDays(7).AddMinutes(45)))
        Dim anzahl As Integer = model.Appointments.Count
        Assert.Equal(0, _Kalender.behandlungFolgetermin(first, ersterTag.AddDays(14), ersterTag.AddDays(14).AddMinutes(45)))
        Assert.Equal(anzahl, model.Appointments.Count)
    End Sub

End Class
