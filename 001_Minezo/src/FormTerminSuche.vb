' Searches for free therapy appointment slots and books them for a patient's prescription. Picking
' a patient fills the prescription tree. Selecting a prescription stores its ID in _rezept and
' lists its appointment entries, and choosing an employee stores that user's ID in _mittarbeiter.
' The search builds candidate start times at the chosen time of day on each ticked weekday up to
' the end date, checks each for overlapping appointments of that employee and lists the free ones
' in the grid. Booking writes each ticked grid row into the prescription's next appointment record
' without a date and adds it to the calendar, so patient, prescription and employee must be chosen
' first.
Imports System.Globalization
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.Schedule
Imports DevComponents.Schedule.Model

Public Class FormTerminSuche

    ''' <summary>
    ''' Monday-based day numbers 1 to 7; GetNextWeekday0Uhr relies on this order, and
    ''' ButtonSuchen_Click passes its loop counter 1 to 7 as these values.
    ''' </summary>
    Enum eWeekday
        Montag = 1
        Dienstag = 2
        Mittwoch = 3
        Donnerstag = 4
        Freitag = 5
        Samstag = 6
        Sonntag = 7
    End Enum

    ''' <summary>
    ''' Column indexes of the result grid; rows are created with five cells, so the values 0 to 4
    ''' must stay distinct and within that range.
    ''' </summary>
    Enum eGridCellDef
        Uebernehmen = 2
        Datum = 0
        Wochentag = 4
        Uhrzeit = 3
        Dauer = 1

    End Enum

    Public _datum As Date
    Public _dauer As TimeSpan
    Public _enddate As DateTime
    Public _termin As String
    Public _bemerkung As String
    ''' <summary>
    ''' User ID of the selected employee; it is 0 until a name is chosen and serves both as the
    ''' parameter of the overlap check and as the employee written when booking.
    ''' </summary>
    Public _mittarbeiter As Integer
    Public _gruppe As Boolean
    ' True, wenn der Termin stattgefunden hat
    Public _wahrgenommen As Boolean
    ''' <summary>
    ''' Prescription ID taken from the selected tree node; ButtonEintragen_Click books against it.
    ''' </summary>
    Public _rezept As Integer
    Public _patient As Integer
    Public _patientName As String
    Public _zugeordnet As Boolean
    Dim allUsers() As String

    Private Sub FormTerminSuche_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The default search window ends 30 days from now.
        DateTimeInputSucheBis.Value = DateTime.Now.AddDays(30)

        allUsers = sql.user.LoadAllUsers
        ComboBoxMittarbeiter.Items.Clear()
        ComboBoxMittarbeiter.Items.AddRange(allUsers)

        ' Dependent controls are emptied so no data from an earlier use of the form remains
        ' visible.
        TextBoxXPatient.Clear()
        ComboTreeRezepte.AdvTree.Nodes.Clear()
        tools.SuperGrid.deleteAllRows(SuperGridControl1)
        AdvTreeTerminliste.ClearAndDisposeAllNodes()

    End Sub

    Private Sub TextBoxXPatient_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBoxXPatient.ButtonCustomClick
        FormPatientSelectOnly.ShowDialog()
        Dim patient As Integer = FormPatientSelectOnly.GetResult
        ' A cancelled or invalid selection leaves the current patient and all lists untouched.
        If Not FormPatientSelectOnly.resultValid Then Exit Sub
        _patient = patient
        ' Old prescriptions, appointment entries and slots are cleared so they cannot be mixed
        ' with those of the new patient.
        ComboTreeRezepte.DropDownItems.Clear()
        ComboTreeRezepte.AdvTree.Nodes.Clear()
        tools.SuperGrid.deleteAllRows(SuperGridControl1)
        AdvTreeTerminliste.ClearAndDisposeAllNodes()
        Dim resultName As String = sql.SQL.LoadPatientVornameNachnameFromID(patient)
        _patientName = resultName
        TextBoxXPatient.Text = resultName
        Dim verord_result As String(,) = sql.verordnung.LoadVerordnungDataFromPatientID(patient)
        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(verord_result) - 1
            Dim record As String() = sql.SQL.getDatensatz(verord_result, i)
            ' The node text is record field 3, followed by fields 6, 8 and 0 as cells 1 to 3, so
            ' cell 3 carries the prescription ID read back in ComboTreeRezepte_SelectionChanged.
            Dim node As New DevComponents.AdvTree.Node(record(3))
            node.Cells.Add(New DevComponents.AdvTree.Cell(record(6)))
            node.Cells.Add(New DevComponents.AdvTree.Cell(record(8)))
            node.Cells.Add(New DevComponents.AdvTree.Cell(record(0)))
            ComboTreeRezepte.Nodes.Add(node)
        Next
    End Sub

    Private Sub ComboTreeRezepte_SelectionChanged(sender As Object, e As DevComponents.AdvTree.AdvTreeNodeEventArgs) Handles ComboTreeRezepte.SelectionChanged
        If Not e.Node Is Nothing Then
            Dim heil_rez As String = e.Node.Cells(3).Text
            Dim AnzahlTermine As Integer = 0
            Dim verbleibt As Integer = 0

            AdvTreeTerminliste.ClearAndDisposeAllNodes()
            Try

                ' If the ID cannot be converted or loading fails, the exception is swallowed,
                ' _rezept keeps its previous value and the list stays empty.
                Dim TerminResult As String() = sql.SQL.LoadTermine(Convert.ToInt32(heil_rez))
                _rezept = Convert.ToInt32(heil_rez)
                ' Anzahl freier Termine
                verbleibt = 0
                ' Übertragen der AdvTree-Suchergebnisse
                Dim ParentNode As DevComponents.AdvTree.Node
                For i = 0 To TerminResult.Length - 1
                    ParentNode = New DevComponents.AdvTree.Node(TerminResult(i))

                    ' Empty entries are appointment records without a date yet and are shown as
                    ' Nicht vergeben.
                    If TerminResult(i) <> "" Then
                        AdvTreeTerminliste.Nodes.Add(ParentNode)
                    Else
                        AdvTreeTerminliste.Nodes.Add(New DevComponents.AdvTree.Node("Nicht vergeben"))
                    End If

                Next

            Catch ex As Exception

            End Try

        End If
    End Sub

    Private Sub ComboBoxMittarbeiter_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxMittarbeiter.SelectedIndexChanged
        Dim res As String = sql.user.LoadIDForUser(sender.text)
        ' Convert.ToInt16 throws for non-numeric text or an ID outside the 16-bit range.
        _mittarbeiter = Convert.ToInt16(res)
    End Sub

    Private Sub ButtonSuchen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonSuchen.Click
        If SuperValidatorDauer.Validate() Then

            ' Seven flags, indexed 0 for Monday through 6 for Sunday, matching eWeekday minus one.
            Dim wtag_aktiviert(6) As Boolean

            If CheckBoxMo.Checked Then
                wtag_aktiviert(0) = True
            End If
            If CheckBoxDi.Checked Then
                wtag_aktiviert(1) = True
            End If
            If CheckBoxMi.Checked Then
                wtag_aktiviert(2) = True
            End If
            If CheckBoxDo.Checked Then
                wtag_aktiviert(3) = True
            End If
            If CheckBoxFr.Checked Then
                wtag_aktiviert(4) = True
            End If
            If CheckBoxSa.Checked Then
                wtag_aktiviert(5) = True
            End If
            If CheckBoxSo.Checked Then
                wtag_aktiviert(6) = True
            End If

            ' Rows are rebuilt from scratch, so _i starts at 0 and always equals the index of the
            ' next row to add.
            SuperGridControl1.PrimaryGrid.Rows.Clear()
            Dim _dow As Integer = 0
            Dim _i As Integer = 0
            For _dow = 1 To 7
                If wtag_aktiviert(_dow - 1) = True Then
                    Dim _datteit = DateTime.Now
                    While _datteit < DateTimeInputSucheBis.Value
                        ' Each call jumps to the given weekday of the following week, so
                        ' successive candidates are seven days apart and the first one lies in the
                        ' week after today.
                        _datteit = GetNextWeekday0Uhr(_datteit, _dow)

                        Dim _mytime As TimeSpan = TimeSelector1.SelectedTime
                        Dim starttime = _datteit.Add(_mytime)
                        Dim endtime = starttime.AddMinutes(IntegerInputDauer.Value)
                        ' A slot conflicts when its start or its end lies between Datum and
                        ' Uhrzeit of an existing appointment of the same therapist; the times are
                        ' inserted as current-culture strings.
                        Dim _da1 As String = "SELECT IDX FROM [DALDEMEX].[dbo].[Termin] Where ( ('" & starttime.ToString & "' >= Datum  and '" & starttime.ToString & "' <= Uhrzeit) or ('" & endtime.ToString & "' >= Datum  and '" & endtime.ToString & "' <= Uhrzeit) ) and Therapeut = ?"
                        ' A single-space result is treated as no conflicting row, and only then is
                        ' the slot listed.
                        If sql.SQL.runSelectAtomicSql("Minezo", _da1, _mittarbeiter) = " " Then
                            SuperGridControl1.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow(New Object() {"", "", "", "", ""}))

                            tools.SuperGrid.setCellContent(SuperGridControl1, _i, eGridCellDef.Datum, starttime)
                            tools.SuperGrid.setCellContent(SuperGridControl1, _i, eGridCellDef.Dauer, IntegerInputDauer.Value.ToString)
                            ' The take-over flag starts unticked; ButtonEintragen_Click books only
                            ' rows where it converts to True.
                            tools.SuperGrid.setCellContent(SuperGridControl1, _i, eGridCellDef.Uebernehmen, "False")
                            tools.SuperGrid.setCellContent(SuperGridControl1, _i, eGridCellDef.Uhrzeit, starttime.ToShortTimeString)
                            tools.SuperGrid.setCellContent(SuperGridControl1, _i, eGridCellDef.Wochentag, starttime.ToString("dddd", New System.Globalization.CultureInfo("de-DE")))

                            _i = _i + 1
                        End If
                    End While
                End If
            Next
        End If

    End Sub

    Private Sub ButtonEintragen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonEintragen.Click
        If SuperValidatorEintragen.Validate() Then
            For i = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
                If CBool(tools.SuperGrid.getCellContent(SuperGridControl1, i, eGridCellDef.Uebernehmen)) Then
                    ' Datum holds the full start DateTime, and the end is the start plus the Dauer
                    ' column in minutes, for example 09:00 with 45 gives 09:45.
                    Dim _start As Date = CDate(tools.SuperGrid.getCellContent(SuperGridControl1, i, eGridCellDef.Datum))
                    Dim _end As Date = _start.AddMinutes(CDbl(tools.SuperGrid.getCellContent(SuperGridControl1, i, eGridCellDef.Dauer)))
                    UpdateTermin(_rezept, _mittarbeiter, _start, _end)
                End If

            Next
        End If
    End Sub

    Private Function GetNextWeekday0Uhr(s As DateTime, Weekday As eWeekday) As Date
        Dim nextDate As DateTime

        Dim x As Integer = s.DayOfWeek
        If x = 0 Then x = 7
        ' Example: from a Wednesday (x = 3), Montag adds 8 - 3 + 0 = 5 days and Freitag adds 8 - 3
        ' + 4 = 9 days, so both land in the next Monday-started week. The first ten characters of
        ' the date string are re-parsed with 00:00 to reset the time to midnight.
        nextDate = DateTime.Parse(s.AddDays(8 - x + (Weekday - 1)).ToString.Substring(0, 10) & " 00:00")

        Return nextDate

    End Function

    Private Sub UpdateTermin(ByVal VerordnungIDX As Integer, ByVal Mittarbeiter As Integer, ByVal StartDate As Date, ByVal EndDate As Date)

        ' Loads all appointment records of the prescription's remedy; the loop keeps the first
        ' record whose field 2 is empty as the one to fill.
        Dim TermineRes As String(,) = sql.SQL.GetTermineFromHeilmittelIDX(sql.SQL.GetHeilmittelIDX(VerordnungIDX))
        Dim TerData As String()
        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(TermineRes) - 1

            TerData = sql.SQL.getDatensatz(TermineRes, i)

            If TerData(2) = "" Then
                Exit For
            End If
            TerData = Nothing
        Next

        ' With no record left without a date TerData is Nothing; the exception is caught and nothing
        ' is booked or shown.
        Try
            Dim TerminIDX As Integer = Convert.ToInt32(TerData(0))
            Dim VerordnungsIDX As Integer = Convert.ToInt32(TerData(1))
            Dim MitarbeiterIDX As Integer = Mittarbeiter
            ' Writes the employee and time range into that record, then mirrors it in the calendar
            ' with the patient name from field 6 and scrolls it into view.
            sql.SQL.UpdateTermin(TerminIDX, MitarbeiterIDX, StartDate, EndDate)

            Dim pat As String = "Patient: " & TerData(6)
            Dim app As Appointment = _Kalender.AddNewAppointment(FormKalender.CalendarView1.SelectedOwner, 2, TerminIDX, StartDate, EndDate, "Behandlung", pat, 1, "0")
            FormKalender.CalendarView1.EnsureVisible(app)
        Catch ex As Exception
        End Try

    End Sub

End Class
