' Fills a letter template for one prescription and returns the target path. It loads the
' prescription row, then uses its patient and doctor ids to load those rows, and reads the
' appointments through a two-step query. The caller's invoice fields, the patient, doctor and
' prescription fields, the appointment range, the missed dates and finally the caller's extra
' table are each written into brace placeholders in an editor form. The form must be shown and
' given its load and store paths before any replacement, and replacements happen only when replace
' is True.
Imports tools
Imports sql
Imports System.IO

Module zuzahlungStart
    ''' <summary>
    ''' All fields are strings that are written into placeholders of similar names exactly as given,
    ''' so the caller must format amounts and dates beforehand.
    ''' </summary>
    Public Structure eZuzahlRgDaten
        Public AbsenderName1 As String
        Public AbsenderName2 As String
        Public AbsenderStrasse As String
        Public AbsenderPLZ As String
        Public AbsenderOrt As String
        Public RG_Name As String
        Public RG_Vorname As String
        Public RG_Strasse As String
        Public RG_PLZ As String
        Public RG_Ort As String
        Public Datum As String
        Public Nummer As String
        Public R_GesamtNetto As String
        Public R_GesamtBrutto As String
        Public R_Mehrwertsteuer As String
        Public R_Freitext As String
        Public Steuernummer As String

    End Structure
    ''' <summary>
    ''' Returns an empty string when the template file is missing; otherwise returns target_file
    ''' unchanged, whether or not replacements ran.
    ''' </summary>
    Public Function ZuzahlungStart(ByVal Verordnung_ID As Integer, ByVal data As eZuzahlRgDaten,
                                    ByVal tableData As TX_Text_Control_Words_Express.FormMain.sReplacementTable(),
                                     ByVal load As String,
                                     ByVal target_file As String,
                                     ByVal replace As Boolean) As String
        ' The existence check converts backslashes to the platform separator, but the form later
        ' receives the unconverted load string.
        If Not File.Exists(load.Replace("\", Path.DirectorySeparatorChar)) Then
            Jalnevan.UserErr("Der Pafd: " & load & "  auf die Berichtsvorlage ist falsch." & vbCrLf & "Bitte prüfen Sie die Programmeinstellungen", "Fehler")
            Return ""
        End If
        ' The form is created before the database reads, so if a read or cast below throws, the
        ' form is never shown.
        Dim frm As New TX_Text_Control_Words_Express.FormMain()

        ' Positional row: index 1 is the patient id and index 2 is the doctor id, and both feed
        ' the loaders below; CInt throws if either is not numeric.
        Dim rlist As String() = verordnung.LoadVerordnungDataFullRowFromID(Verordnung_ID)
        Dim plist = sql.SQL.LoadPatientFullRowFromID(CInt(rlist(1)))
        Dim alist = sql.SQL.LoadArztFromID(CInt(rlist(2)))


        ' Date columns are normalised here and used for their placeholders in place of the raw
        ' values: doctor index 17, prescription indices 3 and 23, and patient index 4.
        Dim az_gebdat As String = tools.tools.saveCastToDateString(alist(17))
        Dim v_datum As String = tools.tools.saveCastToDateString(rlist(3))
        Dim p_gebdat As String = tools.tools.saveCastToDateString(plist(4))

        Dim v_BehandlBegin = tools.tools.saveCastToDateString(rlist(23))

        ' Two-step lookup: the prescription id selects an IDX from the Heilmittel table, and that
        ' IDX then keys the Termin rows. Because the columns are selected as Therapeut, Datum,
        ' Kategorie, column 1 is the date and column 2 the category.
        Dim sqlSting = "SELECT  [IDX] FROM [DALDEMEX].[dbo].[Heilmittel] where Behandlung_IDX = " & Verordnung_ID.ToString
        Dim behandlungID = tools.tools.saveCastToInteger(sql.SQL.runSelectAtomicSql("Minezo", sqlSting))

        sqlSting = "SELECT [Therapeut],[Datum],[Kategorie] FROM [DALDEMEX].[dbo].[Termin] where Behandlung_IDX = " & behandlungID.ToString & "order by Datum"
        Dim list = sql.SQL.runSelectMultiColSql("Minezo", sqlSting, 3)
        Dim terminlist As DateTime()
        Dim versaumt As DateTime()


        ' Both arrays start as Nothing so that the loop can tell when the first missed date is
        ' added.
        versaumt = Nothing
        terminlist = Nothing
        Dim versaumtTermine As String = ""
        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(list) - 1
            Dim datensatz = sql.SQL.getDatensatz(list, i)
            ' Only rows whose category converts to 1 count as missed; CDbl throws on a non-numeric
            ' category.
            If CDbl(datensatz(2)) = 1 Then
                ' Grows the array by one each time: from Nothing to one slot, then ReDim to an
                ' upper bound equal to the old Length, so a two-element array becomes indices 0 to
                ' 2.
                If versaumt Is Nothing Then
                    ReDim Preserve versaumt(0 To 0)
                Else
                    ReDim Preserve versaumt(0 To versaumt.Length)
                End If
                ' If parsing fails, the slot keeps the default DateTime, and that value is still
                ' included in the joined text.
                Date.TryParse(datensatz(1), versaumt(versaumt.Length - 1))
            End If
        Next
        ' Joins the missed dates with " und " in the current culture's short date format; two
        ' dates give "d1 und d2", and none leave the string empty.
        If versaumt IsNot Nothing Then
            For i As Integer = 0 To versaumt.Length - 1
                If i > 0 Then
                    versaumtTermine = versaumtTermine & " und "
                End If
                versaumtTermine = versaumtTermine & versaumt(i).ToShortDateString
            Next
        End If

        ' A count of zero gives ReDim to -1, which is an empty array; the Length check before the
        ' appointment placeholders guards against that case.
        ReDim terminlist(sql.SQL.getAnzahlDatensaetze(list) - 1)

        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(list) - 1
            ' Each failed parse leaves the default DateTime in that slot.
            Date.TryParse(sql.SQL.getDatensatz(list, i)(1), terminlist(i))
        Next

        ' Shows the form, then gives it the source template and the path for the result; all
        ' replacements below depend on this order.
        frm.Show()
        frm.SetFileToLoad(load)
        frm.SetFileToStore(target_file)
        If replace Then
            ' Each call swaps a literal brace token in the loaded document for the given value.
            frm.serachReplace("{AbsenderName1}", data.AbsenderName1)
            frm.serachReplace("{AbsenderName2}", data.AbsenderName2)
            frm.serachReplace("{AbsenderStrasse}", data.AbsenderStrasse)
            frm.serachReplace("{AbsenderPLZ}", data.AbsenderPLZ)
            frm.serachReplace("{AbsenderOrt}", data.AbsenderOrt)
            frm.serachReplace("{RG:Name}", data.RG_Name)
            frm.serachReplace("{RG:Vorname}", data.RG_Vorname)
            frm.serachReplace("{RG:Strasse}", data.RG_Strasse)
            frm.serachReplace("{RG:PLZ}", data.RG_PLZ)
            frm.serachReplace("{RG:Ort}", data.RG_Ort)
            frm.serachReplace("{Datum}", data.Datum)
            frm.serachReplace("{Nummer}", data.Nummer)
            frm.serachReplace("{R:GesamtNetto}", data.R_GesamtNetto)
            frm.serachReplace("{Steuernummer}", data.Steuernummer)
            frm.serachReplace("{R:GesamtBrutto}", data.R_GesamtBrutto)
            frm.serachReplace("{R:Mehrwertsteuer}", data.R_Mehrwertsteuer)
            frm.serachReplace("{R:Freitext}", data.R_Freitext)


            ' Doctor fields are taken by position, so these indices must match the column order of
            ' the row that LoadArztFromID returns.
            frm.serachReplace("{Arzt.Anrede}", alist(0))
            frm.serachReplace("{Arzt.AnredeBrief}", alist(16))
            frm.serachReplace("{Arzt.BetrNummer}", alist(12))
            frm.serachReplace("{Arzt.EmailGesch}", alist(24))
            frm.serachReplace("{Arzt.EmailPriv}", alist(25))
            frm.serachReplace("{Arzt.Fachrichtung}", alist(10))
            frm.serachReplace("{Arzt.Fax}", alist(9))
            frm.serachReplace("{Arzt.FaxGesch}", alist(22))
            frm.serachReplace("{Arzt.FaxPriv}", alist(23))
            frm.serachReplace("{Arzt.GebDatum}", az_gebdat)
            frm.serachReplace("{Arzt.Geschlecht}", alist(15))
            frm.serachReplace("{Arzt.IK}", alist(4))
            frm.serachReplace("{Arzt.Land}", alist(14))
            frm.serachReplace("{Arzt.MobilGesch}", alist(20))
            frm.serachReplace("{Arzt.MobilPriv}", alist(21))
            frm.serachReplace("{Arzt.Nachname}", alist(2))
            frm.serachReplace("{Arzt.Ort}", alist(7))
            frm.serachReplace("{Arzt.PLZ}", alist(6))
            frm.serachReplace("{Arzt.IDX}", alist(11))
            frm.serachReplace("{Arzt.Strasse}", alist(5))
            frm.serachReplace("{Arzt.Telefon}", alist(8))
            frm.serachReplace("{Arzt.TelefonGsch}", alist(18))
            frm.serachReplace("{Arzt.TelefonPriv}", alist(19))
            frm.serachReplace("{Arzt.Titel}", alist(1))
            frm.serachReplace("{Arzt.Vorname}", alist(3))
            frm.serachReplace("{Arzt.Web}", alist(26))
            frm.serachReplace("{Arzt.Zahnarzt}", alist(13))

            ' Patient fields are taken by positions 0 to 37, and only the birth date uses its
            ' formatted value.
            frm.serachReplace("{Patient.IDX}", plist(0))
            frm.serachReplace("{Patient.Anrede}", plist(1))
            frm.serachReplace("{Patient.Nachname}", plist(2))
            frm.serachReplace("{Patient.Vorname}", plist(3))
            frm.serachReplace("{Patient.GebDatum}", p_gebdat)
            frm.serachReplace("{Patient.Strasse}", plist(5))
            frm.serachReplace("{Patient.PLZ}", plist(6))
            frm.serachReplace("{Patient.Ort}", plist(7))
            frm.serachReplace("{Patient.Telefon}", plist(8))
            frm.serachReplace("{Patient.Mobil}", plist(9))
            frm.serachReplace("{Patient.Status}", plist(10))
            frm.serachReplace("{Patient.Befreit}", plist(11))
            frm.serachReplace("{Patient.Kasse}", plist(12))
            frm.serachReplace("{Patient.Bemerkung}", plist(13))
            frm.serachReplace("{Patient.Mitgliedsnummer}", plist(14))
            frm.serachReplace("{Patient.Therapeut}", plist(15))
            frm.serachReplace("{Patient.RGEmpfaenger}", plist(16))
            frm.serachReplace("{Patient.Anrede2}", plist(17))
            frm.serachReplace("{Patient.Nachname2}", plist(18))
            frm.serachReplace("{Patient.Vorname2}", plist(19))
            frm.serachReplace("{Patient.Strasse2}", plist(20))
            frm.serachReplace("{Patient.PLZ2}", plist(21))
            frm.serachReplace("{Patient.Ort2}", plist(22))
            frm.serachReplace("{Patient.Angehoeriger}", plist(23))
            frm.serachReplace("{Patient.OstWest}", plist(24))
            frm.serachReplace("{Patient.IKKostentraeger}", plist(25))
            frm.serachReplace("{Patient.BefreitAb}", plist(26))
            frm.serachReplace("{Patient.BefreitLfd}", plist(27))
            frm.serachReplace("{Patient.Indikation}", plist(28))
            frm.serachReplace("{Patient.DiagSchl}", plist(29))
            frm.serachReplace("{Patient.Geschlecht}", plist(30))
            frm.serachReplace("{Patient.Anschreiben}", plist(31))
            frm.serachReplace("{Patient.Anschreiben2}", plist(32))
            frm.serachReplace("{Patient.Telefon2}", plist(33))
            frm.serachReplace("{Patient.Mobil2}", plist(34))
            frm.serachReplace("{Patient.Email}", plist(35))
            frm.serachReplace("{Patient.Email2}", plist(36))
            frm.serachReplace("{Patient.PrivPatient}", plist(37))

            ' Prescription fields are taken by positions 0 to 30, and the formatted dates are used
            ' for positions 3 and 23.
            frm.serachReplace("{Verordnung.IDX}", rlist(0))
            frm.serachReplace("{Verordnung.Patient}", rlist(1))
            frm.serachReplace("{Verordnung.Arzt}", rlist(2))
            frm.serachReplace("{Verordnung.RezeptDatum}", v_datum)
            frm.serachReplace("{Verordnung.RezeptLink}", rlist(4))
            frm.serachReplace("{Verordnung.SozialeEinrichtg}", rlist(5))
            frm.serachReplace("{Verordnung.Arztbericht}", rlist(6))
            frm.serachReplace("{Verordnung.ArztberichtLink}", rlist(7))
            frm.serachReplace("{Verordnung.Indikation}", rlist(8))
            frm.serachReplace("{Verordnung.ICD}", rlist(9))
            frm.serachReplace("{Verordnung.Diagnose}", rlist(10))
            frm.serachReplace("{Verordnung.Anzahl}", rlist(11))
            frm.serachReplace("{Verordnung.Hausbesuch}", rlist(12))
            frm.serachReplace("{Verordnung.Entfernung}", rlist(13))
            frm.serachReplace("{Verordnung.ErstFolge}", rlist(14))
            frm.serachReplace("{Verordnung.Befund}", rlist(15))
            frm.serachReplace("{Verordnung.BehandlSchl1}", rlist(16))
            frm.serachReplace("{Verordnung.BehandlSchl2}", rlist(17))
            frm.serachReplace("{Verordnung.HausbesSchl}", rlist(18))
            frm.serachReplace("{Verordnung.freigegeben}", rlist(19))
            frm.serachReplace("{Verordnung.abgerechnet}", rlist(20))
            frm.serachReplace("{Verordnung.selbstzahler}", rlist(21))
            frm.serachReplace("{Verordnung.ausserhalbRegelfall}", rlist(22))
            frm.serachReplace("{Verordnung.Behandlungsbegin}", v_BehandlBegin)
            frm.serachReplace("{Verordnung.Gruppe}", rlist(24))
            frm.serachReplace("{Verordnung.Unfall}", rlist(25))
            frm.serachReplace("{Verordnung.BVG}", rlist(26))
            frm.serachReplace("{Verordnung.HMVTyp}", rlist(27))
            frm.serachReplace("{Verordnung.Eigner}", rlist(28))
            frm.serachReplace("{Verordnung.Befreit}", rlist(29))
            frm.serachReplace("{Verordnung.Status}", rlist(30))


            ' Because the query orders by Datum, the first and last entries are the earliest and
            ' latest appointments; with no rows, both placeholders stay in the document
            ' unreplaced.
            If Not terminlist Is Nothing AndAlso terminlist.Length > 0 Then
                frm.serachReplace("{Termin.DatumVon}", terminlist(0).ToShortDateString)
                frm.serachReplace("{Termin.DatumBis}", terminlist(terminlist.Length - 1).ToShortDateString)
            End If


            ' Always replaced, with an empty string when no appointment has category 1.
            frm.serachReplace("{Termin.Versaumt}", versaumtTermine)


            ' The caller's table runs after every fixed token, so it only sees placeholders that
            ' are still left.
            frm.serachReplaceList(tableData)

        End If


        ' The same path is returned whether or not replace was set.
        Return target_file
    End Function
End Module
