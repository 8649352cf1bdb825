' Shows and edits one private prescription in the form's detail panel. Selecting a row in
' SuperGridControl1 leads to copyGridDataIntoDetail, which calls the loaders for owner, patient,
' doctor, remedy lines and appointments. Those loaders fill the controls and store IDs in form
' fields such as __PatientIDX, __ArztIDX, __VerordnungIDX and the __HeilmittelIDX_ fields. The
' copy…IntoStruct functions work the other way: they read the edited controls and those stored IDs
' into sVerordnung and sHeilmittel, so a patient and a doctor must be loaded or picked before a
' prescription is built. The toolbar handlers switch between viewing, creating and cancelling, and
' delete the selected prescriptions from the grid and the database.
Imports HMVSql
Imports DevComponents.DotNetBar.SuperGrid
Imports tools

Partial Public Class FormHMVPrivat
    Inherits DevComponents.DotNetBar.Office2007Form

    'Rückgabefunktion wandelt die Daten aus der Anzeige in die Strukturdaten um
    Private Function copyHeilmitteldataIntoStruct(n As Int32, Behandlung_IDX As Int32) As sHeilmittel
        ' Builds one remedy line from the text box group chosen by n. 1 and 2 are the two
        ' remedies, 3 and 4 the two home visits, and 5 the administration fee. HMType becomes n−1,
        ' the same code that LoadHeilmittelDataIntoDetail reads from column 8 to put rows back
        ' into these groups. An n outside 1 to 5 returns an instance with only Behandlung_IDX set.
        Dim s As New HMVSql.sHeilmittel

        s.Behandlung_IDX = Behandlung_IDX


        If (n = 1) Then
            'Heilmittel 1
            Try
                ' The fields are converted one after another inside a single Try. If one fails,
                ' for example "abc" in a price box or an empty quantity, the rest of the block is
                ' skipped without a message. Fields set before the failure keep their values, and
                ' later ones stay as the new instance has them.
                s.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge1.Text)
                s.Leistung = TextBoxLeistung1.Text
                s.Beschreibung = TextBoxHeilmittelBeschreibung1.Text
                s.EPreis = Convert.ToDouble(TextBoxEPreis1.Text)
                s.GPreis = Convert.ToDouble(TextBoxGPreis1.Text)
                s.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg1.Text)
                s.HMType = 0    '0 für Heilmittel 1, 1 für Heilmittel 2 usw.
            Catch ex As Exception

            End Try

        End If

        If (n = 2) Then
            'heilmittel 2
            s.HMType = 1
            Try
                s.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge2.Text)
                s.Leistung = TextBoxLeistung2.Text
                s.Beschreibung = TextBoxHeilmittelBeschreibung2.Text
                s.EPreis = Convert.ToDouble(TextBoxEPreis2.Text)
                s.GPreis = Convert.ToDouble(TextBoxGPreis2.Text)
                s.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg2.Text)
            Catch ex As Exception

            End Try

        End If

        If (n = 3) Then
            'Hausbesuch 1
            s.HMType = 2
            Try
                s.Anzahl = Convert.ToInt32(TextBoxMengeHausbesuch.Text)
                s.Leistung = TextBoxLeistungHausbesuch.Text
                s.Beschreibung = TextBoxBeschrHausbesuch.Text
                s.EPreis = Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
                s.GPreis = Convert.ToDouble(TextBoxGPreisHausbesuch.Text)
                s.Zuzahlg = Convert.ToDouble(TextBoxZuzahlHausbesuch.Text)
            Catch ex As Exception

            End Try

        End If

        If (n = 4) Then
            'Hausbesuch 2
            s.HMType = 3
            Try
                s.Anzahl = Convert.ToInt32(TextBoxMengeHausbesuch2.Text)
                s.Leistung = TextBoxLeistungHausbesuch2.Text
                s.Beschreibung = TextBoxBeschrHausbesuch2.Text
                s.EPreis = Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
                s.GPreis = Convert.ToDouble(TextBoxGPreisHausbesuch2.Text)
                s.Zuzahlg = Convert.ToDouble(TextBoxZuzahlHausbesuch2.Text)
            Catch ex As Exception

            End Try

        End If

        If (n = 5) Then
            'Verwaltungspauschale
            s.HMType = 4
            Try
                s.Anzahl = Convert.ToInt32(TextBoxMengeVerwaltung.Text)
                s.Leistung = TextBoxLeistungVerwaltung.Text
                s.Beschreibung = TextBoxBeschrVerwaltung.Text
                s.EPreis = Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
                s.GPreis = Convert.ToDouble(TextBoxGPreisVerwaltung.Text)
                s.Zuzahlg = Convert.ToDouble(TextBoxZuzahlgVerwaltung.Text)
            Catch ex As Exception

            End Try

        End If

        Return (s)
    End Function

    ''' <summary>
    ''' Gathers the prescription header into sVerordnung. Patient and doctor are not read from text
    ''' boxes but from __PatientIDX and __ArztIDX. So they reflect the last
    ''' LoadPatientDataIntoDetail or LoadArztDataIntoDetail call, including one made through the
    ''' selection dialogs.
    ''' </summary>
    Private Function copyVerordnungsdataIntoStruct() As sVerordnung
        Dim s As New HMVSql.sVerordnung

        s.Patient = __PatientIDX
        s.Arzt = __ArztIDX
        ' CDate throws on text it cannot read as a date. Unlike the numeric fields below, this is
        ' not caught here, so the exception reaches the caller.
        s.Rezept_Datum = CDate(TextBoxRezeptDatum.Text)
        s.Rezept_Link = ""
        s.Soziale_Einrichtung = False
        s.Arztbericht = CheckBoxArztbericht.Checked
        s.Arztbericht_Link = ""
        s.Indikationsschluessel = TextBoxIndikationsschluessel.Text
        s.ICD = TextBoxICD10.Text
        s.Diagnose = TextBoxDiagnose.Text
        s.Hausbesuch = CheckBoxHausbesuch.Checked
        s.Hausbesuch_Schl = TextBoxFahrtkostenSchluessel.Text
        ' The travel-cost quantity and the distance fall back to 0 when the box is empty or not a
        ' whole number. For example, "12,5" makes Convert.ToInt32 throw and stores 0.
        Try
            s.Anzahl = Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            s.Anzahl = 0
        End Try
        Try
            s.Entfernung = Convert.ToInt32(TextBoxEntfernung.Text)
        Catch ex As Exception
            s.Entfernung = 0
        End Try


        s.Erstverordnung = ComboBoxErstFolgeVerordnung.Text
        s.Befund = TextBoxBefund.Text
        s.Behandl_1_Schl = ""   'im Moment ohne alternative Heilmittel
        s.Behandl_2_Schl = ""   'im Moment ohne alternative Heilmittel
        s.freigegeben = False
        s.abgerechnet = False
        s.selbstzahler = False
        s.auserhalbRegelfall = CheckBoxAusserhalbRegelfall.Checked
        s.Behandlungsbegin = CDate(TextBoxRezeptDatum.Text)
        s.Gruppentherapie = CheckBoxGruppentherapie.Checked
        s.Unfall = CheckBoxUnfall.Checked
        s.BVG = CheckBoxBVG.Checked
        s.HMVTyp = 3    'Privatverordnung

        ' The selected owner ID goes into the struct and also back into __Eigentuemr, so the form
        ' field matches what the struct carries. If SelectedValue cannot be converted, both are
        ' set to 0.
        Try
            Dim ID As Int32 = CInt(ComboBoxExEigentuemer.SelectedValue)

            s.Eigentuemer = ID
            __Eigentuemr = ID
        Catch ex As Exception
            s.Eigentuemer = 0
            __Eigentuemr = 0
        End Try


        s.Unfalltag = CDate("01.01.1970")


        Return (s)
    End Function

    ''' <summary>
    ''' Opens the patient picker modally. The returned ID is used only when resultValid is set, so
    ''' cancelling keeps the shown patient and __PatientIDX unchanged.
    ''' </summary>
    Private Sub TextBoxXPatientName_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBoxXPatientName.ButtonCustomClick
        FormPatientSelectOnly.ShowDialog()
        Dim pID As Int32 = FormPatientSelectOnly.GetResult()

        If (FormPatientSelectOnly.resultValid) Then
            LoadPatientDataIntoDetail(pID)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the patient picker. A cancelled selection leaves __ArztIDX and the doctor
    ''' fields as they were.
    ''' </summary>
    Private Sub TextBox_ArztNr_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBox_ArztNr.ButtonCustomClick
        FormArtztSelectOnly.ShowDialog()
        Dim ID As Int32 = FormArtztSelectOnly.GetResult()


        If (FormArtztSelectOnly.resultValid) Then
            LoadArztDataIntoDetail(ID)
        End If
    End Sub

    ''' <summary>
    ''' Runs for the "W" button of the appointment grid on the active row. It shows "wahrgenommen"
    ''' in green, stores category 2 for that appointment's IDX in the database, then calls
    ''' taxierung. LoadTermineIntoDetailGrid also displays status 2 as "wahrgenommen", so a reload
    ''' shows the same state.
    ''' </summary>
    Private Sub GridButtonEventW()
        Dim Row As Int32 = SuperGrid.getActiveRowIdx(SuperGridControlTermine)
        Dim Termin_IDX As Int32 = SuperGrid.getCellContent(SuperGridControlTermine, Row, "IDX")

        SuperGrid.setCellContent(SuperGridControlTermine, Row, "Status", "wahrgenommen")
        SuperGrid.setCellForeColor(SuperGridControlTermine, Row, "Status", Color.Green)
        sql.SQL.UpdateTerminKategorie(Termin_IDX, 2)
        taxierung()
    End Sub

    ''' <summary>
    ''' Runs for the "festlegen" button. It passes the appointment grid, "3" and the first remedy's
    ''' Leistung to HMVTools.termineFestlegen, and calls taxierung only when that returns True.
    ''' </summary>
    Private Sub GridButtonEvent()
        If (HMVTools.termineFestlegen(SuperGridControlTermine, "3", TextBoxLeistung1.Text) = True) Then
            taxierung()
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the appointment grid for one prescription. Each record first adds a row with empty
    ''' cells and the "festlegen" and "W" button captions, then fills that row by index lauf. This
    ''' works only because deleteAllRows runs first, so row numbers match record numbers.
    ''' </summary>
    Private Sub LoadTermineIntoDetailGrid(Behandlungs_IDX As Int32)
        Dim TerminListe(,) As String
        Dim lauf As Int32 = 0
        Dim zz As String = ""
        SuperGrid.deleteAllRows(SuperGridControlTermine)

        ' An exception at any record silently ends the loop, and the rows added so far stay in the
        ' grid.
        Try
            TerminListe = sql.SQL.LoadTermineFuerPrimaeresHM(Behandlungs_IDX)
            For lauf = 0 To sql.SQL.getAnzahlDatensaetze(TerminListe) - 1
                SuperGridControlTermine.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow(New Object() {"", "", "", "", "", "festlegen", "W"}))
                ' Record layout used here: 0 appointment date/time (empty when none is assigned),
                ' 1 status code, 2 appointment IDX, 3 user ID of the staff member, whose name is
                ' looked up.
                Dim daten() As String = sql.SQL.getDatensatz(TerminListe, lauf)
                Dim Mitarbeiter As String = sql.user.LoadNameForUser(tools.tools.saveCastToInteger(daten(3)))

                If (daten(0) <> "") Then
                    zz = " na."
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "IDX", daten(2))
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Termin", daten(0))
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Mittarbeiter", Mitarbeiter)
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Zuzahlung", zz)
                Else
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "IDX", daten(2))
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Termin", "nicht vergeben")
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Mittarbeiter", "---")
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Zuzahlung", "---")
                End If

                ' Status codes 1, 2 and 6 show as "versäumt" in red, "wahrgenommen" in green and
                ' "---". Any other code leaves the Status cell empty.
                If (daten(1) = CStr(1)) Then
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Status", "versäumt")
                    SuperGrid.setCellForeColor(SuperGridControlTermine, lauf, "Status", Color.Red)
                End If
                If (daten(1) = CStr(2)) Then
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Status", "wahrgenommen")
                    SuperGrid.setCellForeColor(SuperGridControlTermine, lauf, "Status", Color.Green)
                End If
                If (daten(1) = CStr(6)) Then
                    SuperGrid.setCellContent(SuperGridControlTermine, lauf, "Status", "---")
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Selects the owner in ComboBoxExEigentuemer by scanning its items, each a DataRowView over a
    ''' BenutzerRow, for a matching lfdnr. An ID of 0 is stored but does not change the selection,
    ''' and neither does an ID with no match. If several items match, the last one stays selected.
    ''' </summary>
    Private Sub LoadEigentuemerIntoDetail(eigentuemerID As Int32)
        __Eigentuemr = eigentuemerID
        If (__Eigentuemr <> 0) Then
            For loop1 As Int32 = 0 To ComboBoxExEigentuemer.Items.Count - 1
                If CType(CType(ComboBoxExEigentuemer.Items.Item(loop1), DataRowView).Row, DataSet1.BenutzerRow).lfdnr = eigentuemerID Then
                    ComboBoxExEigentuemer.SelectedItem = ComboBoxExEigentuemer.Items.Item(loop1)
                End If
            Next
        End If


    End Sub


    ''' <summary>
    ''' Fills the patient fields from LoadPatientEverythingFromID. A record whose t(0) is Nothing
    ''' counts as not found. In that case only the name box shows a red message, and __PatientIDX
    ''' keeps its previous value.
    ''' </summary>
    Private Sub LoadPatientDataIntoDetail(patientID As Int32)
        Dim t() As String = sql.SQL.LoadPatientEverythingFromID(patientID)
        Dim kasse() As String


        ' The insurer record is looked up by the IK number in t(12), and its name is shown from
        ' kasse(1).
        kasse = sql.SQL.LoadKasseDataFromIK(t(12))

        If (t(0) Is Nothing) Then
            TextBoxXPatientName.Text = "Patient nicht gefunden!"
            TextBoxXPatientName.ForeColor = Color.Red

            Exit Sub
        End If

        __PatientIDX = patientID
        TextBoxXPatientName.Text = t(2)
        TextBoxXPatientName.ForeColor = Color.Black
        TextBoxPatientVorname.Text = t(3)
        ' Shows only the first 10 characters of the birth date string, which drops the time part
        ' when the string holds the date followed by a time.
        TextBox_GebDatum.Text = t(4).Substring(0, 10)
        TextBox_VersNr.Text = t(14)
        TextBoxKasseIK.Text = t(12)
        TextBox_Status.Text = t(10)

        TextBox_Kasse.Text = kasse(1)

        ' t(11) is compared with the text "True". Anything else, including "False" or empty,
        ' checks the fee-liable box instead, so exactly one of the two boxes ends up checked.
        If (t(11) = "True") Then
            CheckBoxGebFrei.Checked = True
            CheckBoxGebPflichtig.Checked = False
        Else
            CheckBoxGebFrei.Checked = False
            CheckBoxGebPflichtig.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Stores the doctor ID for copyVerordnungsdataIntoStruct and shows the name from t(2) and the
    ''' doctor number from t(12).
    ''' </summary>
    Private Sub LoadArztDataIntoDetail(arztID As Int32)
        Dim t() As String = sql.SQL.LoadArztFromID(arztID)
        __ArztIDX = arztID
        TextBox_ArztName.Text = t(2)
        TextBox_ArztNr.Text = t(12)
    End Sub

    ''' <summary>
    ''' Distributes the prescription's remedy rows over the five text box groups by the type code in
    ''' column 8 (0 to 4, the same codes copyHeilmitteldataIntoStruct writes). Each row's IDX is
    ''' kept in the matching __HeilmittelIDX_ field. A group with no row keeps whatever it showed
    ''' before, and if two rows share a code, the later one wins.
    ''' </summary>
    Private Sub LoadHeilmittelDataIntoDetail(VerordnungIDX As Int32)
        Dim HMDaten(,) As String

        __VerordnungIDX = VerordnungIDX

        HMDaten = sql.SQL.GetHeilmittelData(VerordnungIDX)

        ' Column layout: 0 IDX, 2 Anzahl, 3 Leistung, 4 Beschreibung, 5 EPreis, 6 GPreis, 7
        ' Zuzahlg, 8 type code.
        For n As Int32 = 0 To sql.SQL.getAnzahlDatensaetze(HMDaten) - 1
            Dim Datensatz() As String = sql.SQL.getDatensatz(HMDaten, n)

            If (Datensatz(8) = "0") Then
                __HeilmittelIDX_1 = Convert.ToInt32(Datensatz(0))

                TextBoxHeilmittelMenge1.Text = CStr(Datensatz(2))
                TextBoxLeistung1.Text = CStr(Datensatz(3))
                TextBoxHeilmittelBeschreibung1.Text = CStr(Datensatz(4))
                TextBoxEPreis1.Text = CStr(Datensatz(5))
                TextBoxGPreis1.Text = CStr(Datensatz(6))
                TextBoxZuzahlg1.Text = CStr(Datensatz(7))

            End If

            If (Datensatz(8) = "1") Then
                'Heilmittel 2
                __HeilmittelIDX_2 = Convert.ToInt32(Datensatz(0))

                TextBoxHeilmittelMenge2.Text = CStr(Datensatz(2))
                TextBoxLeistung2.Text = CStr(Datensatz(3))
                TextBoxHeilmittelBeschreibung2.Text = CStr(Datensatz(4))
                TextBoxEPreis2.Text = CStr(Datensatz(5))
                TextBoxGPreis2.Text = CStr(Datensatz(6))
                TextBoxZuzahlg2.Text = CStr(Datensatz(7))
            End If

            If (Datensatz(8) = "2") Then
                'Hausbesuch 1
                __HeilmittelIDX_Hausbesuch = Convert.ToInt32(Datensatz(0))

                TextBoxMengeHausbesuch.Text = CStr(Datensatz(2))
                TextBoxLeistungHausbesuch.Text = CStr(Datensatz(3))
                TextBoxBeschrHausbesuch.Text = CStr(Datensatz(4))
                TextBoxEPreisHausbesuch.Text = CStr(Datensatz(5))
                TextBoxGPreisHausbesuch.Text = CStr(Datensatz(6))
                TextBoxZuzahlHausbesuch.Text = CStr(Datensatz(7))
            End If

            If (Datensatz(8) = "3") Then
                'Hausbesuch 2
                __HeilmittelIDX_Hausbesuch2 = Convert.ToInt32(Datensatz(0))

                TextBoxMengeHausbesuch2.Text = CStr(Datensatz(2))
                TextBoxLeistungHausbesuch2.Text = CStr(Datensatz(3))
                TextBoxBeschrHausbesuch2.Text = CStr(Datensatz(4))
                TextBoxEPreisHausbesuch2.Text = CStr(Datensatz(5))
                TextBoxGPreisHausbesuch2.Text = CStr(Datensatz(6))
                TextBoxZuzahlHausbesuch2.Text = CStr(Datensatz(7))
            End If

            If (Datensatz(8) = "4") Then
                'Verwaltungspauschale
                __HeilmittelIDX_Verwaltung = Convert.ToInt32(Datensatz(0))

                TextBoxMengeVerwaltung.Text = CStr(Datensatz(2))
                TextBoxLeistungVerwaltung.Text = CStr(Datensatz(3))
                TextBoxBeschrVerwaltung.Text = CStr(Datensatz(4))
                TextBoxEPreisVerwaltung.Text = CStr(Datensatz(5))
                TextBoxGPreisVerwaltung.Text = CStr(Datensatz(6))
                TextBoxZuzahlgVerwaltung.Text = CStr(Datensatz(7))
            End If

        Next

    End Sub

    Private Sub LoadTermineIntoDetail(Behandlungs_IDX As Int32)
        LoadTermineIntoDetailGrid(Behandlungs_IDX)
    End Sub

    ''' <summary>
    ''' Loads the whole detail panel from row gridRow of the prescription grid, reading cells by
    ''' column position, and does nothing when the grid has no rows. Owner, patient and doctor are
    ''' loaded first because they set the form fields that copyVerordnungsdataIntoStruct reads
    ''' later. The prescription IDX from column 0 then drives the remedy, appointment and barcode
    ''' loads at the end.
    ''' </summary>
    Private Sub copyGridDataIntoDetail(gridRow As Int32)
        Dim v_dt As DateTime

        If (SuperGridControl1.PrimaryGrid.Rows.Count > 0) Then

            Dim IDX As Int32 = SuperGrid.getCellContent(SuperGridControl1, gridRow, 0)    'IDX
            Dim PatientIDX As Int32 = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 1))  'Patienten IDX
            Dim ArztIDX As Int32 = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 2))     'Arzt IDX
            Dim Eigentuemer As Int32
            Try
                ' An empty or non-numeric owner cell becomes 0, which LoadEigentuemerIntoDetail
                ' handles by leaving the combo box selection alone.
                Eigentuemer = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 31))     'Eigentuemer ID
            Catch ex As Exception
                Eigentuemer = 0
            End Try
            LoadEigentuemerIntoDetail(Eigentuemer)

            LoadPatientDataIntoDetail(PatientIDX)
            LoadArztDataIntoDetail(ArztIDX)

            ' DateTime.Parse reads the cell text with the current culture and throws if the text
            ' is not a date. Column 3 holds the prescription date and column 26 the treatment
            ' start.
            v_dt = DateTime.Parse(SuperGrid.getCellContent(SuperGridControl1, gridRow, 3))

            TextBoxRezeptDatum.Value = v_dt
            TextBoxIndikationsschluessel.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 8)
            TextBoxICD10.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 9)
            TextBoxDiagnose.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 10)
            TextBoxBefund.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 15)

            v_dt = DateTime.Parse(SuperGrid.getCellContent(SuperGridControl1, gridRow, 26))
            TextBoxBehandlungsbegin.Value = v_dt
            ' CBool accepts "True"/"False" and numeric text such as "1" or "0". Any other cell
            ' text throws out of this method.
            CheckBoxBVG.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 25))
            CheckBoxUnfall.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 24))
            ComboBoxErstFolgeVerordnung.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 14))
            CheckBoxGruppentherapie.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 23))
            CheckBoxAusserhalbRegelfall.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 22))
            CheckBoxArztbericht.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 6))
            TextBoxArztbericht.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 7))

            ' An empty report entry in column 7 means no therapy report exists yet. The label and
            ' the button caption switch between "create" and "change" to match.
            If (TextBoxArztbericht.Text = "") Then
                LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
            Else
                LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
            End If
            CheckBoxHausbesuch.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 12))
            TextBoxEntfernung.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 13)   'Entfernung
            TextBoxFahrtkostenSchluessel.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 18)   'Hausbesuch_Schl
            TextBoxFahrtkostenMenge.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 11)   'Anzahl

            ' These three calls all use the prescription IDX from column 0: remedy lines,
            ' appointments and the barcode text.
            LoadHeilmittelDataIntoDetail(IDX)
            LoadTermineIntoDetail(IDX)
            createBarcode128(IDX.ToString())


        End If

    End Sub


#Region "ToolstripMenusVerordnung"

    ''' <summary>
    ''' After the user confirms, each selected row's IDX is read from its first cell. The row is
    ''' then removed from the grid and the prescription is deleted in the database through
    ''' DeleteVerordnungFromDB. A conversion failure is logged and the loop goes on to the next row.
    ''' </summary>
    Private Sub ToolStripButtonDelete_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonLoeschen1.Click
        Dim idx_ As Int32

        If (Jalnevan.UserMessageYesNo("Wollen Sie die Verordnung inclusieve aller Behandlungstermine die mit dieser Verordnung verknüpft sind löschen?", "Löschbestätigung") = True) Then
            SuperGrid.getActiveRowIdx(SuperGridControl1)

            Dim selectedRows As SelectedElementCollection = SuperGridControl1.GetSelectedRows()
            Dim lauf As Int32

            For lauf = 0 To selectedRows.Count - 1
                Dim x As GridRow = CType(selectedRows.Item(lauf), GridRow)

                Try
                    idx_ = Convert.ToInt32(x.Cells.Item(0).Value.ToString())
                Catch ex As Exception
                    logfile.log(ex.ToString(), "Convertierungsfehler in HMV18.vb. ToolStripButtonDelete_Click")
                End Try

                x.IsDeleted = True
                x.PurgeDeletedRows()
                HMVSql.DeleteVerordnungFromDB(idx_)
            Next

            ' After deleting, the detail panel is cleared and the delete button is disabled, since
            ' no row is shown anymore.
            clearAllTextBoxes()
            ToolStripButtonLoeschen1.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Enters new-prescription mode. It sets _NeueVerordnung, enables Save and Cancel, and disables
    ''' the prescription grid and the New button until Cancel, so the empty, editable detail panel
    ''' is not refilled by a grid selection.
    ''' </summary>
    Private Sub ToolStripButtonNeueVerordnung_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNeueVerordnung1.Click
        _NeueVerordnung = True
        ToolStripButtonSpeichern1.Enabled = True
        SuperGridControl1.Enabled = False
        ToolStripButtonNeueVerordnung1.Enabled = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = True
        clearAllTextBoxes()
        enableEdit()
    End Sub

    ''' <summary>
    ''' Cancel leaves both the new and the change mode and re-enables the grid and the New button.
    ''' It then reloads the detail panel from the active grid row, replacing any unsaved edits in
    ''' the controls.
    ''' </summary>
    Private Sub ToolStripButtonAbbrechen_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonBearbeitenAbbrechen1.Click
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        SuperGridControl1.Enabled = True
        ToolStripButtonNeueVerordnung1.Enabled = True
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        disableEdit()

        Dim Row As Int32 = SuperGrid.getActiveRowIdx(SuperGridControl1)
        copyGridDataIntoDetail(Row)
    End Sub

#End Region

End Class
