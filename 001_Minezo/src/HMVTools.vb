Module HMVTools

    ''' <summary>Colour category of a date entered without a time (AddNewAppointment leaves 0 at the default colour).</summary>
    Enum eState
        Abgesagt = 0
    End Enum

    ''' <summary>
    ''' A co-payment applies to a service line only when the service is marked "J" for Selbstbeteiligung
    ''' and the patient is fee-liable.
    ''' </summary>
    Function ZuzahlungPflichtig(leistung As String, gebPflichtig As Boolean) As Boolean
        Return gebPflichtig AndAlso sql.SQL.LoadSelbstbeteiligung(leistung).Trim(" "c) = "J"
    End Function

    ''' <summary>
    ''' Writes the appointment to the database, then replaces its calendar entry. The old view is
    ''' removed by its stored start, and a new one is added with the new times.
    ''' </summary>
    Private Sub UpdateTermin(ByVal termin_IDX As Integer, ByVal UserID As Integer, ByVal userName As String, _
    ByVal StartDate As DateTime, ByVal EndDate As DateTime, ByVal Kategorie As Integer, ByVal Klasse As Integer, _
    ByVal HMVTyp As String)

        Dim Terminstring As String()

        ' Read before the database update so Terminstring(2) still holds the old start needed to
        ' find the old calendar entry. Terminstring(6) supplies the patient text. This call is
        ' outside the Try.
        Terminstring = sql.SQL.GetTerminFromIDX(termin_IDX)

        Try
            sql.SQL.UpdateTermin(termin_IDX, UserID, StartDate, EndDate, Klasse)

            Dim app As DevComponents.Schedule.Model.Appointment

            If Terminstring(2) = "" Then
                '' Kommt nur vor, wenn ältere Datenbank
                app = _Kalender.AddNewAppointment( _
                                userName,
                                Kategorie,
                                termin_IDX,
                                StartDate, EndDate,
                                "Behandlung",
                                "Patient: " & Terminstring(6),
                                HMVTyp,
                                "0")
            Else
                _Kalender.removeAppointmentView(termin_IDX, CDate(Terminstring(2)))
                app = _Kalender.AddNewAppointment( _
                                userName,
                                Kategorie,
                                termin_IDX,
                                StartDate, EndDate,
                                "Behandlung",
                                "Patient: " & Terminstring(6),
                                HMVTyp,
                                "0")
            End If

            ' Klasse 2 marks the time green, 1 marks it red and 6 resets the marker. Any other
            ' class keeps the default marker.
            Select Case Klasse
                Case FormterminFestlegen.eKlasse.wahrgenommen
                    app.TimeMarkedAs = _Kalender.TimeMarkerWahrgenommen
                Case FormterminFestlegen.eKlasse.versaumt
                    app.TimeMarkedAs = _Kalender.TimeMarkerNichtWahrgenommen
                Case FormterminFestlegen.eKlasse.stehtAus
                    app.TimeMarkedAs = _Kalender.TimeMarkerReset
            End Select

            ' Scrolls the calendar to the changed appointment.
            FormKalender.CalendarView1.EnsureVisible(app)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    Public Function termineFestlegen(ByVal SuperGridControlTermine As DevComponents.DotNetBar.SuperGrid.SuperGridControl,
                                     ByVal HMVTyp As String, ByVal Leistung1 As String) As Boolean

        Dim res As Boolean
        Dim row As Integer
        Dim startTermin As DateTime
        Dim neuerTerminStart As DateTime
        Dim neuerTerminEnde As DateTime
        Dim dauer As TimeSpan
        Dim Kategorie As Integer
        Dim Klasse As Integer
        Dim IdxHMV As Integer
        Dim idxUser As Integer
        Dim username As String

        res = False
        ' welche Zeile wurde angeklickt
        row = tools.SuperGrid.getActiveRowIdx(SuperGridControlTermine)
        ' es wird das Formular zur Festlegung der Termine geöffnet
        Dim frm As New FormterminFestlegen()

        ' Es werden die Startwerte für das Formular geladen
        Dim startValues As FormterminFestlegen.sResult

        startValues = Nothing
        ' If the Termin cell can't be read as a date, the current time is used. This value also
        ' supplies the time of day for additional dates entered without a shared time below.
        startTermin = tools.tools.saveCastToDateTime(CStr(tools.SuperGrid.getCellContent(SuperGridControlTermine, row, "Termin")), DateTime.Now)
        startValues.datum = startTermin
        startValues.UserName = CStr(tools.SuperGrid.getCellContent(SuperGridControlTermine, row, "Mittarbeiter"))
        ' Maps the grid status text onto the dialog's wording. Unknown text leaves the dialog
        ' status unset.
        Select Case CStr(tools.SuperGrid.getCellContent(SuperGridControlTermine, row, "Status"))
            Case "wahrgenommen" : startValues.status = "Termin wahrgenommen"
            Case "versäumt" : startValues.status = "Termin versäumt"
            Case "---" : startValues.status = "Termin steht noch aus"
            Case Else : ' es wird nichts gesetzt
        End Select
        frm.setStartValues(startValues)
        ' Only the rows below the clicked one can take additional dates. Example: 10 rows with row
        ' index 3 clicked allows 6.
        frm.maxAditionalDates = (SuperGridControlTermine.PrimaryGrid.Rows.Count - (1 + row))
        ' das Formular wird angezeigt
        frm.ShowDialog()
        ' Die Termine müssen neu angelegt bzw. überschrieben werden
        If frm.Result.ButtonResult = 0 Then
            ' Reached only when ButtonResult is 0. Otherwise nothing is written and False is
            ' returned.
            IdxHMV = tools.SuperGrid.getCellContent(SuperGridControlTermine, row, "IDX")
            idxUser = frm.Result.UserIDX
            username = frm.Result.UserName
            tools.SuperGrid.setCellContent(SuperGridControlTermine, row, "Mittarbeiter", username)
            neuerTerminStart = frm.Result.datum
            tools.SuperGrid.setCellContent(SuperGridControlTermine, row, "Termin", neuerTerminStart)

            If frm.Result.PreislisteUeberschreiben = True Then
                ' Ueberschreiben mit den data aus der dialogbox
                dauer = frm.Result.dauer
            Else
                Dim Sqlstring As String
                Dim d As Integer
                d = 0
                ' Without an override, the duration is the Dauer of the price list entry for
                ' Leistung1, in minutes. Example: Dauer 45 with a start of 09:00 gives an end of
                ' 09:45.
                Sqlstring = "SELECT [Dauer] FROM [DALDEMEX].[dbo].[Verguetungssaetze_Neu] Where Position = '" & Replace(Leistung1, "'", "''") & "'"
                d = tools.tools.saveCastToInteger(sql.SQL.runSelectAtomicSql("Minezo", Sqlstring))
                dauer = New TimeSpan(0, d, 0)
            End If

            neuerTerminEnde = neuerTerminStart + dauer

            Kategorie = frm.Result.Kategorie ' für neuen Termin benötigt
            Klasse = frm.Result.Klasse ' für neuen Termin benötigt
            ' Termin wird bearbeitet und in Datenbank gespeichert
            Select Case Klasse
                ' The grid status follows the same Klasse codes as the calendar colours in
                ' UpdateTermin.
                Case FormterminFestlegen.eKlasse.wahrgenommen : tools.SuperGrid.setCellContent(SuperGridControlTermine, row, "Status", "wahrgenommen") : tools.SuperGrid.setCellForeColor(SuperGridControlTermine, row, "Status", Color.Green)
                Case FormterminFestlegen.eKlasse.versaumt : tools.SuperGrid.setCellContent(SuperGridControlTermine, row, "Status", "versäumt") : tools.SuperGrid.setCellForeColor(SuperGridControlTermine, row, "Status", Color.Red)
                Case FormterminFestlegen.eKlasse.stehtAus : tools.SuperGrid.setCellContent(SuperGridControlTermine, row, "Status", "---")
            End Select
            UpdateTermin(IdxHMV, idxUser, username, neuerTerminStart, neuerTerminEnde, Kategorie, Klasse, HMVTyp)

            '' alle weiteren gewählten Termine eintragen
            If frm.mDates IsNot Nothing AndAlso frm.mDates.Length > 0 Then
                ' Additional date i goes to grid row row + 1 + i. This relies on the dialog
                ' returning no more dates than maxAditionalDates.
                For i As Integer = 0 To frm.mDates.Length - 1
                    ' Die IDX des nächsthöheren Termins in der Datagridview wird geholt
                    ' wurde ein Mitarbeiter irrtümlich eingegeben, kann später die Zuordnung
                    ' der Termine im Terminzettel für die Termine korregiert werden

                    IdxHMV = tools.SuperGrid.getCellContent(SuperGridControlTermine, row + 1 + i, "IDX")

                    ' With a shared time, hour and minute are the ones chosen in the dialog; without,
                    ' they come from the Termin cell as read before the dialog.
                    neuerTerminStart = frm.mDates(i) + If(frm.Result.UhrzeitFuerAlle, New TimeSpan(frm.Result.datum.Hour, frm.Result.datum.Minute, 0), New TimeSpan(startTermin.Hour, startTermin.Minute, 0))
                    If frm.Result.UhrzeitFuerAlle Then
                        ' Die gewählte Uhrzeit des ersten Termins wird geholt
                        ' und allen eingegebenen Termine zugeteilt
                        neuerTerminEnde = neuerTerminStart + dauer
                        UpdateTermin(IdxHMV, idxUser, username, neuerTerminStart, neuerTerminEnde, Kategorie, Klasse, HMVTyp)
                        Select Case Klasse
                            Case FormterminFestlegen.eKlasse.wahrgenommen : tools.SuperGrid.setCellContent(SuperGridControlTermine, row + 1 + i, "Status", "wahrgenommen") : tools.SuperGrid.setCellForeColor(SuperGridControlTermine, row + 1 + i, "Status", Color.Green)
                            Case FormterminFestlegen.eKlasse.versaumt : tools.SuperGrid.setCellContent(SuperGridControlTermine, row + 1 + i, "Status", "versäumt") : tools.SuperGrid.setCellForeColor(SuperGridControlTermine, row + 1 + i, "Status", Color.Red)
                            Case FormterminFestlegen.eKlasse.stehtAus : tools.SuperGrid.setCellContent(SuperGridControlTermine, row + 1 + i, "Status", "---")
                        End Select

                    Else
                        ' Without a shared time, the date is entered as a whole day, in the
                        ' cancelled state and without classification. The grid status is left as
                        ' it was.
                        neuerTerminEnde = neuerTerminStart + (New TimeSpan(1, 0, 0, 0))
                        UpdateTermin(IdxHMV, idxUser, username, neuerTerminStart, neuerTerminEnde, eState.Abgesagt, FormterminFestlegen.eKlasse.ohneEinstufung, HMVTyp)
                    End If

                    ' Date and employee are written to the grid in both branches.
                    tools.SuperGrid.setCellContent(SuperGridControlTermine, row + 1 + i, "Termin", neuerTerminStart)
                    tools.SuperGrid.setCellContent(SuperGridControlTermine, row + 1 + i, "Mittarbeiter", username)
                Next
            End If
            res = True
        End If
        Return res
    End Function

End Module
