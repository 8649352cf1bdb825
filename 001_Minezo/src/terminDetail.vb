' Fills the appointment detail views and changes all appointments of a treatment at once.
' updateTerminDetails loads one appointment by index, writes patient, location and resource into
' ListViewPatient, and lists the treatment's appointments in ListViewTermine. It also shows the
' prescription and doctor in ListViewVerordnung and hands the listed rows back through
' termineInListe. deleteAll and alleWahrgenommen walk those rows, whose columns are Datum,
' Kategorie, Standort, Resource and IDX, to change each appointment's category and its calendar
' view.
Imports sql.SQL
Imports tools.tools

Public Module terminDetail
    ''' <summary>
    ''' The text of the XML literal becomes an unfinished query ending in "Datum &gt;".
    ''' updateTerminDetails appends the date comparison and the patient filter.
    ''' </summary>
    Dim sqlC As String = <sql>
                                 SELECT [Therapeut]
                                  ,[Datum]
                                  FROM [DALDEMEX].[dbo].[Termin] where Datum > 
                             </sql>

    ''' <summary>
    ''' For each listed row, clears the appointment, sets its category to 6 and removes its view
    ''' from the calendar. Column 4 holds the IDX and column 0 the date; a row whose date text does
    ''' not parse keeps its calendar view.
    ''' </summary>
    Public Sub deleteAll(ByRef termineInListe As String(,))
        For i As Integer = 0 To getAnzahlDatensaetze(termineInListe) - 1
            Dim termindata() As String = getDatensatz(termineInListe, i)
            Dim termin_idx As Integer = saveCastToInteger(termindata(4))
            ClearTermin(termin_idx)
            UpdateTerminKategorie(termin_idx, 6)
            Dim dat As DateTime
            If DateTime.TryParse(termindata(0), dat) Then
                _Kalender.removeAppointmentView(termin_idx, CDate(termindata(0)))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Refreshes the three detail lists for one appointment. Any exception is caught and ignored,
    ''' so the views can be left partly updated.
    ''' </summary>
    Public Sub updateTerminDetails(Termin_IDX As Integer, ListViewPatient As ListView, ListViewTermine As ListView, ListViewVerordnung As ListView, ByRef termineInListe As String(,))
        Try

            Dim sqlStr As String

            ' TDATA columns used here: 2 therapist, 4 treatment, 7 treatment active, 8 patient, 11
            ' category, 12 location and 13 resource. When element 0 is Nothing, no view is
            ' touched.
            Dim TDATA = SQL.GetTerminFromIDX(Termin_IDX)

            If Not TDATA(0) Is Nothing Then

                Dim patient_idx As Integer = saveCastToInteger(TDATA(8))
                Dim patientDaten() As String = SQL.LoadPatientEverythingFromID(patient_idx)
                Dim verordnung_idx As Integer = saveCastToInteger(TDATA(4))
                Dim kategorie As Integer = saveCastToInteger(TDATA(11))

                ' The first space-separated word goes to row 1 and the second, if any, to row 2;
                ' further words are not shown.
                Dim therapeut() As String = TDATA(2).Split(" ")
                If Not therapeut Is Nothing Then
                    ListViewPatient.Items(1).SubItems(1).Text = therapeut(0)
                    ListViewPatient.Items(2).SubItems(1).Text = If(therapeut.Length > 1, therapeut(1), "")
                End If
                If Not patientDaten Is Nothing Then
                    ' Shows the patient name as column 3, a space, then column 2.
                    ListViewPatient.Items(0).SubItems(1).Text = patientDaten(3) + " " + patientDaten(2)
                    ListViewPatient.Items(5).SubItems(1).Text = patientDaten(8) 'verordnungsort
                    ListViewPatient.Items(6).SubItems(1).Text = patientDaten(9) 'behandlungsort
                    ListViewPatient.Items(7).SubItems(1).Text = patientDaten(35)

                End If
                Dim cStandort As String = SQL.getStandortDescrFromIDX(saveCastToInteger(TDATA(12)))
                Dim cResource As String = SQL.getResourceDescrFromIDX(saveCastToInteger(TDATA(13)))
                ListViewPatient.Items(3).SubItems(1).Text = cStandort
                ListViewPatient.Items(4).SubItems(1).Text = cResource

                ' The list is cleared only here. The patient's upcoming appointments for
                ' categories 20 to 22 and the treatment's appointments below are both appended to
                ' it.
                ListViewTermine.Items.Clear()

                ' For categories 20, 21 and 22, the patient's appointments after today are listed
                ' in blue by their date column. The date is written as dd.MM.yyyy, and CONVERT
                ' style 104 reads it in that order, so the comparison does not depend on the
                ' server's date settings.
                If kategorie = 20 Or kategorie = 21 Or kategorie = 22 Then

                    Dim datum As Date = Date.Today

                    sqlStr = sqlC + " CONVERT(DATETIME,'" + datum.ToString("dd.MM.yyyy") + "', 104) and Patient = " + patient_idx.ToString()
                    Dim datenRestPatient As String(,) = SQL.runSelectMultiColSql("Minezo", sqlStr, 2)
                    For i As Integer = 0 To getAnzahlDatensaetze(datenRestPatient) - 1
                        Dim rpdata() As String = getDatensatz(datenRestPatient, i)
                        Dim lvitem As ListViewItem = ListViewTermine.Items.Add(rpdata(1))
                        lvitem.ForeColor = Color.Blue

                    Next

                End If


                ' The result replaces the caller's termineInListe, so deleteAll and
                ' alleWahrgenommen act on exactly the rows listed here. When the treatment is not
                ' active, the caller's array is left as it was passed in.
                If saveCastToBoolean(TDATA(7)) Then 'wenn Behandlung aktiv ist

                    sqlStr = "SELECT [Datum],[Kategorie],[Standort],[Resource],[IDX] " +
                        " FROM [DALDEMEX].[dbo].[Termin] where Behandlung_IDX = " + verordnung_idx.ToString + " order by [Datum]"
                    termineInListe = SQL.runSelectMultiColSql("Minezo", sqlStr, 5)
                    Dim fehlend_counter As Integer = 0

                    ' Rows with an empty date are only counted and then appear after the dated
                    ' rows as "---". Each dated item keeps its IDX in Tag. Categories 1, 2, 6 and
                    ' 12 get their own colour, and 1, 2 and 12 also get a status text; any other
                    ' category keeps the default colour.
                    For i As Integer = 0 To getAnzahlDatensaetze(termineInListe) - 1
                        Dim termindaten() As String = getDatensatz(termineInListe, i)
                        Dim listenTermin_idx As Integer = saveCastToInteger(termindaten(4))
                        If termindaten(0) = "" Then
                            fehlend_counter += 1
                        Else

                            Dim lvitem As ListViewItem = ListViewTermine.Items.Add(termindaten(0))
                            lvitem.Tag = saveCastToInteger(termindaten(4))
                            If saveCastToInteger(termindaten(1)) = 1 Then
                                lvitem.ForeColor = Color.Red
                                lvitem.SubItems.Add("Termin versäumt")
                            End If
                            If saveCastToInteger(termindaten(1)) = 2 Then
                                lvitem.ForeColor = Color.Green
                                lvitem.SubItems.Add("Termin wahrgenommen")
                            End If
                            If saveCastToInteger(termindaten(1)) = 6 Then lvitem.ForeColor = Color.Blue
                            If saveCastToInteger(termindaten(1)) = 12 Then
                                lvitem.ForeColor = Color.Orange
                                lvitem.SubItems.Add("Uhrzeit fehlt")
                            End If
                            ' The appointment being shown is marked in bold.
                            If listenTermin_idx = Termin_IDX Then lvitem.Font = New Font("Sans Serif", 8.25, FontStyle.Bold)
                        End If
                    Next
                    For i As Integer = 0 To fehlend_counter - 1
                        Dim lvitem As ListViewItem = ListViewTermine.Items.Add("---")
                        lvitem.SubItems.Add("nicht vergeben")
                        lvitem.ForeColor = Color.Blue
                    Next

                    ' Looks up the Behandlung_IDX of the Heilmittel row with this treatment index.
                    ' That value, not verordnung_idx, keys the prescription load and fills the
                    ' first row of ListViewVerordnung.
                    sqlStr = "SELECT [Behandlung_IDX] FROM [DALDEMEX].[dbo].[Heilmittel] Where IDX = " + verordnung_idx.ToString()
                    Dim afspr_idx As String = SQL.runSelectAtomicSql("Minezo", sqlStr)

                    Dim verordnungsDaten() As String = SQL.verordnung.LoadVerordnungDataFromID(saveCastToInteger(afspr_idx))
                    ' Column 1 of the prescription data is the doctor's index. The doctor is shown
                    ' as columns 1 and 2 with a space, then a comma and column 3.
                    Dim arztDaten() As String = SQL.LoadArztFromID(saveCastToInteger(verordnungsDaten(1)))

                    ListViewVerordnung.Items(0).SubItems(1).Text = afspr_idx
                    ' This takes the first 10 characters. A shorter value is shown as it is.
                    ListViewVerordnung.Items(1).SubItems(1).Text = Left(verordnungsDaten(2), 10)
                    ListViewVerordnung.Items(2).SubItems(1).Text = Left(verordnungsDaten(7), 10)
                    ListViewVerordnung.Items(3).SubItems(1).Text = arztDaten(1) + " " + arztDaten(2) + "," + arztDaten(3)
                    ListViewVerordnung.Items(4).SubItems(1).Text = verordnungsDaten(3) 'Behandlungsart
                    ListViewVerordnung.Items(5).SubItems(1).Text = verordnungsDaten(4) ' "HMv Mitverordnet"
                    ListViewVerordnung.Items(6).SubItems(1).Text = verordnungsDaten(5) ' "ICD-Code1"
                    ListViewVerordnung.Items(7).SubItems(1).Text = verordnungsDaten(6) ' "ICD-Code2"
                Else
                    ' Without an active treatment, all eight prescription rows are blanked.
                    ListViewVerordnung.Items(0).SubItems(1).Text = ""
                    ListViewVerordnung.Items(1).SubItems(1).Text = ""
                    ListViewVerordnung.Items(2).SubItems(1).Text = ""
                    ListViewVerordnung.Items(3).SubItems(1).Text = ""
                    ListViewVerordnung.Items(4).SubItems(1).Text = ""
                    ListViewVerordnung.Items(5).SubItems(1).Text = ""
                    ListViewVerordnung.Items(6).SubItems(1).Text = ""
                    ListViewVerordnung.Items(7).SubItems(1).Text = ""
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the appointment Id of a calendar view; a Nothing view does nothing.
    ''' </summary>
    Public Sub updateTerminDetails(view As DevComponents.DotNetBar.Schedule.AppointmentView, ListViewPatient As ListView, ListViewTermine As ListView, ListViewVerordnung As ListView, ByRef termineInListe As String(,))
        Try
            If Not view Is Nothing Then updateTerminDetails(view.Appointment.Id, ListViewPatient, ListViewTermine, ListViewVerordnung, termineInListe)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets each listed row's category to 2 and recolours its calendar view when the row's date
    ''' parses. updateTerminDetails runs once per row, so the views end up showing the last row's
    ''' appointment.
    ''' </summary>
    Friend Sub alleWahrgenommen(Verordnung_IDX As Integer, ListViewPatient As ListView, ListViewTermine As ListView, ListViewVerordnung As ListView, termineInListe As String(,))
        Dim i As Integer = 0
        If Not termineInListe Is Nothing Then
            For i = 0 To getAnzahlDatensaetze(termineInListe) - 1

                Dim termindata() As String = getDatensatz(termineInListe, i)

                Dim termin_idx As Integer = saveCastToInteger(termindata(4))
                UpdateTerminKategorie(termin_idx, 2)
                ' The local termineInListe is passed ByRef here, so it may be replaced by a
                ' freshly queried array that later iterations read from. The loop bound was fixed
                ' before the first pass.
                updateTerminDetails(termin_idx, ListViewPatient, ListViewTermine, ListViewVerordnung, termineInListe)
                Dim dat As DateTime
                If DateTime.TryParse(termindata(0), dat) Then
                    _Kalender.setAppointmentViewCategorie(termin_idx, dat, "#FF00FF00")     'wahrgenommen
                End If
            Next
        End If
    End Sub
End Module
