' Shows and edits one prescription of type 14: a grid lists prescriptions, and activating a row
' clears a detail panel, refills it and recalculates billing through taxierung. The loaders read
' string arrays from the SQL helpers, fill the text boxes and set the form-level indices
' (__PatientIDX, __ArztIDX, __VerordnungIDX, __Eigentuemr, the __HeilmittelIDX_* fields). The
' copy*IntoStruct functions read the boxes and indices back into sVerordnung, sHeilmittel and
' sTermin records. Remedy rows move between the database and six slots of text boxes by a type
' code 0 to 5, and the same code mapping is used when loading and when copying back.
Imports DevComponents.DotNetBar.SuperGrid
Imports Minezo.StaticText
Imports tools
Imports sql
Imports Minezo.HMVTools
Imports Minezo.HMVSql
Partial Public Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Selects the grid row whose first column equals VerordnungIDX by making that cell active.
    ''' </summary>
    Public Sub presetGrid(ByVal VerordnungIDX As Integer)
        Dim ct As Integer = 0
        Dim found As Boolean = False
        Dim str As String
        ' The loop does not stop at a match, so if two rows carry the same index, the last one
        ' ends up active.
        For ct = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            str = tools.SuperGrid.getCellContent(SuperGridControl1, ct, 0)
            Try
                ' If a first-column value cannot be converted to an integer, the method shows the
                ' inconsistency error and returns at once, even if an earlier row already matched.
                If VerordnungIDX = Convert.ToInt32(str) Then
                    Dim cl As DevComponents.DotNetBar.SuperGrid.GridCell
                    cl = SuperGridControl1.GetCell(ct, 0)
                    SuperGridControl1.PrimaryGrid.SetActiveCell(cl)
                    found = True
                End If
            Catch ex As Exception
                UserErr("Der angeforderte Datensatz konnte nicht gefunden werden. Möglicherweise ist die Datenbank inkonsistent!", "Datenbankfehler")
                Return
            End Try
        Next
        ' Reached only after a full scan with no match, so an empty grid also shows this error.
        If found = False Then
            UserErr("Der angeforderte Datensatz konnte nicht gefunden werden", "Datenbankfehler")
        End If
    End Sub

    Private Sub SuperGridControl1_RowAdded(sender As Object, e As GridRowAddedEventArgs) Handles SuperGridControl1.RowAdded
    End Sub

    Private Sub reloadGrid()
    End Sub

    Private Sub SuperGridControl1_RowActivated(sender As Object, e As GridRowActivatedEventArgs) Handles SuperGridControl1.RowActivated
        ' Row activations before _GridInitialised is set do nothing, so the detail panel is not
        ' filled or billed while that flag is false.
        If _GridInitialised = True Then
            Dim ID As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)
            ' Clearing comes first so fields that the new record does not fill do not keep the
            ' previous record's values.
            clearAllTextBoxes()
            copyGridDataIntoDetail(ID)
            ' Billing runs after the copy, so it receives the patient, prescription and owner
            ' indices as they stand after the new row is loaded.
            taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
            ToolStripButtonSpeichern1.Enabled = True
            Dim cnt As Integer = SuperGridControl1.PrimaryGrid.Rows.Count
            ToolStripLabelGesamt.Text = "von " & cnt.ToString
            ' The position shown is 1-based: the row at Index 2 shows "3" next to "von N".
            Dim l As Integer = SuperGridControl1.ActiveRow.Index + 1
            ToolStripTextBoxCount.Text = l.ToString
        End If
    End Sub

    ''' <summary>
    ''' Resets every detail control to empty or unchecked and also empties the appointment grid. The
    ''' index fields such as __PatientIDX are not touched here.
    ''' </summary>
    Private Sub clearAllTextBoxes()
        TextBoxPatientVorname.Text = ""
        TextBoxXPatientName.Text = ""
        TextBox_Kasse.Text = ""
        TextBoxKasseIK.Text = ""
        TextBox_Status.Text = ""
        TextBox_VersNr.Text = ""
        TextBox_GebDatum.Text = ""

        CheckBoxGebPflichtig.Checked = False
        CheckBoxGebFrei.Checked = False
        CheckBoxUnfall.Checked = False
        CheckBoxBVG.Checked = False
        TextBox_ArztName.Text = ""
        TextBox_ArztNr.Text = ""
        TextBoxRezeptDatum.Text = ""
        TextBoxHeilmittelMenge1.Text = ""
        TextBoxHeilmittelMenge2.Text = ""
        TextBoxHeilmittelMenge3.Text = ""
        TextBoxLeistung1.Text = ""
        TextBoxLeistung2.Text = ""
        TextBoxLeistung3.Text = ""
        TextBoxEPreis1.Text = ""
        TextBoxGPreis1.Text = ""
        TextBoxZuzahlg1.Text = ""
        TextBoxEPreis2.Text = ""
        TextBoxGPreis2.Text = ""
        TextBoxZuzahlg2.Text = ""
        TextBoxEPreis3.Text = ""
        TextBoxGPreis3.Text = ""
        TextBoxZuzahlg3.Text = ""

        TextBoxHeilmittelBeschreibung1.Text = ""
        TextBoxHeilmittelBeschreibung2.Text = ""
        TextBoxHeilmittelBeschreibung3.Text = ""

        TextBoxHeilmittelAnzahlWoche1.Text = ""
        TextBoxHeilmittelAnzahlWoche2.Text = ""
        TextBoxHeilmittelAnzahlWoche3.Text = ""
        TextBoxMengeHausbesuch.Text = ""
        TextBoxLeistungHausbesuch.Text = ""
        TextBoxBeschrHausbesuch.Text = ""
        TextBoxEPreisHausbesuch.Text = ""
        TextBoxGPreisHausbesuch.Text = ""
        TextBoxZuzahlHausbesuch.Text = ""
        TextBoxMengeHausbesuch2.Text = ""
        TextBoxLeistungHausbesuch2.Text = ""
        TextBoxBeschrHausbesuch2.Text = ""
        TextBoxEPreisHausbesuch2.Text = ""
        TextBoxGPreisHausbesuch2.Text = ""
        TextBoxZuzahlHausbesuch2.Text = ""
        TextBoxMengeVerwaltung.Text = ""
        TextBoxLeistungVerwaltung.Text = ""
        TextBoxBeschrVerwaltung.Text = ""
        TextBoxEPreisVerwaltung.Text = ""
        TextBoxGPreisVerwaltung.Text = ""
        TextBoxZuzahlgVerwaltung.Text = ""
        TextBoxEntfernung.Text = ""
        TextBoxIndikationsschluessel.Text = ""
        TextBoxICD10.Text = ""
        TextBoxDiagnose.Text = ""
        TextBoxBefund.Text = ""
        CheckBoxArztbericht.Checked = False
        CheckBoxHausbesuch.Checked = False
        ComboBoxErstFolgeVerordnung.Text = ""
        CheckBoxGruppentherapie.Checked = False
        CheckBoxAusserhalbRegelfall.Checked = False
        TextBoxBehandlungsbegin.Text = ""
        TextBoxFahrtkostenMenge.Text = ""
        TextBoxEntfernung.Text = ""
        TextBoxFahrtkostenSchluessel.Text = ""

        TextBoxXBelegnummer.Text = ""
        TextBoxXRechnungsnummer.Text = ""
        TextBoxXHausbesuch1.Text = ""
        TextBoxGesZuzahlg.Text = ""
        TextBoxXGesBrutto.Text = ""
        TextBoxHeilmittelPos1.Text = ""
        TextBoxHeilmittelPos2.Text = ""
        TextBoxXWegegeld.Text = ""
        TextBoxFaktorH1.Text = ""
        TextBoxFaktorH2.Text = ""
        TextBoxXFaktorH3.Text = ""
        TextBoxXFaktorWegegeld.Text = ""
        TextBoxXKm.Text = ""
        TextBoxHeilmittelPos3.Text = ""
        TextBoxXFaktorHausbesuch1.Text = ""
        TextBoxXHausbesuch2.Text = ""
        TextBoxXIKLeistungserbringer.Text = ""
        TextBoxXfaktorHausbesuch2.Text = ""
        TextBoxArztbericht.Text = ""
        ' Resetting the report label, the button text and the barcode means a record without a
        ' report never shows the previous record's report state.
        LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
        ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
        createBarcode128("")

        SuperGrid.deleteAllRows(SuperGridControlTermine)

    End Sub


    ''' <summary>
    ''' Builds a new appointment with no date and no time for the given remedy, owned by the current
    ''' employee, with the patient text as its remark.
    ''' </summary>
    Private Function copyTermindataIntoStruct(ByVal Heilmittel_IDX As Integer, ByVal Patient As String) As sTermin
        Dim termin As sTermin
        termin.Therapeut = __MittarbeiterIDX
        termin.Datum = Nothing
        termin.Uhrzeit = Nothing
        termin.Behandlung_IDX = Heilmittel_IDX
        termin.Behandlung_2 = "False"
        termin.Bemerkung = Patient
        termin.Zugeordnet = True
        termin.Patient = __PatientIDX
        termin.Subject = ""
        termin.Text = ""
        ' Category 6 is the code LoadTermineIntoDetailGrid shows as "---", so a new appointment
        ' appears with no attended or missed status.
        termin.kategorie = 6
        termin.HMVTyp = 14
        Return termin
    End Function

    ''' <summary>
    ''' Maps n to a remedy slot and type code: 1 to position 1 (type 0), 2 to position 2 (type 1), 3
    ''' to house visit (type 2), 4 to house visit 2 (type 3), 5 to Verwaltung (type 4) and 6 to
    ''' position 3 (type 5). Any other n returns a record with only Behandlung_IDX set.
    ''' </summary>
    Private Function copyHeilmitteldataIntoStruct(ByVal n As Integer, ByVal Behandlung_IDX As Integer) As sHeilmittel
        Dim heilmittel As New sHeilmittel
        heilmittel.Behandlung_IDX = Behandlung_IDX

        If n = 1 Then

            ' Conversions run in order inside one Try, and the first one that fails skips
            ' everything after it. For example, an empty quantity box here also leaves Leistung,
            ' Beschreibung, the prices and HMType unset.
            Try
                heilmittel.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge1.Text)
                heilmittel.Leistung = TextBoxLeistung1.Text
                heilmittel.Beschreibung = TextBoxHeilmittelBeschreibung1.Text
                heilmittel.EPreis = Convert.ToDouble(TextBoxEPreis1.Text)
                heilmittel.GPreis = Convert.ToDouble(TextBoxGPreis1.Text)
                heilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg1.Text)
                heilmittel.HMType = 0
            Catch ex As Exception

            End Try
        End If
        If n = 2 Then

            ' Unlike slot 1, the type, Leistung and Beschreibung are set before the Try, so they
            ' survive a quantity or price that cannot be parsed.
            heilmittel.HMType = 1
            heilmittel.Leistung = TextBoxLeistung2.Text
            heilmittel.Beschreibung = TextBoxHeilmittelBeschreibung2.Text
            Try
                heilmittel.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge2.Text)
                heilmittel.EPreis = Convert.ToDouble(TextBoxEPreis2.Text)
                heilmittel.GPreis = Convert.ToDouble(TextBoxGPreis2.Text)
                heilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg2.Text)
            Catch ex As Exception

            End Try
        End If
        If n = 3 Then

            heilmittel.HMType = 2
            Try
                heilmittel.Anzahl = Convert.ToInt32(TextBoxMengeHausbesuch.Text)
                heilmittel.Leistung = TextBoxLeistungHausbesuch.Text
                heilmittel.Beschreibung = TextBoxBeschrHausbesuch.Text
                heilmittel.EPreis = Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
                heilmittel.GPreis = Convert.ToDouble(TextBoxGPreisHausbesuch.Text)
                heilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlHausbesuch.Text)
            Catch ex As Exception

            End Try
        End If
        If n = 4 Then

            heilmittel.HMType = 3
            Try
                heilmittel.Anzahl = Convert.ToInt32(TextBoxMengeHausbesuch2.Text)
                heilmittel.Leistung = TextBoxLeistungHausbesuch2.Text
                heilmittel.Beschreibung = TextBoxBeschrHausbesuch2.Text
                heilmittel.EPreis = Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
                heilmittel.GPreis = Convert.ToDouble(TextBoxGPreisHausbesuch2.Text)
                heilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlHausbesuch2.Text)
            Catch ex As Exception

            End Try
        End If
        If n = 5 Then

            heilmittel.HMType = 4
            Try
                heilmittel.Anzahl = Convert.ToInt32(TextBoxMengeVerwaltung.Text)
                heilmittel.Leistung = TextBoxLeistungVerwaltung.Text
                heilmittel.Beschreibung = TextBoxBeschrVerwaltung.Text
                heilmittel.EPreis = Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
                heilmittel.GPreis = Convert.ToDouble(TextBoxGPreisVerwaltung.Text)
                heilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlgVerwaltung.Text)
            Catch ex As Exception

            End Try
        End If
        If n = 6 Then
            heilmittel.HMType = 5
            Try
                heilmittel.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge3.Text)
                heilmittel.Leistung = TextBoxLeistung3.Text
                heilmittel.Beschreibung = TextBoxHeilmittelBeschreibung3.Text
                heilmittel.EPreis = Convert.ToDouble(TextBoxEPreis3.Text)
                heilmittel.GPreis = Convert.ToDouble(TextBoxGPreis3.Text)
                heilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg3.Text)
            Catch ex As Exception

            End Try
        End If
        Return heilmittel
    End Function


    ''' <summary>
    ''' Builds the prescription record from the detail panel and the stored patient and doctor
    ''' indices.
    ''' </summary>
    Private Function copyVerordnungsdataIntoStruct() As sVerordnung
        Dim Verordnung As New sVerordnung
        Verordnung.Patient = __PatientIDX
        Verordnung.Arzt = __ArztIDX
        ' CDate is not guarded, so an empty or invalid prescription date throws out to the caller.
        ' The same holds for the treatment start date below.
        Verordnung.Rezept_Datum = CDate(TextBoxRezeptDatum.Text)
        Verordnung.Rezept_Link = ""
        Verordnung.Soziale_Einrichtung = False
        Verordnung.Arztbericht = CheckBoxArztbericht.Checked
        Verordnung.Arztbericht_Link = ""
        Verordnung.Indikationsschluessel = TextBoxIndikationsschluessel.Text
        Verordnung.ICD = TextBoxICD10.Text
        Verordnung.Diagnose = TextBoxDiagnose.Text
        Verordnung.Hausbesuch = CheckBoxHausbesuch.Checked
        Verordnung.Hausbesuch_Schl = TextBoxFahrtkostenSchluessel.Text
        Try
            ' Unlike the dates, the travel count and the distance fall back to 0 when they cannot
            ' be parsed.
            Verordnung.Anzahl = Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            Verordnung.Anzahl = 0
        End Try
        Try
            Verordnung.Entfernung = Convert.ToInt32(TextBoxEntfernung.Text)
        Catch ex As Exception
            Verordnung.Entfernung = 0
        End Try

        Verordnung.Erstverordnung = ComboBoxErstFolgeVerordnung.Text
        Verordnung.Befund = TextBoxBefund.Text
        Verordnung.Behandl_1_Schl = ""
        Verordnung.Behandl_2_Schl = ""
        Verordnung.freigegeben = False
        Verordnung.abgerechnet = False
        Verordnung.selbstzahler = False
        Verordnung.auserhalbRegelfall = CheckBoxAusserhalbRegelfall.Checked
        Verordnung.Behandlungsbegin = CDate(TextBoxBehandlungsbegin.Text)
        Verordnung.Gruppentherapie = CheckBoxGruppentherapie.Checked
        Verordnung.Unfall = CheckBoxUnfall.Checked
        Verordnung.BVG = CheckBoxBVG.Checked
        Verordnung.HMVTyp = 14
        Try
            ' Reading the owner also updates __Eigentuemr, which later billing calls use. If there
            ' is no usable selection, both become 0.
            Dim idx As Integer = ComboBoxExEigentuemer.SelectedValue
            Verordnung.Eigentuemer = idx
            __Eigentuemr = idx
        Catch ex As Exception
            Verordnung.Eigentuemer = 0
            __Eigentuemr = 0
        End Try
        ' The CheckState enum value is stored: Unchecked gives 0, Checked 1 and Indeterminate 2.
        Verordnung.Zuzahlungsbefreit = CUInt(CheckBoxGebFrei.CheckState)
        ' A fixed accident date is written for every record. The string is parsed with the current
        ' culture.
        Verordnung.Unfalltag = CDate("01.01.1970")
        Return Verordnung
    End Function
    Private Sub TextBoxXPatientName_ButtonCustomClick(ByVal sender As System.Object,
                                                      ByVal e As System.EventArgs) _
            Handles TextBoxXPatientName.ButtonCustomClick
        Dim var As Boolean
        ' GetResult is read right after the dialog closes, but the index is used only when
        ' resultValid is true.
        FormPatientSelectOnly.ShowDialog()
        Dim idx As Integer = FormPatientSelectOnly.GetResult()
        If FormPatientSelectOnly.resultValid Then
            ' The return value is the patient's exemption flag, and False when the patient is not
            ' found. The not-found case therefore ticks "pflichtig".
            var = LoadPatientDataIntoDetail(idx)
            If var = True Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True
            End If
        End If
    End Sub


    Private Sub TextBox_ArztNr_ButtonCustomClick(ByVal sender As System.Object,
                                                 ByVal e As System.EventArgs) _
            Handles TextBox_ArztNr.ButtonCustomClick

        ' A doctor is loaded only when the selection dialog reports a valid result. Cancelling
        ' leaves the current doctor in place.
        FormArtztSelectOnly.ShowDialog()
        Dim idx As Integer = FormArtztSelectOnly.GetResult()

        If FormArtztSelectOnly.resultValid Then
            LoadArztDataIntoDetail(idx)
        End If

    End Sub

    ''' <summary>
    ''' Marks the active appointment row as attended: the grid shows green "wahrgenommen", category
    ''' 2 is stored for it and billing is recalculated. Category 2 is the code the grid loader also
    ''' shows as "wahrgenommen".
    ''' </summary>
    Private Sub GridButtonEventW()
        Dim ct As Integer = SuperGrid.getActiveRowIdx(SuperGridControlTermine)
        ' The IDX cell content is converted implicitly to Integer. A non-numeric cell throws
        ' before any change is made.
        Dim termin_idx As Integer = SuperGrid.getCellContent(SuperGridControlTermine, ct, "IDX")
        SuperGrid.setCellContent(SuperGridControlTermine, ct, "Status", "wahrgenommen")
        SuperGrid.setCellForeColor(SuperGridControlTermine, ct, "Status", Color.Green)
        SQL.UpdateTerminKategorie(termin_idx, 2)
        taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
    End Sub


    Private Sub GridButtonEvent()
        ' termineFestlegen works on the appointment grid using the form's type and the first
        ' position's service code. Billing is recalculated only when it reports True.
        Dim res As Boolean = termineFestlegen(SuperGridControlTermine, __HMVTyp, TextBoxLeistung1.Text)
        If res = True Then
            taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the appointment grid from the records for Behandlungs_IDX. Each record has its date
    ''' in field 0, category in 1, appointment index in 2 and employee index in 3.
    ''' </summary>
    Private Sub LoadTermineIntoDetailGrid(ByVal Behandlungs_IDX As Integer)
        Dim field() As String
        Dim ct As Integer = 0
        Dim str As String = ""
        ' The grid must start empty because the row index ct is used both for the new row and for
        ' the record.
        SuperGrid.deleteAllRows(SuperGridControlTermine)
        Try
            Dim Termine(,) As String
            Termine = SQL.LoadTermineFuerPrimaeresHM(Behandlungs_IDX)
            Dim cnt As Integer = SQL.getAnzahlDatensaetze(Termine)
            For ct = 0 To cnt - 1
                ' The row is added before its record is read, with button texts "festlegen" and
                ' "W" in the last two columns. A failure later in the iteration leaves this row in
                ' place with blank cells.
                SuperGridControlTermine.PrimaryGrid.Rows.Add(New GridRow(New Object() {"", "", "", "", "", "festlegen", "W"}))
                field = SQL.getDatensatz(Termine, ct)
                Dim Name As String = SQL.user.LoadNameForUser(tools.saveCastToInteger(field(3)))
                If field(0) <> "" Then 'datum einfügen
                    Dim zs As Boolean = False
                    ' The exemption shown is worked out per appointment date from the birth date,
                    ' the patient's exemption flag and the exempt-from date.
                    If SQL.zuzahlung.isZuzahlStatusBefreitTermingenau(__GebDatum, __FreiPatient, __BefreitAb.ToShortDateString, field(0), zs) = True Then
                        str = " zuzahlungsbefreit"
                    Else
                        str = " zuzahlungspflichtig"
                    End If
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "IDX", field(2))
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Termin", field(0))
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Mittarbeiter", Name)
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Zuzahlung", str)
                Else
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "IDX", field(2))
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Termin", "nicht vergeben")
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Mittarbeiter", "---")
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Zuzahlung", "---")
                End If
                ' Categories map to status text: 1 gives red "versäumt", 2 gives green
                ' "wahrgenommen" and 6 gives "---". Any other category leaves the Status cell
                ' empty.
                If field(1) = 1.ToString Then
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Status", "versäumt")
                    SuperGrid.setCellForeColor(SuperGridControlTermine, ct, "Status", Color.Red)
                End If
                If field(1) = 2.ToString Then
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Status", "wahrgenommen")
                    SuperGrid.setCellForeColor(SuperGridControlTermine, ct, "Status", Color.Green)
                End If
                If field(1) = 6.ToString Then 'festgelegt 
                    SuperGrid.setCellContent(SuperGridControlTermine, ct, "Status", "---")
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stores the owner index and selects the combo item whose BenutzerRow.lfdnr matches it. An
    ''' index of 0 leaves the combo selection unchanged.
    ''' </summary>
    Private Sub LoadEigentuemerIntoDetail(ByVal eigentuemerID As Integer)

        __Eigentuemr = eigentuemerID

        If __Eigentuemr <> 0 Then

            ' Every item is checked with no early exit, so with duplicate lfdnr values the last
            ' one ends up selected. With no match, the previous selection stays.
            For i1 As Integer = 0 To ComboBoxExEigentuemer.Items.Count - 1
                Dim vw As System.Data.DataRowView
                vw = ComboBoxExEigentuemer.Items.Item(i1)
                Dim drv As DataSet1.BenutzerRow
                drv = vw.Row
                If drv.lfdnr = eigentuemerID Then
                    ComboBoxExEigentuemer.SelectedItem = ComboBoxExEigentuemer.Items(i1)
                End If
            Next

        End If
    End Sub


    Private Function LoadPatientDataIntoDetail(ByVal patientID As Integer) As Boolean
        Dim field() As String

        ' The insurer is looked up by the IK in field 12 before the not-found check below.
        field = SQL.LoadPatientEverythingFromID(patientID)
        Dim field1() As String = SQL.LoadKasseDataFromIK(field(12))

        ' A missing surname field is taken as "patient not found". In that case no index is set
        ' and the name box is turned red.
        If field(0) Is Nothing Then
            TextBoxXPatientName.Text = "Patient nicht gefunden!"
            TextBoxXPatientName.ForeColor = Color.Red
            Return False
        Else
            __PatientIDX = patientID
            __GebDatum = field(4)
            __FreiPatient = saveCastToBoolean(field(11))

            ' The exempt-from date is read only for exempt patients. If the conversion fails, the
            ' previous value of __BefreitAb stays.
            If __FreiPatient Then
                Try
                    __BefreitAb = saveCastToDateTime(field(26))
                Catch ex As Exception
                End Try
            End If

            TextBoxXPatientName.Text = field(2)
            TextBoxXPatientName.ResetForeColor()
            TextBoxPatientVorname.Text = field(3)
            ' Keeps only the first ten characters, the date part of a date-time string. A shorter
            ' value throws.
            TextBox_GebDatum.Text = field(4).Substring(0, 10)
            TextBox_VersNr.Text = field(14)
            TextBoxKasseIK.Text = field(12)
            TextBox_Status.Text = field(10)
            TextBox_Kasse.Text = field1(1)

            ' The hint appears when the patient's current exemption differs from the one stored on
            ' the prescription, and is removed when they agree.
            If saveCastToBoolean(field(11)) <> __FreiVerordnung Then
                SetHinweisText(Idx_ZuzahlungsstatusGeaendert)
            Else
                RemoveHinweisText(Idx_ZuzahlungsstatusGeaendert)
            End If
            Return saveCastToBoolean(field(11))
        End If
    End Function

    Private Sub LoadArztDataIntoDetail(ByVal arztID As Integer)
        Dim arztdata As String()
        ' The doctor index is stored before the name (field 2) and the doctor number (field 4) are
        ' shown.
        arztdata = SQL.LoadArztFromID(arztID)
        __ArztIDX = arztID
        TextBox_ArztName.Text = arztdata(2)
        TextBox_ArztNr.Text = arztdata(4)

    End Sub

    Private Sub LoadHeilmittelDataIntoDetail(ByVal VerordnungIDX As Integer)
        '  Schritt 3 Die Heilmittelinformation
        __VerordnungIDX = VerordnungIDX
        ' Each remedy row carries its index in field 0 and its type code in field 8. The type
        ' selects the slot, with the same mapping copyHeilmitteldataIntoStruct uses for n 1 to 6.
        Dim Heilmittel(,) As String = SQL.GetHeilmittelData(VerordnungIDX)
        Dim zeilen As Integer

        ' zeilen is the last record index, so with no records it is -1 and the loop body never
        ' runs.
        zeilen = SQL.getAnzahlDatensaetze(Heilmittel) - 1
        For ct = 0 To zeilen
            Dim field() As String = SQL.getDatensatz(Heilmittel, ct)
            ' Only slots whose type appears get their __HeilmittelIDX_* field overwritten. Two
            ' rows of one type leave the later row's data in the slot.
            If field(8) = 0.ToString Then
                __HeilmittelIDX_1 = Convert.ToInt32(field(0))
                TextBoxHeilmittelMenge1.Text = field(2)
                TextBoxLeistung1.Text = field(3)
                TextBoxHeilmittelBeschreibung1.Text = field(4)
                TextBoxEPreis1.Text = field(5)
                TextBoxGPreis1.Text = field(6)
                TextBoxZuzahlg1.Text = field(7)      'Zuzahlung
            End If
            If field(8) = 1.ToString Then
                __HeilmittelIDX_2 = Convert.ToInt32(field(0))
                TextBoxHeilmittelMenge2.Text = field(2)
                TextBoxLeistung2.Text = field(3)
                TextBoxHeilmittelBeschreibung2.Text = field(4)
                TextBoxEPreis2.Text = field(5)
                TextBoxGPreis2.Text = field(6)
                TextBoxZuzahlg2.Text = field(7)      'Zuzahlung
            End If
            If field(8) = 2.ToString Then
                __HeilmittelIDX_Hausbesuch = Convert.ToInt32(field(0))
                TextBoxMengeHausbesuch.Text = field(2)
                TextBoxLeistungHausbesuch.Text = field(3)
                TextBoxBeschrHausbesuch.Text = field(4)
                TextBoxEPreisHausbesuch.Text = field(5)
                TextBoxGPreisHausbesuch.Text = field(6)
                TextBoxZuzahlHausbesuch.Text = field(7)      'Zuzahlung
            End If
            If field(8) = 3.ToString Then
                __HeilmittelIDX_Hausbesuch2 = Convert.ToInt32(field(0))
                TextBoxMengeHausbesuch2.Text = field(2)
                TextBoxLeistungHausbesuch2.Text = field(3)
                TextBoxBeschrHausbesuch2.Text = field(4)
                TextBoxEPreisHausbesuch2.Text = field(5)
                TextBoxGPreisHausbesuch2.Text = field(6)
                TextBoxZuzahlHausbesuch2.Text = field(7)      'Zuzahlung
            End If
            If field(8) = 4.ToString Then
                __HeilmittelIDX_Verwaltung = Convert.ToInt32(field(0))
                TextBoxMengeVerwaltung.Text = field(2)
                TextBoxLeistungVerwaltung.Text = field(3)
                TextBoxBeschrVerwaltung.Text = field(4)
                TextBoxEPreisVerwaltung.Text = field(5)
                TextBoxGPreisVerwaltung.Text = field(6)
                TextBoxZuzahlgVerwaltung.Text = field(7)      'Zuzahlung
            End If
            If field(8) = 5.ToString Then
                __HeilmittelIDX_3 = Convert.ToInt32(field(0))
                TextBoxHeilmittelMenge3.Text = field(2)
                TextBoxLeistung3.Text = field(3)
                TextBoxHeilmittelBeschreibung3.Text = field(4)
                TextBoxEPreis3.Text = field(5)
                TextBoxGPreis3.Text = field(6)
                TextBoxZuzahlg3.Text = field(7)      'Zuzahlung
            End If
        Next
    End Sub

    Private Sub LoadTermineIntoDetail(ByVal Behandlungs_IDX As Integer)
        ' Appointments are shown only in the detail grid, so this passes the treatment index
        ' straight to the grid loader.
        LoadTermineIntoDetailGrid(Behandlungs_IDX)
    End Sub
End Class
