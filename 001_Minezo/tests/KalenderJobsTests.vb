Imports System.Globalization
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Imports Xunit

<Collection("database")>
Public Class KalenderJobsTests

    Private Shared ReadOnly Property Kalender As FormKalender
        Get
            Jalnevan.currentUser.UserName = "Admin"
            Dim f As FormKalender = Global.Minezo.My.MyProject.Forms.FormKalender
            ' init wires the menu handlers; a second call would run every click twice
            If f.kalenderProperties Is Nothing Then f.init()
            If Not f.CalendarView1.DisplayedOwners.Contains("Admin") Then f.CalendarView1.DisplayedOwners.Add("Admin")
            f.CalendarView1.SelectedOwner = "Admin"
            Return f
        End Get
    End Property

    ''' <summary>Runs the action under German settings, as the program runs (month names, dates in its SQL).</summary>
    Private Shared Sub German(action As Action)
        Dim culture As CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Try
            action()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>A prescription for patient 1 with undated treatments; returns its id and the remedy's.</summary>
    Private Shared Function Verordnung(anzahl As Integer, ByRef hm As Integer) As Integer
        Dim admin As Integer = CInt(sql.user.LoadIDForUser("Admin"))
        Dim vIdx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = 1, .Rezept_Datum = #12/1/2026#, .Behandlungsbegin = #12/1/2026#, .HMVTyp = 13})
        hm = HMVSql.InsertHeilmittel(New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = anzahl, .Leistung = "54102"})
        For i As Integer = 1 To anzahl
            HMVSql.InsertBehandlungstermin(New HMVSql.sTermin With {.Therapeut = admin, .Behandlung_IDX = hm, .Bemerkung = "Eva Berger", .Zugeordnet = True, .kategorie = sql.KategTermin.dummy_Termin, .HMVTyp = 13})
        Next
        Return vIdx
    End Function

    ''' <summary>
    ''' A booked treatment gets factor 2 from the factor list, then the factor the dialog shows as it opens (the list's
    ''' first, which Mono showed without selecting it, so 0 was stored); deleting it from the calendar clears its time but
    ''' keeps the prescription's slot.
    ''' </summary>
    <Fact>
    Public Sub ChangesATreatmentsFactorAndDeletesItKeepingItsSlot()
        Dim f As FormKalender = Kalender
        Dim hm As Integer
        Dim vIdx As Integer = Verordnung(1, hm)
        Dim start As Date = #12/9/2026 10:00:00 AM#
        _Kalender.neuerZugeordneterTermin(vIdx, CInt(sql.user.LoadIDForUser("Admin")), "Admin", start, start.AddMinutes(45), 0, 0)
        Dim id As Integer = CInt(sql.SQL.getDatensatz(sql.SQL.GetTermineFromHeilmittelIDX(hm), 0)(0))

        Dim fa As New FormFaktorAendern With {.IDX = id, .appointmentItem = f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id)}
        fa.Show()
        Assert.Equal(3, fa.ComboBoxEx1.Items.Count)
        fa.ComboBoxEx1.SelectedValue = 2.0
        fa.ButtonXOK.PerformClick()
        Assert.Equal(2.0, tools.tools.saveCastToDouble(sql.SQL.GetTerminFromIDX(id)(15)))
        Dim app As Appointment = f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id)
        Assert.StartsWith("Behandlung (Faktor:2", app.Subject)
        fa = New FormFaktorAendern With {.IDX = id, .appointmentItem = app}
        fa.Show()
        fa.ButtonXOK.PerformClick()
        Assert.Equal(1.0, tools.tools.saveCastToDouble(sql.SQL.GetTerminFromIDX(id)(15)))
        app = f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id)

        f.AppointmentContextMenu.Tag = New AppointmentView(app)
        f.ButtonItemTerminLoeschen.RaiseClick()
        Assert.DoesNotContain(f.CalendarView1.CalendarModel.Appointments, Function(a) a.Id = id)
        Dim termine(,) As String = sql.SQL.GetTermineFromHeilmittelIDX(hm)
        Assert.Equal(1, sql.SQL.getAnzahlDatensaetze(termine))
        Assert.Equal("", termine(2, 0))
    End Sub

    ''' <summary>
    ''' The free-slot search lists the chosen weekday up to the search end and books a ticked slot as the prescription's
    ''' next treatment, shown in the calendar; the appointment search finds appointments by their text from two letters on.
    ''' </summary>
    <Fact>
    Public Sub SearchesFreeSlotsBooksOneAndFindsAppointmentsByText()
        Dim f As FormKalender = Kalender
        Dim hm As Integer
        Dim vIdx As Integer = Verordnung(2, hm)
        Dim s As FormTerminSuche = Global.Minezo.My.MyProject.Forms.FormTerminSuche
        s.Show()
        s.TextBoxXPatient.Text = "Eva Berger"
        s.ComboBoxMittarbeiter.SelectedItem = "Admin"
        Dim node As New DevComponents.AdvTree.Node("01.12.2026")
        node.Cells.Add(New DevComponents.AdvTree.Cell("Arthrose"))
        node.Cells.Add(New DevComponents.AdvTree.Cell(""))
        node.Cells.Add(New DevComponents.AdvTree.Cell(vIdx.ToString))
        s.ComboTreeRezepte.Nodes.Add(node)
        s.ComboTreeRezepte.SelectedNode = node
        Assert.Equal(2, s.AdvTreeTerminliste.Nodes.Count)
        s.CheckBoxMo.Checked = True
        s.IntegerInputDauer.Value = 45
        s.TimeSelector1.SelectedTime = New TimeSpan(9, 0, 0)
        ' the chosen therapist is booked on the first Monday searched (next week's) at that time
        Dim monday As Date = Date.Today.AddDays(8 - If(Date.Today.DayOfWeek = DayOfWeek.Sunday, 7, Date.Today.DayOfWeek))
        sql.SQL.InsertTermin(CInt(sql.user.LoadIDForUser("Admin")), monday.AddHours(9), monday.AddHours(10), 0, "", "Hausbesuch", "", _Kalender.ClassFreierTermin, 0, 0)
        German(Sub() s.ButtonSuchen.PerformClick())
        Dim rows As Integer = s.SuperGridControl1.PrimaryGrid.Rows.Count
        Assert.InRange(rows, 3, 4)
        Dim slot As Date = CDate(tools.SuperGrid.getCellContent(s.SuperGridControl1, 0, FormTerminSuche.eGridCellDef.Datum))
        Assert.Equal(monday.AddDays(7).AddHours(9), slot)
        Assert.Equal("Montag", tools.SuperGrid.getCellContent(s.SuperGridControl1, 0, FormTerminSuche.eGridCellDef.Wochentag))

        tools.SuperGrid.setCellContent(s.SuperGridControl1, 0, FormTerminSuche.eGridCellDef.Uebernehmen, "True")
        s.ButtonEintragen.PerformClick()
        Dim termine(,) As String = sql.SQL.GetTermineFromHeilmittelIDX(hm)
        Assert.Equal(slot, Date.Parse(termine(2, 0)))
        Assert.Equal("", termine(2, 1))
        Dim app As Appointment = f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = CInt(termine(0, 0)))
        Assert.Equal(slot.AddMinutes(45), app.EndTime)
        s.Close()

        sql.SQL.InsertTermin(1, #12/10/2026 2:00:00 PM#, #12/10/2026 2:30:00 PM#, 0, "", "Kontrolltermin Weber", "", _Kalender.ClassFreierTermin, 0, 0)
        Dim v As FormVolltextSuche = Global.Minezo.My.MyProject.Forms.FormVolltextSuche
        v.Show()
        v.DateTimeInput1.Value = #12/1/2026#
        v.TextBox1.Text = "W"
        Assert.Equal(0, v.SuperGridControl1.PrimaryGrid.Rows.Count)
        v.TextBox1.Text = "Kontrolltermin W"
        Assert.Equal(1, v.SuperGridControl1.PrimaryGrid.Rows.Count)
        Assert.Equal("Admin", tools.SuperGrid.getCellContent(v.SuperGridControl1, 0, 3))
        v.Close()
    End Sub

    ''' <summary>Two slots ticked for a prescription with one treatment: the first slot books it; for the second no undated
    ''' treatment is left, so nothing more is booked and the booked treatment keeps its time.</summary>
    <Fact>
    Public Sub SlotsBeyondThePrescriptionsTreatmentsLeaveTheBookedOneAsIs()
        Dim f As FormKalender = Kalender
        Dim hm As Integer
        Dim vIdx As Integer = Verordnung(1, hm)
        Dim s As FormTerminSuche = Global.Minezo.My.MyProject.Forms.FormTerminSuche
        s.Show()
        s.TextBoxXPatient.Text = "Eva Berger"
        s.ComboBoxMittarbeiter.SelectedItem = "Admin"
        Dim node As New DevComponents.AdvTree.Node("01.12.2026")
        node.Cells.Add(New DevComponents.AdvTree.Cell("Arthrose"))
        node.Cells.Add(New DevComponents.AdvTree.Cell(""))
        node.Cells.Add(New DevComponents.AdvTree.Cell(vIdx.ToString))
        s.ComboTreeRezepte.Nodes.Add(node)
        s.ComboTreeRezepte.SelectedNode = node
        s.CheckBoxMo.Checked = True
        s.IntegerInputDauer.Value = 45
        s.TimeSelector1.SelectedTime = New TimeSpan(7, 0, 0)
        German(Sub() s.ButtonSuchen.PerformClick())
        Dim first As Date = CDate(tools.SuperGrid.getCellContent(s.SuperGridControl1, 0, FormTerminSuche.eGridCellDef.Datum))
        tools.SuperGrid.setCellContent(s.SuperGridControl1, 0, FormTerminSuche.eGridCellDef.Uebernehmen, "True")
        tools.SuperGrid.setCellContent(s.SuperGridControl1, 1, FormTerminSuche.eGridCellDef.Uebernehmen, "True")
        s.ButtonEintragen.PerformClick()
        s.Close()
        Assert.Equal(first, Date.Parse(sql.SQL.GetTermineFromHeilmittelIDX(hm)(2, 0)))
    End Sub

    ''' <summary>The patient picker of the appointment search closed without a choice keeps the patient and prescriptions.</summary>
    <Fact>
    Public Sub SearchKeepsItsPatientWhenThePickerClosesWithoutAChoice()
        Dim s As FormTerminSuche = Global.Minezo.My.MyProject.Forms.FormTerminSuche
        s.Show()
        s.TextBoxXPatient.Text = "Eva Berger"
        s.ComboTreeRezepte.Nodes.Add(New DevComponents.AdvTree.Node("01.12.2026"))
        HelpCommunicationTests.Answering(Of FormPatientSelectOnly)(Sub(d) d.Close(), Sub() DirectCast(s.TextBoxXPatient.Controls(0), Button).PerformClick())
        Assert.Equal("Eva Berger", s.TextBoxXPatient.Text)
        Assert.Equal(1, s.ComboTreeRezepte.Nodes.Count)
        s.Close()
    End Sub

    ''' <summary>A phone appointment turned into a treatment of a prescription whose last undated treatment was booked
    ''' elsewhere while the dialog was open: the booked treatment keeps its time and the phone appointment stays.</summary>
    <Fact>
    Public Sub PhoneAppointmentOntoAFullyBookedPrescriptionLeavesBothAsTheyWere()
        Dim f As FormKalender = Kalender
        Dim hm As Integer
        Dim vIdx As Integer = Verordnung(1, hm)
        ' the dialog lists prescriptions by their patient's name
        Dim patient As String = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "Frei"}, {"'Rückruf'", "'Rita'", "0"})
        sql.SQL.runUpdateAtomicSql("Minezo", "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET Patient = ? WHERE IDX = ?", CInt(patient), vIdx)
        Dim admin As Integer = CInt(sql.user.LoadIDForUser("Admin"))
        Dim booked As Integer = CInt(sql.SQL.getDatensatz(sql.SQL.GetTermineFromHeilmittelIDX(hm), 0)(0))
        Dim phone As Integer = sql.SQL.InsertTermin(admin, #12/17/2026 11:00:00 AM#, #12/17/2026 11:15:00 AM#, 0, "", "Rückruf", "", _Kalender.ClassTelefontermin, 0, 0)
        _Kalender.reloadTermin(phone)
        f.AppointmentContextMenu.Tag = New AppointmentView(f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = phone))
        HelpCommunicationTests.Answering(Of FormNeuerTermin)(Sub(dialog)
                                                                 sql.SQL.UpdateTermin(booked, admin, #12/18/2026 9:00:00 AM#, #12/18/2026 9:45:00 AM#, 0, 0)
                                                                 dialog.ComboBoxVerordnung.SelectedItem = dialog.ComboBoxVerordnung.Items.Cast(Of Object).First(Function(v) v.ToString.StartsWith(vIdx & " "))
                                                                 dialog.CheckBoxZuordnen.Checked = True
                                                                 dialog.ButtonOK.PerformClick()
                                                             End Sub, AddressOf f.ButtonItemAendern.RaiseClick)
        Assert.Equal(#12/18/2026 9:00:00 AM#, Date.Parse(sql.SQL.GetTerminFromIDX(booked)(2)))
        Assert.Equal(phone.ToString, sql.SQL.GetTerminFromIDX(phone)(0))
    End Sub

    ''' <summary>Editing an appointment from its menu shows and stores its own subject, not the shown one with the
    ''' factor; the remark typed in is stored.</summary>
    <Fact>
    Public Sub EditingAnAppointmentKeepsItsSubject()
        Dim f As FormKalender = Kalender
        Dim id As Integer = sql.SQL.InsertTermin(1, #12/14/2026 8:00:00 AM#, #12/14/2026 8:30:00 AM#, 0, "", "Teamsitzung", "", _Kalender.ClassFreierTermin, 0, 0)
        _Kalender.reloadTermin(id)
        f.AppointmentContextMenu.Tag = New AppointmentView(f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id))
        HelpCommunicationTests.Answering(Of FormNeuerTermin)(Sub(dialog)
                                                                 dialog.TextBoxBemerkung.Text = "Raum 2"
                                                                 dialog.ButtonOK.PerformClick()
                                                             End Sub, AddressOf f.ButtonItemAendern.RaiseClick)
        Dim stored As String() = sql.SQL.GetTerminFromIDX(id)
        Assert.Equal("Teamsitzung", stored(9))
        Assert.Equal("Raum 2", stored(10))
    End Sub

    ''' <summary>A patient appointment edited from the calendar's menu shows its stored remark, so saving it unchanged
    ''' keeps the remark; a new one then opens with neither that remark nor that patient.</summary>
    <Fact>
    Public Sub EditingAPatientAppointmentKeepsItsRemark()
        Dim f As FormKalender = Kalender
        Dim id As Integer = sql.SQL.InsertPatientenTermin(1, #12/15/2026 8:00:00 AM#, #12/15/2026 8:30:00 AM#, 0, "", "Eva Berger", "Raum 3", _Kalender.ClassPatiententermin, 0, 0, 1, 1.0)
        _Kalender.reloadTermin(id)
        f.AppointmentContextMenu.Tag = New AppointmentView(f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id))
        HelpCommunicationTests.Answering(Of FormPatiententermin)(Sub(dialog) dialog.ToolStripButtonSpeichern.PerformClick(), AddressOf f.ButtonItemAendern.RaiseClick)
        Assert.Equal("Raum 3", sql.SQL.GetTerminFromIDX(id)(10))
        Dim shown As String = Nothing
        HelpCommunicationTests.Answering(Of FormPatiententermin)(Sub(dialog)
                                                                     shown = dialog.TextBoxXTermin.Text & "|" & dialog.TextBoxXBemerkung.Text
                                                                     dialog.ToolStripButtonBeenden.PerformClick()
                                                                 End Sub, AddressOf f.ButtonItemPatiententermin.RaiseClick)
        Assert.Equal("|", shown)
    End Sub

    ''' <summary>A patient appointment whose new duration cannot be read is reported by "Speichern"; closed then with the
    ''' window's close box, the dialog leaves the stored appointment as it was.</summary>
    <Fact>
    Public Sub AppointmentClosedAfterAnUnreadableDurationStaysAsStored()
        Dim f As FormKalender = Kalender
        Dim id As Integer = sql.SQL.InsertPatientenTermin(1, #12/16/2026 10:00:00 AM#, #12/16/2026 10:45:00 AM#, 0, "", "Eva Berger", "", _Kalender.ClassPatiententermin, 0, 0, 1, 1.0)
        _Kalender.reloadTermin(id)
        f.AppointmentContextMenu.Tag = New AppointmentView(f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id))
        Dim stored = Function() sql.SQL.runSelectAtomicSql("Minezo", "SELECT Uhrzeit FROM [ALGE].[dbo].[Termin] WHERE IDX = " & id)
        Dim before As String = stored()
        Dim answered As Boolean
        HelpCommunicationTests.Answering(Of FormPatiententermin)(Sub(dialog)
                                                                     If answered Then Return
                                                                     answered = True
                                                                     dialog.TextBoxXDauer.Text = "dreiviertel Stunde"
                                                                     HelpCommunicationTests.Answering(Of Form)(Sub(box) If box IsNot dialog Then box.Close(), AddressOf dialog.ToolStripButtonSpeichern.PerformClick)
                                                                     dialog.Close()
                                                                 End Sub, AddressOf f.ButtonItemAendern.RaiseClick)
        Assert.Equal(before, stored())
    End Sub

    ''' <summary>
    ''' The calendar's minute tick re-reads the range it shows: a row another workstation wrote appears, a row it
    ''' deleted goes.
    ''' </summary>
    <Fact>
    Public Sub BackgroundSyncPicksUpAppointmentsWrittenElsewhere()
        Dim cv As CalendarView = Kalender.CalendarView1
        cv.SelectedView = eCalendarView.Week
        cv.EnsureVisible(Date.Today)
        _kalenderUpdate.updateKalender(cv)
        Dim id As Integer = sql.SQL.InsertTermin(1, Date.Today.AddHours(11), Date.Today.AddHours(12), 0, "", "Supervision", "", _Kalender.ClassFreierTermin, 0, 0)
        _kalenderUpdate.refreshKalender(cv)
        Assert.Equal("Supervision (Faktor:1)", cv.CalendarModel.Appointments.Single(Function(a) a.Id = id).Subject)
        sql.SQL.RemoveTermin(id)
        _kalenderUpdate.refreshKalender(cv)
        Assert.DoesNotContain(cv.CalendarModel.Appointments, Function(a) a.Id = id)
    End Sub

    ''' <summary>
    ''' Weeks shown one, three, then two: the second week's appointments are loaded, although the range synced before
    ''' already spans that week.
    ''' </summary>
    <Fact>
    Public Sub AWeekSkippedWhileBrowsingIsLoadedWhenShown()
        Dim cv As CalendarView = Kalender.CalendarView1
        cv.SelectedView = eCalendarView.Week
        Dim week1 As Date = #3/3/2031#
        Dim id As Integer = sql.SQL.InsertTermin(1, week1.AddDays(8).AddHours(9), week1.AddDays(8).AddHours(10), 0, "", "Teamsitzung", "", _Kalender.ClassFreierTermin, 0, 0)
        For Each monday As Date In {week1, week1.AddDays(14), week1.AddDays(7)}
            cv.EnsureVisible(monday)
            _kalenderUpdate.updateKalender(cv)
        Next
        Dim loaded As Boolean = cv.CalendarModel.Appointments.Any(Function(a) a.Id = id)
        sql.SQL.RemoveTermin(id)
        Assert.True(loaded)
    End Sub

    ''' <summary>
    ''' The working-time report of a month: each appointment under its weekday with its hours, absences left out, the
    ''' week and month totals. The program runs under German settings (month names, dates in its SQL).
    ''' </summary>
    <Fact>
    Public Sub ReportsAMonthsWorkingHoursByWeekday()
        German(Sub()
            Dim admin As Integer = CInt(sql.user.LoadIDForUser("Admin"))
            sql.SQL.InsertTermin(admin, #2/2/2021 9:00:00 AM#, #2/2/2021 10:30:00 AM#, 0, "", "Fortbildung", "", _Kalender.ClassFreierTermin, 0, 0)
            sql.SQL.InsertTermin(admin, #2/10/2021 2:00:00 PM#, #2/10/2021 2:45:00 PM#, 0, "", "Hausbesuch", "", _Kalender.ClassFreierTermin, 0, 0)
            sql.SQL.InsertTermin(admin, #2/11/2021 8:00:00 AM#, #2/11/2021 4:00:00 PM#, 0, "", "Urlaub", "", _Kalender.ClassAbwesend, 0, 0)
            Dim f As FormArbeitszeit = Global.Minezo.My.MyProject.Forms.FormArbeitszeit
            f.Show()
            f.ToolStripComboBoxMonat.SelectedItem = "Februar"
            f.ToolStripComboBoxJahr.SelectedItem = "2021"
            f.ComboBoxExTherapeut.SelectedValue = CShort(admin)
            f.ToolStripButton1.PerformClick()

            Dim g = CType(f.Controls.Find("SuperGridControl1", True)(0), DevComponents.DotNetBar.SuperGrid.SuperGridControl)
            Dim zelle = Function(r As Integer, c As Integer) CStr(tools.SuperGrid.getCellContent(g, r, c))
            Dim n As Integer = g.PrimaryGrid.Rows.Count
            Dim fortbildung As Integer = Enumerable.Range(0, n).Single(Function(r) zelle(r, 2) = "Fortbildung")
            Assert.Equal("1,5", zelle(fortbildung, 3))
            Assert.Equal("01.02.2021", zelle(fortbildung - 1, 1))
            Assert.Equal("0,75", zelle(Enumerable.Range(0, n).Single(Function(r) zelle(r, 4) = "Hausbesuch"), 5))
            Assert.DoesNotContain(Enumerable.Range(0, n), Function(r) zelle(r, 6) = "Urlaub")
            Assert.Equal("Monat gesamt:", zelle(n - 1, 12))
            Assert.Equal("2,25", zelle(n - 1, 13))
            f.Close()
        End Sub)
    End Sub

    ''' <summary>
    ''' A prescription's first treatment fixed from its appointment list at a time chosen in the dialog, with one more
    ''' date and "Uhrzeit für alle übernehmen": the further treatment gets the chosen time, not the one shown before.
    ''' </summary>
    <Fact>
    Public Sub FurtherTreatmentDatesTakeTheTimeChosenForAll()
        Dim f As FormKalender = Kalender
        Dim hm As Integer
        Dim vIdx As Integer = Verordnung(2, hm)
        Dim h As New FormHMV13
        h.Show()
        Dim grid = h.SuperGridControl1
        grid.PrimaryGrid.GetCell(Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Single(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, 0)) = vIdx.ToString), 0).SetActive()
        h.SuperGridControlTermine.PrimaryGrid.GetCell(0, 0).SetActive()
        HelpCommunicationTests.Answering(Of FormterminFestlegen)(Sub(d)
                                                                     d.DateTimeInput1.Value = #12/7/2026 7:15:00 AM#
                                                                     d.ComboBoxMittarbeiter.SelectedItem = "Admin"
                                                                     d.mDates = {#12/14/2026#}
                                                                     d.ButtonXOK.PerformClick()
                                                                 End Sub, Sub() German(Sub() HMVTools.termineFestlegen(h.SuperGridControlTermine, "13", "54102")))
        h.Close()
        Dim termine(,) As String = sql.SQL.GetTermineFromHeilmittelIDX(hm)
        Assert.Equal({#12/7/2026 7:15:00 AM#, #12/14/2026 7:15:00 AM#}, {Date.Parse(termine(2, 0)), Date.Parse(termine(2, 1))})
    End Sub

    ''' <summary>The appointment list shows every appointment row in its grid; a changed text is saved back.</summary>
    <Fact>
    Public Sub ListsAllAppointmentsAndSavesAChangedText()
        Dim id As Integer = sql.SQL.InsertTermin(1, #12/11/2026 9:00:00 AM#, #12/11/2026 9:30:00 AM#, 0, "", "Teambesprechung", "", _Kalender.ClassFreierTermin, 0, 0)
        Dim f As FormTerminliste = Global.Minezo.My.MyProject.Forms.FormTerminliste
        f.Show()
        ' the rows and the line for a new record
        Assert.Equal(f.DataSetTermineDebug.Termin.Rows.Count + 1, f.TerminDataGridViewX.Rows.Count)
        Assert.Contains(f.TerminDataGridViewX.Rows.Cast(Of DataGridViewRow), Function(r) id.Equals(r.Cells(0).Value))
        f.DataSetTermineDebug.Termin.Select("IDX = " & id)(0)("Subject") = "Teambesprechung Raum 3"
        f.TerminBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("Teambesprechung Raum 3", sql.SQL.GetTerminFromIDX(id)(9))
        f.Close()
    End Sub

End Class
