Imports System.Collections.Generic
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule
Imports DevComponents.Schedule.Model

Public Module _kalenderUpdate
    ''' <summary>
    ''' Toggled together with the colored indicator on the calendar form by disableUpdate (red) and
    ''' enableUpdate (green).
    ''' </summary>
    Public updateEnabled As Boolean = True
    ''' <summary>
    ''' Holds one entry per user name, created on that user's first update. Each entry records the
    ''' widest date range loaded from the database so far. Entries are added here and their ranges
    ''' only ever grow.
    ''' </summary>
    Dim syncList As New List(Of kalenderSyncItem)
    ''' <summary>
    ''' Scans the list for an entry whose name equals the user name exactly (case-sensitive). It
    ''' returns Nothing when the user has none, and updateKalenderForUser treats that as the first
    ''' load for that user.
    ''' </summary>
    Function syncItemGet(ByVal user As String) As kalenderSyncItem
        'Check if user is already in the List
        For Each syncItem In syncList
            If syncItem.name = user Then
                Return syncItem
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Does not check for an existing entry. updateKalenderForUser calls it only after syncItemGet
    ''' has returned Nothing, which keeps one entry per user.
    ''' </summary>
    Private Function syncItemAdd(ByVal user As String, ByVal fromdate As Date, ByVal todate As Date) As kalenderSyncItem
        Dim syncItem As New kalenderSyncItem(user)
        syncItem.startSync = fromdate
        syncItem.endSync = todate
        syncList.Add(syncItem)
        Return syncItem
    End Function

    ''' <summary>
    ''' True only when the requested range lies completely inside the recorded range. Example: with
    ''' 1–8 Mar recorded, a request for 3–5 Mar is true, while 6–10 Mar is false because todate
    ''' exceeds endSync.
    ''' </summary>
    Private Function syncIssynced(ByVal s As kalenderSyncItem, ByVal fromdate As Date, ByVal todate As Date) As Boolean
        If fromdate >= s.startSync And todate <= s.endSync Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Widens the recorded range to span both ranges, including any gap between them. Example: with
    ''' 1–8 Mar recorded, a request for 15–22 Mar gives 1–22 Mar, and the caller then reloads that
    ''' whole span.
    ''' </summary>
    Private Sub syncUpdate(ByVal s As kalenderSyncItem, ByVal fromdate As Date, ByVal todate As Date)
        If fromdate < s.startSync Then
            s.startSync = fromdate
        End If
        If todate > s.endSync Then
            s.endSync = todate
        End If
    End Sub

    Sub disableUpdate()
        updateEnabled = False
        FormKalender.TextBoxXUpdateEnabled.BackColor = Color.Red
    End Sub

    Sub enableUpdate()
        updateEnabled = True
        FormKalender.TextBoxXUpdateEnabled.BackColor = Color.ForestGreen
    End Sub

    ''' <summary>
    ''' Compares one database record with an appointment already in the calendar, using field 2 for
    ''' start, field 3 for end and field 1 for the user. It returns False at the first difference,
    ''' and the caller then replaces the appointment.
    ''' </summary>
    Function checkAppointment(ByVal termin() As String, ByVal app As Model.Appointment, ByVal userNameTable As String(,)) As Boolean

        Dim termin_von As Date
        Dim termin_bis As Date

        'Kontrolle Start
        Try
            ' Date.TryParse does not throw on unparseable text. It returns False and leaves
            ' termin_von at Date.MinValue. The Catch is therefore reached only for failures such
            ' as a missing array or too few fields.
            Date.TryParse(termin(2), termin_von)
        Catch ex As Exception
            ' Before reporting a mismatch, the whole record is serialized to XML so it can be
            ' written to the log and, optionally, sent by debug mail.
            If Jalnevan.SendDebugMail Then
                Dim xmlString As String

                Dim mySerializer As New System.Xml.Serialization.XmlSerializer(GetType(String()))
                Dim myWriter As New System.IO.StringWriter()
                mySerializer.Serialize(myWriter, termin)
                xmlString = myWriter.ToString()
                myWriter.Close()

                logfile.log("checkAppointment", xmlString)
                Dim msg As String
                msg = debugMail.compose(ex.ToString, xmlString)
                debugMail.send(debugMail.level.DEBUG, msg, "", "")
            End If
            Return False
        End Try


        'Zero Seconds
        termin_von = termin_von.AddSeconds(-termin_von.Second)
        'Compare
        If Not app.StartTime = termin_von Then
            Return False
        End If

        'Kontrolle Ende
        Date.TryParse(termin(3), termin_bis)
        ' The end time is trimmed the same way, so 17:30:59 is compared as 17:30:00.
        termin_bis = termin_bis.AddSeconds(-termin_bis.Second)
        'Compare
        If Not app.EndTime = termin_bis Then
            Return False
        End If

        ' Resolves the user name through the preloaded table rather than querying per record, then
        ' compares it with the appointment's owner key.
        Dim username As String = sql.user.LookupUserName(termin(1), userNameTable)
        If app.OwnerKey <> username Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns the first appointment whose Id equals IDX through found.
    ''' loadAppointmentsFromKalender returns Nothing when there are no appointments; in that case
    ''' this gives False and leaves found unchanged.
    ''' </summary>
    Function AppointmentHasDate(ByVal IDX As Integer, ByVal app() As Model.Appointment, ByRef found As Model.Appointment) As Boolean
        Dim a As Integer = 0
        If Not app Is Nothing Then
            For a = 0 To app.Length - 1
                If app(a).Id = IDX Then
                    found = app(a)
                    Return True
                End If
            Next
        End If
        Return False
    End Function

    ''' <summary>
    ''' Checks field 0 of every record, converted with saveCastToInteger. It is called once per
    ''' calendar appointment, so the total work grows with appointments times records.
    ''' </summary>
    Private Function DateHasAppointment(ByVal IDX As Integer, ByVal termine As String(,)) As Boolean
        Dim a As Integer = 0
        For a = 0 To sql.SQL.getAnzahlDatensaetze(termine) - 1
            If tools.tools.saveCastToInteger(sql.SQL.getDatensatz(termine, a)(0)) = IDX Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Walks day by day from fromDate while the date is before toDate, so toDate itself is
    ''' excluded. It collects appointments whose OwnerKey equals user. It returns Nothing rather
    ''' than an empty array when none match.
    ''' </summary>
    Public Function loadAppointmentsFromKalender(ByVal CalendarView As CalendarView, ByVal user As String, ByVal fromDate As Date, ByVal toDate As Date) As Model.Appointment()
        Dim result() As Model.Appointment = Nothing
        Dim count As Integer = 0
        Dim currentDate As Date = fromDate
        While currentDate < toDate
            Dim day As Model.Day
            day = CalendarView.CalendarModel.GetDay(currentDate)
            For Each termin As Model.Appointment In day.Appointments
                If termin.OwnerKey = user Then
                    ' Grows the array by one element per match, copying it each time.
                    ReDim Preserve result(count)
                    result(count) = termin
                    count += 1
                End If
            Next
            currentDate = currentDate.AddDays(1)
        End While

        Return result
    End Function

    ''' <summary>
    ''' Brings the calendar in line with the database for one user and range. It adds records whose
    ''' Id has no appointment, replaces appointments that differ, and removes appointments whose Id
    ''' is no longer among the records. It returns the loaded record table. With background True the
    ''' cursor is left alone.
    ''' </summary>
    Private Function updateTermineFromDatabaseFromTo(ByVal user As String, ByVal CalendarView As CalendarView, ByVal fromDate As Date, ByVal toDate As Date, ByVal background As Boolean) As String(,)
        Dim akt_cursor As Cursor = Cursor.Current
        If background = False Then
            Cursor.Current = Cursors.WaitCursor
        End If

        Dim termine(,) As String
        ' A site filter of 0 selects the overload without a site restriction.
        If filter._standort = 0 Then
            termine = sql.SQL.LoadTermineForUser(user, fromDate, toDate)
        Else
            termine = sql.SQL.LoadTermineForUser(user, fromDate, toDate, filter._standort)
        End If

        Dim AnzahlTermine As Integer
        Dim TermineDate As Model.Appointment() = loadAppointmentsFromKalender(CalendarView, user, fromDate, toDate)

        ' This holds the last record index, not the count. Five records give 4 and a loop over
        ' 0..4; no records give -1 and the loop does not run.
        AnzahlTermine = sql.SQL.getAnzahlDatensaetze(termine) - 1

        FormKalender.ProgressBarXKalenderUpdate.Text = ""
        FormKalender.ProgressBarXKalenderUpdate.ForeColor = Color.Black
        FormKalender.ProgressBarXKalenderUpdate.TextVisible = True
        FormKalender.ProgressBarXKalenderUpdate.Visible = True
        FormKalender.ProgressBarXKalenderUpdate.Maximum = AnzahlTermine
        FormKalender.ProgressBarXKalenderUpdate.Value = 0

        ' These lookup tables are loaded once and reused for every record in the loop.
        Dim StandortTable(,) As String = sql.SQL.getStandortTable()
        Dim ResourceTable(,) As String = sql.SQL.getResourceTable()
        Dim userNameTable(,) As String = sql.user.LoadUserNameTable()
        Dim i As Integer
        For i = 0 To AnzahlTermine
            FormKalender.ProgressBarXKalenderUpdate.Value = i
            FormKalender.ProgressBarXKalenderUpdate.Text = "  Lade Termine von " & user
            Dim datensatz As String()
            datensatz = sql.SQL.getDatensatz(termine, i)
            Dim index As Integer
            index = tools.tools.saveCastToInteger(datensatz(0))
            Dim app As Model.Appointment = Nothing
            ' An Id that is not yet in the calendar is added. An existing Id is checked field by
            ' field and replaced only if something differs.
            If Not AppointmentHasDate(index, TermineDate, app) Then
                _Kalender.addAppointment(datensatz, user, CalendarView, StandortTable, ResourceTable)
            Else
                'index allready present

                'Check that values are exactly the same
                'Compare with userNameTable => optimalization
                If Not app Is Nothing Then
                    If Not checkAppointment(datensatz, app, userNameTable) Then
                        'All values are not the same 
                        'Remove Appointment and reload
                        _Kalender.removeAppointmentView(app.Id, app.StartTime)
                        'Add new Data
                        _Kalender.addAppointment(datensatz, user, CalendarView, StandortTable, ResourceTable)
                    End If
                End If
            End If
        Next

        ' Calendar appointments in the range whose Id is missing from the fresh records are
        ' collected first and removed afterwards.
        Dim deleteAllTermin() As Model.Appointment = Nothing
        If Not TermineDate Is Nothing Then
            Dim count As Integer = 0
            For i = 0 To TermineDate.Length - 1
                Dim IDX As Integer = TermineDate(i).Id
                If Not DateHasAppointment(IDX, termine) Then
                    ReDim Preserve deleteAllTermin(count)
                    deleteAllTermin(count) = TermineDate(i)
                    count += 1
                End If
            Next
        End If
        If Not deleteAllTermin Is Nothing Then
            For i = 0 To deleteAllTermin.Length - 1
                _Kalender.removeAppointmentView(deleteAllTermin(i).Id, deleteAllTermin(i).StartTime)
            Next
        End If

        FormKalender.ProgressBarXKalenderUpdate.Visible = False
        ' Restores the cursor captured at the start. In background mode it was never changed.
        Cursor.Current = akt_cursor
        Return termine
    End Function
    ''' <summary>
    ''' Derives the visible range from the view mode and adds one day to each end date, so the
    ''' exclusive end still covers the last shown day. Any other view mode falls back to today only.
    ''' </summary>
    Public Sub updateKalenderForUser(ByVal user As String, ByVal CalendarView As CalendarView)
        'Get Dates
        Dim fromDate As Date = Date.Today
        Dim toDate As Date = Today.AddDays(1)
        Select Case CalendarView.SelectedView
            Case eCalendarView.Day
                fromDate = CalendarView.DayViewDate
                toDate = fromDate.AddDays(1)
            Case eCalendarView.Week
                fromDate = CalendarView.WeekViewStartDate
                toDate = CalendarView.WeekViewEndDate
                toDate = toDate.AddDays(1)
            Case eCalendarView.Month
                fromDate = CalendarView.MonthViewStartDate
                toDate = CalendarView.MonthViewEndDate
                toDate = toDate.AddDays(1)
            Case eCalendarView.Year
                fromDate = CalendarView.YearViewStartDate
                toDate = CalendarView.YearViewEndDate
                toDate = toDate.AddDays(1)
        End Select

        ' A new user gets the range registered and loaded. A known user is loaded only when the
        ' view leaves the recorded range, and then the whole widened range is reloaded. A range
        ' already covered causes no query here; refreshKalenderForUser is the path that re-reads
        ' covered ranges.
        Dim s As kalenderSyncItem = syncItemGet(user)
        If s Is Nothing Then
            s = syncItemAdd(user, fromDate, toDate)
            updateTermineFromDatabaseFromTo(user, CalendarView, fromDate, toDate, False)
        Else
            If Not syncIssynced(s, fromDate, toDate) Then
                syncUpdate(s, fromDate, toDate)
                updateTermineFromDatabaseFromTo(user, CalendarView, s.startSync, s.endSync, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The owner list comes from the parameter, while each update runs against
    ''' FormKalender.CalendarView1.
    ''' </summary>
    Sub updateKalender(ByVal CalendarView As CalendarView)
        Dim owners As DisplayedOwnerCollection = CalendarView.DisplayedOwners
        For i = 0 To owners.Count - 1
            updateKalenderForUser(owners(i), FormKalender.CalendarView1)
        Next
    End Sub

    ''' <summary>
    ''' Uses the opposite condition from updateKalenderForUser. It re-reads only for users that
    ''' already have an entry, and only when the visible range lies inside their recorded range. It
    ''' runs in background mode and does not change the recorded range.
    ''' </summary>
    Public Sub refreshKalenderForUser(ByVal user As String, ByVal CalendarView As CalendarView)
        'Get Dates
        Dim fromDate As Date = Date.Today
        Dim toDate As Date = Today.AddDays(1)
        Select Case CalendarView.SelectedView
            Case eCalendarView.Day
                fromDate = CalendarView.DayViewDate
                toDate = fromDate.AddDays(1)
            Case eCalendarView.Week
                fromDate = CalendarView.WeekViewStartDate
                toDate = CalendarView.WeekViewEndDate
                toDate = toDate.AddDays(1)
            Case eCalendarView.Month
                fromDate = CalendarView.MonthViewStartDate
                toDate = CalendarView.MonthViewEndDate
                toDate = toDate.AddDays(1)
            Case eCalendarView.Year
                fromDate = CalendarView.YearViewStartDate
                toDate = CalendarView.YearViewEndDate
                toDate = toDate.AddDays(1)
        End Select

        Dim s As kalenderSyncItem = syncItemGet(user)
        If Not s Is Nothing Then
            If syncIssynced(s, fromDate, toDate) Then
                updateTermineFromDatabaseFromTo(user, CalendarView, fromDate, toDate, True)
            End If
        End If
    End Sub

    Public Sub refreshKalender(ByVal calendarView As CalendarView)
        Dim owners As DisplayedOwnerCollection = calendarView.DisplayedOwners
        For i = 0 To owners.Count - 1
            refreshKalenderForUser(owners(i), calendarView)
        Next
    End Sub

    ''' <summary>
    ''' Runs on the worker thread. Invoke executes refreshKalender, including its database loads, on
    ''' the view's UI thread, and the worker blocks until it finishes.
    ''' </summary>
    Private Sub refreshKalenderInvoke(ByVal calendarView As Object)
        Dim view As CalendarView = DirectCast(calendarView, CalendarView)
        view.Invoke(New Action(Of CalendarView)(AddressOf refreshKalender), view)
    End Sub

    ''' <summary>
    ''' Starts a new lowest-priority thread on each call and passes the view as its start object.
    ''' The work itself then runs on the UI thread through refreshKalenderInvoke.
    ''' </summary>
    Public Sub threadrefreshStart()
        Dim t As System.Threading.Thread = New System.Threading.Thread(
                   AddressOf refreshKalenderInvoke)
        t.Priority = Threading.ThreadPriority.Lowest
        t.Start(FormKalender.CalendarView1)
    End Sub

End Module
