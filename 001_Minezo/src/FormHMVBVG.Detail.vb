' Shows and reads the detail panel for prescriptions flagged as accident (Unfall) and BVG cases.
' Selecting a row in the main grid loads patient, doctor, owner, remedy lines and appointments
' into the controls, and the copy functions turn those controls back into sTermin, sHeilmittel and
' sVerordnung structures for saving. The patient and doctor selector events and dialogs call the
' same loaders, which also set form fields such as PatientIDX, __ArztIDX, __GebDatum,
' __FreiPatient and __BefreitAb that later copy and appointment code read. The appointment grid
' computes its co-payment column from those patient fields, so the patient must be loaded first.
' Toolbar handlers switch between viewing and editing, start a new prescription, cancel edits by
' reloading the active grid row, and delete the selected prescriptions.
Option Explicit On
Imports TXTextControl
Imports Minezo.HMVSql
Imports sql.SQL
Imports Jalnevan
Imports Jalnevan.StaticText
Imports tools.SuperGrid
Imports tools.tools
Imports Jalnevan.HMVTools
Imports Jalnevan.vKassenabrechnung
Imports Jalnevan.DK302
Imports Jalnevan.UserMessage
Imports System.Drawing
Imports Jalnevan.Logfile
Imports Jalnevan.ExTextControl
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class FormHMVBVG
    Inherits DevComponents.DotNetBar.Office2007Form



    ''' <summary>
    ''' Builds an appointment record with no date or time yet for the given remedy index. The
    ''' patient text goes into Bemerkung, and therapist and patient come from __MittarbeiterIDX and
    ''' PatientIDX, so the patient must already be loaded.
    ''' </summary>
    Private Function copyTermindataIntoStruct(ByVal Heilmittel_IDX As Integer, ByVal Patient As String) As HMVSql.sTermin
        Dim cTermin As HMVSql.sTermin
        cTermin.Therapeut = __MittarbeiterIDX
        cTermin.Datum = Nothing
        cTermin.Uhrzeit = Nothing
        cTermin.Behandlung_IDX = Heilmittel_IDX
        ' Behandlung_2 is a string field here and gets the text "False", not a Boolean.
        cTermin.Behandlung_2 = "False"
        cTermin.Bemerkung = Patient
        cTermin.Zugeordnet = True
        cTermin.Patient = PatientIDX
        cTermin.Subject = ""
        cTermin.Text = ""
        cTermin.kategorie = 6 'noch nicht festgelegt
        cTermin.HMVTyp = __iHMVTyp
        Return cTermin
    End Function

    ''' <summary>
    ''' Reads one of the four remedy rows from the detail text boxes. n selects the row and fixes
    ''' HMType: 1 gives 0 (first remedy), 2 gives 1 (second remedy), 3 gives 2 (first house visit),
    ''' 4 gives 3 (second house visit). Any other n returns a structure with only Behandlung_IDX
    ''' set.
    ''' </summary>
    Private Function copyHeilmitteldataIntoStruct(ByVal n As Integer, ByVal Behandlung_IDX As Integer) As HMVSql.sHeilmittel
        Dim Heilmittel As HMVSql.sHeilmittel
        Heilmittel = New HMVSql.sHeilmittel
        With Heilmittel
            .Behandlung_IDX = Behandlung_IDX
            If n = 1 Then
                ' A conversion error stops the block at the first bad box and is swallowed. Fields
                ' read before it keep their values and later ones stay at their defaults. For
                ' example, an empty EPreis box leaves Anzahl, Leistung and Beschreibung filled,
                ' while the prices and Zuzahlg stay 0.
                Try
                    .Anzahl = Convert.ToInt32(Me.TextBoxHeilmittelMenge1.Text)
                    .Leistung = TextBoxLeistung1.Text
                    .Beschreibung = Me.TextBoxHeilmittelBeschreibung1.Text
                    .EPreis = Convert.ToDouble(Me.TextBoxEPreis1.Text)
                    .GPreis = Convert.ToDouble(Me.TextBoxGPreis1.Text)
                    .Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlg1.Text)
                    .HMType = 0
                Catch ex As Exception

                End Try
            End If

            ' Unlike the first row, HMType is set before the Try, so it survives a parse error.
            ' For the first row, the default 0 already equals the intended value.
            If n = 2 Then
                .HMType = 1
                Try
                    .Anzahl = Convert.ToInt32(Me.TextBoxHeilmittelMenge2.Text)
                    .Leistung = TextBoxLeistung2.Text
                    .Beschreibung = Me.TextBoxHeilmittelBeschreibung2.Text
                    .EPreis = Convert.ToDouble(Me.TextBoxEPreis2.Text)
                    .GPreis = Convert.ToDouble(Me.TextBoxGPreis2.Text)
                    .Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlg2.Text)
                Catch ex As Exception

                End Try
            End If

            If n = 3 Then
                .HMType = 2
                Try
                    .Anzahl = Convert.ToInt32(Me.TextBoxMengeHausbesuch.Text)
                    .Leistung = TextBoxLeistungHausbesuch.Text
                    .Beschreibung = Me.TextBoxBeschrHausbesuch.Text
                    .EPreis = Convert.ToDouble(Me.TextBoxEPreisHausbesuch.Text)
                    .GPreis = Convert.ToDouble(Me.TextBoxGPreisHausbesuch.Text)
                    .Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlHausbesuch.Text)
                Catch ex As Exception

                End Try
            End If

            If n = 4 Then
                .HMType = 3
                Try
                    .Anzahl = Convert.ToInt32(Me.TextBoxMengeHausbesuch2.Text)
                    .Leistung = TextBoxLeistungHausbesuch2.Text
                    .Beschreibung = Me.TextBoxBeschrHausbesuch2.Text
                    .EPreis = Convert.ToDouble(Me.TextBoxEPreisHausbesuch2.Text)
                    .GPreis = Convert.ToDouble(Me.TextBoxGPreisHausbesuch2.Text)
                    .Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlHausbesuch2.Text)
                Catch ex As Exception

                End Try
            End If
        End With
        Return Heilmittel
    End Function

    ''' <summary>
    ''' Collects the prescription header. Only patient, doctor, the two dates, diagnosis, remark,
    ''' insurer IK, accident day, owner and the exemption state come from the form. Every other
    ''' field is fixed to empty, 0 or False, except Unfall and BVG, which are always True. Patient
    ''' and doctor come from PatientIDX and __ArztIDX, which the loaders set.
    ''' </summary>
    Private Function copyVerordnungsdataIntoStruct() As HMVSql.sVerordnung
        Dim cVerordnung As HMVSql.sVerordnung
        cVerordnung = New HMVSql.sVerordnung
        With cVerordnung
            .Patient = PatientIDX
            .Arzt = __ArztIDX
            .Rezept_Datum = Me.TextBoxRezeptDatum.Text
            .Rezept_Link = ""
            .Soziale_Einrichtung = False
            .Arztbericht = False
            .Arztbericht_Link = ""
            .Indikationsschluessel = ""
            .ICD = ""
            .Diagnose = Me.TextBoxDiagnose.Text
            .Hausbesuch = False
            .Hausbesuch_Schl = ""
            .Bemerkung = Me.TextBoxBemerkung.Text
            .Anzahl = 0
            .Entfernung = 0
            .Befund = ""
            .Behandl_1_Schl = ""
            .Behandl_2_Schl = ""
            .freigegeben = False
            .abgerechnet = False
            .selbstzahler = False
            .auserhalbRegelfall = False
            .Behandlungsbegin = Me.TextBoxBehandlungsbegin.Text
            .Gruppentherapie = False
            .Unfall = True
            .BVG = True
            .HMVTyp = __iHMVTyp
            .IKUnfallverstraeger = TextBoxXSelectBG.Text
            .Unfalltag = DateTimeInputUnfalltag.Text
            Try
                ' If converting the owner combo's selected value throws, the owner falls back to
                ' 0. In both cases the value is mirrored into __Eigentuemr.
                Dim preisID As Integer = CInt(ComboBoxExEigentuemer.SelectedValue)
                .Eigentuemer = preisID
                __Eigentuemr = preisID
            Catch ex As Exception
                .Eigentuemer = 0
                __Eigentuemr = 0
            End Try

            .Zuzahlungsbefreit = CheckBoxGebFrei.CheckState
        End With

        Return cVerordnung
    End Function


    ''' <summary>
    ''' Fires when the patient selector confirms a name; the event args carry the patient index. The
    ''' loader's Boolean result is compared with "True". Exempt patients tick the exempt box and all
    ''' others, including IDs that are not found, tick the liable box, so the two boxes always end
    ''' up opposite.
    ''' </summary>
    Private Sub NameValid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcPatientSelector1.NameValid
        Dim PatientID As Integer = DirectCast(e, UCPatientSelectorEventArgs).idx

        If LoadPatientDataIntoDetail(PatientID) = "True" Then
            CheckBoxGebFrei.Checked = True
            CheckBoxGebPflichtig.Checked = False
        Else
            CheckBoxGebFrei.Checked = False
            CheckBoxGebPflichtig.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Fires when the doctor selector confirms a name and loads that doctor by the index in the
    ''' event args.
    ''' </summary>
    Private Sub ArztNameValid(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UcArztSelector1.NameValid
        Dim arztID As Integer = DirectCast(e, UCAerzteSelectorEventArgs).idx
        LoadArztDataIntoDetail(arztID)
    End Sub

    ''' <summary>
    ''' Public counterpart of NameValid for a known patient ID. It uses the same checkbox rule and
    ''' is also used by the picker dialog below.
    ''' </summary>
    Public Sub preloadPatient(ByVal patientID As Integer)
        If LoadPatientDataIntoDetail(patientID) = "True" Then
            CheckBoxGebFrei.Checked = True
            CheckBoxGebPflichtig.Checked = False
        Else
            CheckBoxGebFrei.Checked = False
            CheckBoxGebPflichtig.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the modal patient picker. Its result is used only when resultValid is set, so
    ''' cancelling keeps the current patient.
    ''' </summary>
    Private Sub PatientCustomButtonClick(sender As Object, e As EventArgs) Handles UcPatientSelector1.ButtonCustomClick

        FormPatientSelectOnly.ShowDialog()
        Dim patientResult As Integer = FormPatientSelectOnly.GetResult()
        If FormPatientSelectOnly.resultValid Then
            preloadPatient(patientResult)
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the patient picker, for the doctor. An invalid result leaves the loaded doctor
    ''' and __ArztIDX untouched.
    ''' </summary>
    Private Sub ArztCustomButtonClick(sender As Object, e As EventArgs) Handles UcArztSelector1.ButtonCustomClick

        FormArtztSelectOnly.ShowDialog()
        Dim arztResult As Integer = FormArtztSelectOnly.GetResult()
        If FormArtztSelectOnly.resultValid Then
            LoadArztDataIntoDetail(arztResult)
        End If

    End Sub

    ''' <summary>
    ''' Marks the appointment in the active row of the appointment grid as attended. The Status cell
    ''' turns green and shows "wahrgenommen", then category 2 is written for that appointment's IDX.
    ''' </summary>
    Private Sub GridButtonEventW()
        Dim iRow As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControlTermine)

        Dim t_IDX As Integer = getCellContent(SuperGridControlTermine, iRow, "IDX")


        tools.SuperGrid.setCellContent(SuperGridControlTermine, iRow, "Status", "wahrgenommen")
        tools.SuperGrid.setCellForeColor(SuperGridControlTermine, iRow, "Status", Drawing.Color.Green)

        sql.UpdateTerminKategorie(t_IDX, 2)
    End Sub

    ''' <summary>
    ''' Passes the appointment grid, the form's __HMVTyp and the first remedy's service code to the
    ''' shared scheduling helper.
    ''' </summary>
    Private Sub GridButtonEventTerminFestlegen()
        HMVTools.termineFestlegen(SuperGridControlTermine, __HMVTyp, TextBoxLeistung1.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds the appointment grid from scratch for one prescription. The fields used from each
    ''' record are data(0) date, data(1) status, data(2) appointment IDX and data(3) staff user ID.
    ''' </summary>
    Private Sub LoadTermineIntoDetailGrid(ByVal Behandlungs_IDX As Integer)
        Dim cEintrage(,) As String
        Dim i As Integer = 0
        Dim strZuzahlung As String = ""

        ' The grid is cleared first, so the row just added for record i is grid row i, which the
        ' index-based setCellContent calls below rely on.
        deleteAllRows(SuperGridControlTermine)
        ' Any exception ends the fill silently and keeps the rows added so far.
        Try
            cEintrage = LoadTermineFuerPrimaeresHM(Behandlungs_IDX)

            For i = 0 To getAnzahlDatensaetze(cEintrage) - 1
                ' Each row starts with empty cells and the button captions "festlegen" and "W",
                ' which the scheduling and attended handlers above act on.
                SuperGridControlTermine.PrimaryGrid.Rows.Add(New GridRow("", "", "", "", "", "festlegen", "W"))
                Dim data() As String = getDatensatz(cEintrage, i)
                Dim Mitarbeitername As String = sql.user.LoadNameForUser(saveCastToInteger(data(3)))
                ' A scheduled appointment gets its co-payment state for its own date. That state
                ' is worked out from __GebDatum, __FreiPatient and __BefreitAb, set by
                ' LoadPatientDataIntoDetail. An unscheduled one shows "nicht vergeben" and dashes.
                If data(0) <> "" Then
                    Dim zb As Boolean
                    If (sql.zuzahlung.isZuzahlStatusBefreitTermingenau(__GebDatum, __FreiPatient, __BefreitAb.ToShortDateString(), data(0), zb)) Then
                        strZuzahlung = " zuzahlungsbefreit"
                    Else
                        strZuzahlung = " zuzahlungspflichtig"
                    End If
                    setCellContent(SuperGridControlTermine, i, "IDX", data(2))
                    setCellContent(SuperGridControlTermine, i, "Termin", data(0))
                    setCellContent(SuperGridControlTermine, i, "Mittarbeiter", Mitarbeitername)
                    setCellContent(SuperGridControlTermine, i, "Zuzahlung", strZuzahlung)
                Else
                    setCellContent(SuperGridControlTermine, i, "IDX", data(2))
                    setCellContent(SuperGridControlTermine, i, "Termin", "nicht vergeben")
                    setCellContent(SuperGridControlTermine, i, "Mittarbeiter", "---")
                    setCellContent(SuperGridControlTermine, i, "Zuzahlung", "---")
                End If

                ' The status text is compared with the enum member names. A status matching none
                ' of the three leaves the Status cell empty.
                If data(1) = SqlTerminStatus.TERMIN_MISSED.ToString() Then
                    setCellContent(SuperGridControlTermine, i, "Status", "versäumt")
                    setCellForeColor(SuperGridControlTermine, i, "Status", Drawing.Color.Red)
                End If

                If data(1) = SqlTerminStatus.TERMIN_DONE.ToString() Then
                    setCellContent(SuperGridControlTermine, i, "Status", "wahrgenommen")
                    setCellForeColor(SuperGridControlTermine, i, "Status", Drawing.Color.Green)

                End If

                If data(1) = SqlTerminStatus.TERMIN_ID_NONE.ToString() Then
                    setCellContent(SuperGridControlTermine, i, "Status", "---")
                End If

            Next i


        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Selects the owner entry whose BenutzerRow.lfdnr equals the ID. An ID of 0 or no match leaves
    ''' the combo as it was. The loop does not stop at a match, so the last matching item wins.
    ''' </summary>
    Private Sub LoadEigentuemerIntoDetail(ByVal eigentuemerID As Integer)
        __Eigentuemr = eigentuemerID
        If __Eigentuemr <> 0 Then
            For i = 0 To ComboBoxExEigentuemer.Items.Count - 1
                If CType(CType(ComboBoxExEigentuemer.Items(i), System.Data.DataRowView).Row, DataSet1.BenutzerRow).lfdnr = eigentuemerID Then
                    ComboBoxExEigentuemer.SelectedItem = ComboBoxExEigentuemer.Items(i)
                End If

            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads a patient into the selector and text boxes and sets the patient fields used by the
    ''' appointment grid and the copy functions. Returns the patient's exemption flag from data(11),
    ''' or False when the patient is not found.
    ''' </summary>
    Private Function LoadPatientDataIntoDetail(ByVal patientID As Integer) As Boolean
        Dim data() As String
        Dim kasse() As String

        data = LoadPatientEverythingFromID(patientID)
        kasse = LoadKasseDataFromIK(data(12))


        ' An empty first field means not found. Only the selector's surname changes, to an error
        ' text, and all other fields keep their previous patient.
        If data(0) Is Nothing Then
            UcPatientSelector1.Nachname = "Patient nicht gefunden!"
            Return False
        Else
            PatientIDX = patientID
            __GebDatum = CDate(data(4))
            __FreiPatient = saveCastToBoolean(data(11))
            ' The exemption start is read only for exempt patients. If that conversion throws,
            ' __BefreitAb keeps its previous value.
            If __FreiPatient Then
                Try
                    __BefreitAb = saveCastToDateTime(data(26))
                Catch ex As Exception

                End Try
            End If

            UcPatientSelector1.Nachname = data(2)
            UcPatientSelector1.Vorname = data(3)
            ' Keeps the first ten characters of the birth date text, so "01.02.1950 00:00:00"
            ' shows as "01.02.1950". The string must have at least ten characters.
            TextBox_GebDatum.Text = data(4).Substring(0, 10)
            TextBox_VersNr.Text = data(14)
            TextBoxKasseIK.Text = data(12)
            TextBox_Status.Text = data(10)
            TextBox_Kasse.Text = kasse(1)
            ' Compares the patient's current exemption with the flag stored on the prescription
            ' (__FreiVerordnung, set by copyGridDataIntoDetail before this call). A mismatch shows
            ' the status-changed hint, and a match removes it.
            If saveCastToBoolean(data(11)) <> __FreiVerordnung Then

                StaticText.SetHinweisText(StaticText.Idx_ZuzahlungsstatusGeaendert)

            Else
                StaticText.RemoveHinweisText(StaticText.Idx_ZuzahlungsstatusGeaendert)
            End If
            Return saveCastToBoolean(data(11))
        End If
    End Function

    ''' <summary>
    ''' Shows a doctor's surname and site number and sets __ArztIDX, which
    ''' copyVerordnungsdataIntoStruct later stores.
    ''' </summary>
    Public Sub LoadArztDataIntoDetail(ByVal arztID As Integer)
        Dim data() As String
        data = LoadArztFromID(arztID)
        __ArztIDX = arztID
        UcArztSelector1.Nachname = data(2)
        UcArztSelector1.BetrstaettenNr = data(12)
    End Sub


    ''' <summary>
    ''' Spreads the remedy records of a prescription over the four control groups by their type in
    ''' data(8), mirroring the HMType mapping in copyHeilmitteldataIntoStruct. Each record's ID is
    ''' kept in the matching HeilmittelIDX field. Records of other types are ignored, and groups
    ''' with no record keep their previous contents.
    ''' </summary>
    Private Sub LoadHeilmittelDataIntoDetail(ByVal VerordnungIDX As Integer)
        Dim data() As String
        Dim cEintrage(,) As String
        Me.VerordnungIDX = VerordnungIDX
        cEintrage = GetHeilmittelData(VerordnungIDX)
        Dim i As Integer = 0
        For i = 0 To getAnzahlDatensaetze(cEintrage) - 1
            data = getDatensatz(cEintrage, i)
            If data(8) = "0" Then
                HeilmittelIDX_1 = Convert.ToInt32(data(0))
                TextBoxHeilmittelMenge1.Text = data(2)
                TextBoxLeistung1.Text = data(3)
                TextBoxHeilmittelBeschreibung1.Text = data(4)
                TextBoxEPreis1.Text = data(5)
                TextBoxGPreis1.Text = data(6)
                TextBoxZuzahlg1.Text = data(7)
            End If
            If data(8) = "1" Then
                HeilmittelIDX_2 = Convert.ToInt32(data(0))
                TextBoxHeilmittelMenge2.Text = data(2)
                TextBoxLeistung2.Text = data(3)
                TextBoxHeilmittelBeschreibung2.Text = data(4)
                TextBoxEPreis2.Text = data(5)
                TextBoxGPreis2.Text = data(6)
                TextBoxZuzahlg2.Text = data(7)
            End If

            If data(8) = "2" Then
                HeilmittelIDX_Hausbesuch = Convert.ToInt32(data(0))
                TextBoxMengeHausbesuch.Text = data(2)
                TextBoxLeistungHausbesuch.Text = data(3)
                TextBoxBeschrHausbesuch.Text = data(4)
                TextBoxEPreisHausbesuch.Text = data(5)
                TextBoxGPreisHausbesuch.Text = data(6)
                TextBoxZuzahlHausbesuch.Text = data(7)
            End If
            If data(8) = "3" Then
                HeilmittelIDX_Hausbesuch2 = Convert.ToInt32(data(0))
                TextBoxMengeHausbesuch2.Text = data(2)
                TextBoxLeistungHausbesuch2.Text = data(3)
                TextBoxBeschrHausbesuch2.Text = data(4)
                TextBoxEPreisHausbesuch2.Text = data(5)
                TextBoxGPreisHausbesuch2.Text = data(6)
                TextBoxZuzahlHausbesuch2.Text = data(7)
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Thin wrapper so detail loading has a single entry point for appointments.
    ''' </summary>
    Private Sub LoadTermineIntoDetail(ByVal Behandlungs_IDX As Integer)
        LoadTermineIntoDetailGrid(Behandlungs_IDX)
    End Sub
    ''' <summary>
    ''' Loads the prescription in row gridRow of the main grid into the whole detail panel and does
    ''' nothing when the grid is empty. Columns used: 0 prescription, 1 patient, 2 doctor, 3
    ''' prescription date, 7 report, 10 diagnosis, 26 treatment start, 31 owner, 32 exemption, 33
    ''' insurer IK, 34 remark.
    ''' </summary>
    Private Sub copyGridDataIntoDetail(ByVal gridRow As Integer)
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            Dim iVerordnungIDX, iPatientIDX, iArztIDX, iEigentuemerIDX As Integer
            Dim dRezeptDatum, dBehandlungsbeginn As Date
            iVerordnungIDX = getCellContent(SuperGridControl1, gridRow, 0)
            iPatientIDX = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 1))
            ' The prescription's exemption flag is stored before the patient is loaded, because
            ' the patient loader compares against it. The checkboxes here follow the prescription,
            ' not the patient's current state.
            Dim frei As Boolean = getCellContent(SuperGridControl1, gridRow, 32)
            __FreiVerordnung = frei

            If frei Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True

            End If

            LoadPatientDataIntoDetail(iPatientIDX)
            iArztIDX = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 2))
            LoadArztDataIntoDetail(iArztIDX)

            ' An empty or unparseable owner column gives 0, which leaves the owner combo
            ' unchanged.
            Try
                iEigentuemerIDX = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 31))
            Catch ex As Exception
                iEigentuemerIDX = 0
            End Try

            LoadEigentuemerIntoDetail(iEigentuemerIDX)

            ' Columns 3 and 26 must hold dates Date.Parse accepts; a parse error here is not
            ' caught.
            dRezeptDatum = Date.Parse(CStr(getCellContent(SuperGridControl1, gridRow, 3)))
            TextBoxRezeptDatum.Value = dRezeptDatum

            dBehandlungsbeginn = Date.Parse(CStr(getCellContent(SuperGridControl1, gridRow, 26)))
            TextBoxBehandlungsbegin.Value = dBehandlungsbeginn
            TextBoxDiagnose.Text = getCellContent(SuperGridControl1, gridRow, 10)
            TextBoxArztbericht.Text = getCellContent(SuperGridControl1, gridRow, 7)

            ' An empty report text decides whether the report label and button offer to create or
            ' to change a therapy report.
            If TextBoxArztbericht.Text = "" Then
                LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
            Else
                LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
            End If

            TextBoxXSelectBG.Text = getCellContent(SuperGridControl1, gridRow, 33)
            TextBoxBemerkung.Text = getCellContent(SuperGridControl1, gridRow, 34)


            ' Remedies and appointments are loaded after the patient, so the appointment
            ' co-payment check sees this patient's data. A Code 128 barcode is then drawn from the
            ' prescription ID.
            LoadHeilmittelDataIntoDetail(iVerordnungIDX)

            LoadTermineIntoDetail(iVerordnungIDX)

            createBarcode128(iVerordnungIDX.ToString())


        End If


    End Sub

    ''' <summary>
    ''' After confirmation, deletes every selected prescription: each row is purged from the grid
    ''' and its ID from column 0 is deleted in the database together with its appointments.
    ''' </summary>
    Private Sub ToolStripButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLoeschen1.Click
        If Jalnevan.UserMessageYesNo("Wollen Sie die Verordnung inclusieve aller Behandlungstermine die mit dieser Verordnung verknüpft sind löschen?", "Löschbestätigung") Then
            Dim IDX As Integer

            tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
            Dim GridSelectedRows As DevComponents.DotNetBar.SuperGrid.SelectedElementCollection = SuperGridControl1.GetSelectedRows()
            For v = 0 To GridSelectedRows.Count - 1
                Dim row As GridRow = GridSelectedRows(v)
                Try
                    IDX = Convert.ToInt32(row.Cells(0).Value.ToString())
                Catch ex As Exception
                    logfile.log(ex.ToString(), "Convertierungsfehler in HMV18.vb. ToolStripButtonDelete_Click")
                End Try

                row.IsDeleted = True
                row.PurgeDeletedRows()
                HMVSql.DeleteVerordnungFromDB(IDX)
            Next
            ' Afterwards the detail panel is cleared and deleting is disabled until another
            ' selection enables it.
            clearAllTextBoxes()
            ToolStripButtonLoeschen1.Enabled = False
        End If

    End Sub

    Public Sub setVDatum(d As Date)
        TextBoxRezeptDatum.Value = d

    End Sub

    ''' <summary>
    ''' Enters new-prescription mode. The grid is disabled so a row selection cannot overwrite the
    ''' form, save and cancel are enabled, and the fields are cleared and made editable.
    ''' </summary>
    Public Sub createNew()
        _NeueVerordnung = True
        ToolStripButtonSpeichern1.Enabled = True
        SuperGridControl1.Enabled = False
        ToolStripButtonNeueVerordnung1.Enabled = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = True
        clearAllTextBoxes()
        enableEdit()

    End Sub

    Private Sub ToolStripButtonNeueVerordnung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNeueVerordnung1.Click
        createNew()
    End Sub

    ''' <summary>
    ''' Leaves both new and edit mode and re-enables the grid. The active row is reloaded so unsaved
    ''' edits in the detail panel are discarded.
    ''' </summary>
    Private Sub ToolStripButtonAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBearbeitenAbbrechen1.Click
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        SuperGridControl1.Enabled = True
        ToolStripButtonNeueVerordnung1.Enabled = True
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        disableEdit()
        Dim rowIDX As Integer
        rowIDX = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        copyGridDataIntoDetail(rowIDX)
    End Sub
End Class
