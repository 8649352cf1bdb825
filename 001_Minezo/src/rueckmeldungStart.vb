' Fills a report-back letter template for one prescription record. It first checks the template
' file, then loads the prescription, patient and doctor rows and the appointment dates. It opens
' the text-editor form on the template with a store path and, when asked, replaces each
' {Group.Field} placeholder with a value from those rows. The prescription row supplies the
' patient and doctor IDs, so it has to be loaded before the other two rows. The returned path
' tells the caller where the letter is to be stored, or is empty when the template file is
' missing.
Imports tools
Module rueckmeldungStart
    ''' <summary>
    ''' Returns an empty string when the template is missing, and otherwise storePath, whether given
    ''' or built here, whatever the value of replace. With replace False the form still opens on the
    ''' template and gets its store path, but no placeholder is touched. fehlerText is used only for
    ''' {Verordnung.Fehler}.
    ''' </summary>
    Public Function fillTemplate(Verordnung_ID As Integer, load As String, fehlerText As String, replace As Boolean, Optional storePath As String = Nothing) As String

        ' Checked before any database access or window creation, so a wrong template setting
        ' leaves nothing half-built. Tested below the working folder: Mono's MONO_IOMAP maps the "\"
        ' of a relative path such as "Berichte\Therapiebericht.rtf" when it opens it, not in this test.
        If System.IO.File.Exists(System.IO.Path.Combine(Environment.CurrentDirectory, load)) = False Then
            UserErr("Der Pafd: " & load & "  auf die Vorlage ist falsch." & vbCrLf & "Bitte prüfen Sie die Programmeinstellungen", "Fehler")
            Return ""
        End If

        ' The editor form is created only after the file check passes, and it is shown only once
        ' all rows and appointment dates have been read.
        Dim Therapiebericht = New TX_Text_Control_Words_Express.FormMain
        ' Fields are addressed by fixed position: vdsd(1) and vdsd(2) hold the patient and doctor
        ' IDs used by the next two lookups. Convert.ToInt32 throws if either is text that is not a
        ' number.
        Dim vdsd() As String = sql.verordnung.LoadVerordnungDataFullRowFromID(Verordnung_ID)
        Dim patdat() As String = sql.SQL.LoadPatientFullRowFromID(Convert.ToInt32(vdsd(1)))
        Dim arztdat() As String = sql.SQL.LoadArztFromID(Convert.ToInt32(vdsd(2)))

        ' The four date columns are reformatted once here. Every other field below is inserted as
        ' the raw string from its row.
        Dim arztGebDatumStrg As String = saveCastToDateString(arztdat(17))
        Dim RezeptDatumStrg As String = saveCastToDateString(vdsd(3))
        Dim PatGebDatumStrg As String = saveCastToDateString(patdat(4))
        Dim behandelnDatum As String = saveCastToDateString(vdsd(23))

        ' Appointments are found in two steps. The Heilmittel row whose Behandlung_IDX is this
        ' prescription gives an IDX, and that IDX is then matched against Termin.Behandlung_IDX.
        ' Verordnung_ID is an Integer, so concatenating it into the SQL text adds only digits.
        Dim sqlstrg As String = "SELECT  [IDX] FROM [DALDEMEX].[dbo].[Heilmittel] where Behandlung_IDX = " & Verordnung_ID.ToString
        Dim Heilmittel_ID As Integer = saveCastToInteger(sql.SQL.runSelectAtomicSql("Minezo", sqlstrg))
        sqlstrg = "SELECT [Therapeut],[Datum] FROM [DALDEMEX].[dbo].[Termin] where Behandlung_IDX = " & Heilmittel_ID.ToString & "order by Datum"
        ' Each row has two columns, the therapist at index 0 and the date at index 1; only the
        ' date is used below.
        Dim termindates As String(,) = sql.SQL.runSelectMultiColSql("Minezo", sqlstrg, 2)

        Dim jj As Integer

        ' The upper bound is the row count minus one, so three appointment rows give termine(0 To
        ' 2). Zero rows give an upper bound of -1, which VB turns into an empty array.
        Dim ArraySize As Integer = sql.SQL.getAnzahlDatensaetze(termindates) - 1
        Dim termine(ArraySize) As Date

        For jj = 0 To sql.SQL.getAnzahlDatensaetze(termindates) - 1
            ' A date that fails to parse leaves its slot at Date.MinValue rather than stopping the
            ' loop, so such a value can end up as the start or end date.
            Date.TryParse(sql.SQL.getDatensatz(termindates, jj)(1), termine(jj))
        Next

        Dim col1 As Color = Color.Coral
        Dim col2 As Color = Color.Aquamarine
        Dim col3 As Color = Color.ForestGreen

        Therapiebericht.Show()
        ' This is the same relative template path that was checked at the top, passed on
        ' unchanged.
        Therapiebericht.SetFileToLoad(load)


        ' The name is built by plain concatenation, so Verordnung_ID 42 gives Therapiebericht_Path
        ' followed by \Rueckmeldung_42.rtf. The leading backslash is the only separator added, and
        ' a storePath given by the caller replaces the whole result.
        Dim Outputfilename As String = "\Rueckmeldung_" & Verordnung_ID.ToString & ".rtf"
        ' berichtStart and genehmigungStart fill their letters the same way and name their own file.
        If storePath Is Nothing Then storePath = Therapiebericht_Path & Outputfilename
        Therapiebericht.SetFileToStore(storePath)

        ' Each placeholder maps to a fixed column index of its row, so the column order returned
        ' by the sql loaders must match these indexes. Moving one column there shifts every value
        ' after it into the wrong placeholder.
        If replace Then
            ' Doctor values come from arztdat in no particular index order, and index 17 appears
            ' only as the formatted birth date.
            Therapiebericht.serachReplace("{Arzt.Anrede}", arztdat(0))
            Therapiebericht.serachReplace("{Arzt.AnredeBrief}", arztdat(16))
            Therapiebericht.serachReplace("{Arzt.BetrNummer}", arztdat(12))
            Therapiebericht.serachReplace("{Arzt.EmailGesch}", arztdat(24))
            Therapiebericht.serachReplace("{Arzt.EmailPriv}", arztdat(25))
            Therapiebericht.serachReplace("{Arzt.Fachrichtung}", arztdat(10))
            Therapiebericht.serachReplace("{Arzt.Fax}", arztdat(9))
            Therapiebericht.serachReplace("{Arzt.FaxGesch}", arztdat(22))
            Therapiebericht.serachReplace("{Arzt.FaxPriv}", arztdat(23))
            Therapiebericht.serachReplace("{Arzt.GebDatum}", arztGebDatumStrg)
            Therapiebericht.serachReplace("{Arzt.Geschlecht}", arztdat(15))
            Therapiebericht.serachReplace("{Arzt.IK}", arztdat(4))
            Therapiebericht.serachReplace("{Arzt.Land}", arztdat(14))
            Therapiebericht.serachReplace("{Arzt.MobilGesch}", arztdat(20))
            Therapiebericht.serachReplace("{Arzt.MobilPriv}", arztdat(21))
            Therapiebericht.serachReplace("{Arzt.Nachname}", arztdat(2))
            Therapiebericht.serachReplace("{Arzt.Ort}", arztdat(7))
            Therapiebericht.serachReplace("{Arzt.PLZ}", arztdat(6))
            Therapiebericht.serachReplace("{Arzt.IDX}", arztdat(11))
            Therapiebericht.serachReplace("{Arzt.Strasse}", arztdat(5))
            Therapiebericht.serachReplace("{Arzt.Telefon}", arztdat(8))
            Therapiebericht.serachReplace("{Arzt.TelefonGsch}", arztdat(18))
            Therapiebericht.serachReplace("{Arzt.TelefonPriv}", arztdat(19))
            Therapiebericht.serachReplace("{Arzt.Titel}", arztdat(1))
            Therapiebericht.serachReplace("{Arzt.Vorname}", arztdat(3))
            Therapiebericht.serachReplace("{Arzt.Web}", arztdat(26))
            Therapiebericht.serachReplace("{Arzt.Zahnarzt}", arztdat(13))


            '{Patient}
            Therapiebericht.serachReplace("{Patient.IDX}", patdat(0))
            Therapiebericht.serachReplace("{Patient.Anrede}", patdat(1))
            Therapiebericht.serachReplace("{Patient.Nachname}", patdat(2))
            Therapiebericht.serachReplace("{Patient.Vorname}", patdat(3))
            Therapiebericht.serachReplace("{Patient.GebDatum}", PatGebDatumStrg)
            Therapiebericht.serachReplace("{Patient.Strasse}", patdat(5))
            Therapiebericht.serachReplace("{Patient.PLZ}", patdat(6))
            Therapiebericht.serachReplace("{Patient.Ort}", patdat(7))
            Therapiebericht.serachReplace("{Patient.Telefon}", patdat(8))
            Therapiebericht.serachReplace("{Patient.Mobil}", patdat(9))
            Therapiebericht.serachReplace("{Patient.Status}", patdat(10))
            Therapiebericht.serachReplace("{Patient.Befreit}", patdat(11))
            Therapiebericht.serachReplace("{Patient.Kasse}", patdat(12))
            Therapiebericht.serachReplace("{Patient.Bemerkung}", patdat(13))
            Therapiebericht.serachReplace("{Patient.Mitgliedsnummer}", patdat(14))
            Therapiebericht.serachReplace("{Patient.Therapeut}", patdat(15))
            Therapiebericht.serachReplace("{Patient.RGEmpfaenger}", patdat(16))
            Therapiebericht.serachReplace("{Patient.Anrede2}", patdat(17))
            Therapiebericht.serachReplace("{Patient.Nachname2}", patdat(18))
            Therapiebericht.serachReplace("{Patient.Vorname2}", patdat(19))
            Therapiebericht.serachReplace("{Patient.Strasse2}", patdat(20))
            Therapiebericht.serachReplace("{Patient.PLZ2}", patdat(21))
            Therapiebericht.serachReplace("{Patient.Ort2}", patdat(22))
            Therapiebericht.serachReplace("{Patient.Angehoeriger}", patdat(23))
            Therapiebericht.serachReplace("{Patient.OstWest}", patdat(24))
            Therapiebericht.serachReplace("{Patient.IKKostentraeger}", patdat(25))
            Therapiebericht.serachReplace("{Patient.BefreitAb}", patdat(26))
            Therapiebericht.serachReplace("{Patient.BefreitLfd}", patdat(27))
            Therapiebericht.serachReplace("{Patient.Indikation}", patdat(28))
            Therapiebericht.serachReplace("{Patient.DiagSchl}", patdat(29))
            Therapiebericht.serachReplace("{Patient.Geschlecht}", patdat(30))
            Therapiebericht.serachReplace("{Patient.Anschreiben}", patdat(31))
            Therapiebericht.serachReplace("{Patient.Anschreiben2}", patdat(32))
            Therapiebericht.serachReplace("{Patient.Telefon2}", patdat(33))
            Therapiebericht.serachReplace("{Patient.Mobil2}", patdat(34))
            Therapiebericht.serachReplace("{Patient.Email}", patdat(35))
            Therapiebericht.serachReplace("{Patient.Email2}", patdat(36))
            Therapiebericht.serachReplace("{Patient.PrivPatient}", patdat(37))

            'Verordnung
            Therapiebericht.serachReplace("{Verordnung.IDX}", vdsd(0))
            Therapiebericht.serachReplace("{Verordnung.Patient}", vdsd(1))
            Therapiebericht.serachReplace("{Verordnung.Arzt}", vdsd(2))
            Therapiebericht.serachReplace("{Verordnung.RezeptDatum}", RezeptDatumStrg)
            Therapiebericht.serachReplace("{Verordnung.RezeptLink}", vdsd(4))
            Therapiebericht.serachReplace("{Verordnung.SozialeEinrichtg}", vdsd(5))
            Therapiebericht.serachReplace("{Verordnung.Arztbericht}", vdsd(6))
            Therapiebericht.serachReplace("{Verordnung.ArztberichtLink}", vdsd(7))
            Therapiebericht.serachReplace("{Verordnung.Indikation}", vdsd(8))
            Therapiebericht.serachReplace("{Verordnung.ICD}", vdsd(9))
            Therapiebericht.serachReplace("{Verordnung.Diagnose}", vdsd(10))
            Therapiebericht.serachReplace("{Verordnung.Anzahl}", vdsd(11))
            Therapiebericht.serachReplace("{Verordnung.Hausbesuch}", vdsd(12))
            Therapiebericht.serachReplace("{Verordnung.Entfernung}", vdsd(13))
            Therapiebericht.serachReplace("{Verordnung.ErstFolge}", vdsd(14))
            Therapiebericht.serachReplace("{Verordnung.Befund}", vdsd(15))
            Therapiebericht.serachReplace("{Verordnung.BehandlSchl1}", vdsd(16))
            Therapiebericht.serachReplace("{Verordnung.BehandlSchl2}", vdsd(17))
            Therapiebericht.serachReplace("{Verordnung.HausbesSchl}", vdsd(18))


            Therapiebericht.serachReplace("{Verordnung.freigegeben}", vdsd(19))
            Therapiebericht.serachReplace("{Verordnung.abgerechnet}", vdsd(20))
            Therapiebericht.serachReplace("{Verordnung.selbstzahler}", vdsd(21))
            Therapiebericht.serachReplace("{Verordnung.ausserhalbRegelfall}", vdsd(22))

            Therapiebericht.serachReplace("{Verordnung.Behandlungsbegin}", behandelnDatum)


            Therapiebericht.serachReplace("{Verordnung.Gruppe}", vdsd(24))
            Therapiebericht.serachReplace("{Verordnung.Unfall}", vdsd(25))
            Therapiebericht.serachReplace("{Verordnung.BVG}", vdsd(26))
            Therapiebericht.serachReplace("{Verordnung.HMVTyp}", vdsd(27))
            Therapiebericht.serachReplace("{Verordnung.Eigner}", vdsd(28))
            Therapiebericht.serachReplace("{Verordnung.Befreit}", vdsd(29))
            Therapiebericht.serachReplace("{Verordnung.Status}", vdsd(30))

            ' This placeholder is filled from the caller's text, not from a database value.
            Therapiebericht.serachReplace("{Verordnung.Fehler}", fehlerText)

            'Termin
            If termine IsNot Nothing AndAlso termine.Length > 0 Then
                Therapiebericht.serachReplace("{Termin.DatumVon}", termine(0).ToShortDateString)
                Therapiebericht.serachReplace("{Termin.DatumBis}", termine(termine.Length - 1).ToShortDateString)
            End If


        End If
        Return storePath
    End Function
End Module
