' Supports the detail view of a prescription form. It clears the controls, loads patient, doctor,
' owner, remedy and appointment data from the sql layer into them, and copies control values back
' into HMVSql structures for saving. The load methods set form-level fields such as __PatientIDX,
' __ArztIDX, __VerordnungIDX, __Eigentuemr and the __HeilmittelIDX_* slots. The copy methods, the
' grid handlers and taxierung read those fields later. The patient must be loaded before the
' appointment grid, because the grid's co-payment text uses __GebDatum, __FreiPatient and
' __BefreitAb, which only the patient load sets.
Imports Minezo.HMV302
Imports Minezo.HMVSql
Imports sql
Imports tools
Imports import
Imports rtfSupport
Imports System.Windows.Forms.Keys
Imports Einzel302
Imports Multi302
Partial Public Class FormHMV18
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties every patient, doctor, remedy, price, home-visit, administration, travel-cost and
    ''' billing control, and unchecks all flags. It clears the barcode and removes all appointment
    ''' grid rows. Form-level index fields such as __PatientIDX and __VerordnungIDX are not touched,
    ''' so they keep the last loaded values until a load method overwrites them.
    ''' </summary>
    Private Sub clearAllTextBoxes()
        UcPatientSelector1.Nachname = ""
        UcPatientSelector1.Vorname = ""
        TextBox_Kasse.Text = ""
        TextBoxKasseIK.Text = ""
        TextBox_Status.Text = ""
        TextBox_VersNr.Text = ""
        TextBox_GebDatum.Text = ""
        CheckBoxGebPflichtig.Checked = False
        CheckBoxGebFrei.Checked = False
        CheckBoxUnfall.Checked = False
        CheckBoxBVG.Checked = False

        UcArztSelector1.Nachname = ""
        UcArztSelector1.BetrstaettenNr = ""

        TextBoxRezeptDatum.Text = ""
        TextBoxHeilmittelMenge1.Text = ""
        TextBoxHeilmittelMenge2.Text = ""
        TextBoxLeistung1.Text = ""
        TextBoxLeistung2.Text = ""
        TextBoxEPreis1.Text = ""
        TextBoxGPreis1.Text = ""
        TextBoxZuzahlg1.Text = ""
        TextBoxEPreis2.Text = ""
        TextBoxGPreis2.Text = ""
        TextBoxZuzahlg2.Text = ""
        TextBoxHeilmittelBeschreibung1.Text = ""
        TextBoxHeilmittelBeschreibung2.Text = ""
        TextBoxHeilmittelAnzahlWoche1.Text = ""
        TextBoxHeilmittelAnzahlWoche2.Text = ""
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
        TextBoxXICD10.Text = ""
        TextBoxXDiagnose.Text = ""
        TextBoxXBefund.Text = ""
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
        TextBoxXFaktorWegegeld.Text = ""
        TextBoxXKm.Text = ""
        TextBoxHeilmittelPos3.Text = ""
        TextBoxXFaktorHausbesuch1.Text = ""
        TextBoxXHausbesuch2.Text = ""
        TextBoxXIKLeistungserbringer.Text = ""
        TextBoxXfaktorHausbesuch2.Text = ""
        TextBoxArztbericht.Text = ""
        ' Puts the therapy report label and button back into their "no report yet / create report"
        ' wording, because clearing the text box alone would leave the texts of a previously
        ' loaded prescription.
        LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
        ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"


        ' Regenerates the barcode from an empty string so the previous prescription's barcode is
        ' no longer shown.
        createBarcode128("")
        SuperGrid.deleteAllRows(SuperGridControlTermine)

        TextBoxBemerkung.Text = ""
    End Sub


    ''' <summary>
    ''' Builds an unscheduled appointment for remedy Heilmittel_IDX. Date and time are Nothing, the
    ''' therapist comes from __MittarbeiterIDX, the patient from __PatientIDX, and the patient text
    ''' goes into Bemerkung. Category 6 is the value that LoadTermineIntoDetailGrid shows as status
    ''' "---", next to the "nicht vergeben" date text.
    ''' </summary>
    Private Function copyTermindataIntoStruct(ByVal Heilmittel_IDX As Integer, ByVal Patient As String) As HMVSql.sTermin
        Dim n As HMVSql.sTermin
        n.Therapeut = __MittarbeiterIDX
        n.Datum = Nothing
        n.Uhrzeit = Nothing
        n.Behandlung_IDX = Heilmittel_IDX
        ' CBool("False") evaluates to False.
        n.Behandlung_2 = CBool("False")
        n.Bemerkung = Patient
        n.Zugeordnet = True
        n.Patient = __PatientIDX
        n.Subject = ""
        n.Text = ""
        n.kategorie = 6
        n.HMVTyp = __iHMVTyp
        Return n
    End Function

    ''' <summary>
    ''' Builds a remedy record from one of five control rows chosen by n. 1 is first remedy (HMType
    ''' 0), 2 is second remedy (1), 3 is home visit (2), 4 is second home visit (3) and 5 is
    ''' administration (4). HMType is therefore always n minus 1, and it matches the column-8 codes
    ''' read by LoadHeilmittelDataIntoDetail. For any other n, only Behandlung_IDX is set.
    ''' </summary>
    Private Function copyHeilmitteldataIntoStruct(ByVal n As Integer, ByVal Behandlung_IDX As Integer) As HMVSql.sHeilmittel
        Dim Heilmittel As HMVSql.sHeilmittel
        Heilmittel = New HMVSql.sHeilmittel

        Heilmittel.Behandlung_IDX = Behandlung_IDX

        If (n = 1) Then
            Try
                Heilmittel.Anzahl = Convert.ToInt32(Me.TextBoxHeilmittelMenge1.Text)
                Heilmittel.Leistung = Me.TextBoxLeistung1.Text
                Heilmittel.Beschreibung = Me.TextBoxHeilmittelBeschreibung1.Text
                Heilmittel.EPreis = Convert.ToDouble(Me.TextBoxEPreis1.Text)
                Heilmittel.GPreis = Convert.ToDouble(Me.TextBoxGPreis1.Text)
                Heilmittel.Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlg1.Text)
                ' For n = 1, HMType is only assigned after all conversions succeed, so a parse
                ' failure leaves it at its default.
                Heilmittel.HMType = 0
            Catch e As Exception

            End Try
        End If
        If (n = 2) Then
            ' HMType is set before the Try in this and the later branches, so it survives a parse
            ' failure in the block below.
            Heilmittel.HMType = 1
            Try
                Heilmittel.Anzahl = Convert.ToInt32(Me.TextBoxHeilmittelMenge2.Text)
                Heilmittel.Leistung = Me.TextBoxLeistung2.Text
                Heilmittel.Beschreibung = Me.TextBoxHeilmittelBeschreibung2.Text
                Heilmittel.EPreis = Convert.ToDouble(Me.TextBoxEPreis2.Text)
                Heilmittel.GPreis = Convert.ToDouble(Me.TextBoxGPreis2.Text)
                Heilmittel.Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlg2.Text)
                Heilmittel.HMType = 1
            Catch e As Exception

            End Try
        End If

        If (n = 3) Then
            Heilmittel.HMType = 2
            Try
                Heilmittel.Anzahl = Convert.ToInt32(Me.TextBoxMengeHausbesuch.Text)
                Heilmittel.Leistung = Me.TextBoxLeistungHausbesuch.Text
                Heilmittel.Beschreibung = Me.TextBoxBeschrHausbesuch.Text
                Heilmittel.EPreis = Convert.ToDouble(Me.TextBoxEPreisHausbesuch.Text)
                Heilmittel.GPreis = Convert.ToDouble(Me.TextBoxGPreisHausbesuch.Text)
                Heilmittel.Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlHausbesuch.Text)
                Heilmittel.HMType = 2
            Catch e As Exception

            End Try
        End If
        If (n = 4) Then
            Heilmittel.HMType = 3
            Try
                Heilmittel.Anzahl = Convert.ToInt32(Me.TextBoxMengeHausbesuch2.Text)
                Heilmittel.Leistung = Me.TextBoxLeistungHausbesuch2.Text
                Heilmittel.Beschreibung = Me.TextBoxBeschrHausbesuch2.Text
                Heilmittel.EPreis = Convert.ToDouble(Me.TextBoxEPreisHausbesuch2.Text)
                Heilmittel.GPreis = Convert.ToDouble(Me.TextBoxGPreisHausbesuch2.Text)
                Heilmittel.Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlHausbesuch2.Text)
                Heilmittel.HMType = 3
            Catch e As Exception

            End Try
        End If
        If (n = 5) Then
            Heilmittel.HMType = 4
            Try
                Heilmittel.Anzahl = Convert.ToInt32(Me.TextBoxMengeVerwaltung.Text)
                Heilmittel.Leistung = Me.TextBoxLeistungVerwaltung.Text
                Heilmittel.Beschreibung = Me.TextBoxBeschrVerwaltung.Text
                Heilmittel.EPreis = Convert.ToDouble(Me.TextBoxEPreisVerwaltung.Text)
                Heilmittel.GPreis = Convert.ToDouble(Me.TextBoxGPreisVerwaltung.Text)
                Heilmittel.Zuzahlg = Convert.ToDouble(Me.TextBoxZuzahlgVerwaltung.Text)
                Heilmittel.HMType = 4
            Catch e As Exception

            End Try
        End If


        Return Heilmittel

    End Function

    ''' <summary>
    ''' Builds the prescription record from the controls and the loaded patient and doctor indices.
    ''' The two CDate calls for the prescription date and treatment start are outside any Try, so
    ''' empty or unparsable date text throws to the caller. As a side effect, the method also
    ''' updates the __Eigentuemr field from the owner combo box.
    ''' </summary>
    Private Function copyVerordnungsdataIntoStruct() As HMVSql.sVerordnung
        Dim Verordnung As HMVSql.sVerordnung
        Verordnung = New HMVSql.sVerordnung


        Verordnung.Patient = __PatientIDX
        Verordnung.Arzt = __ArztIDX
        Verordnung.Rezept_Datum = CDate(TextBoxRezeptDatum.Text)
        Verordnung.Rezept_Link = ""
        Verordnung.Soziale_Einrichtung = False
        Verordnung.Arztbericht = CheckBoxArztbericht.Checked
        Verordnung.Arztbericht_Link = ""

        Verordnung.Indikationsschluessel = TextBoxIndikationsschluessel.Text

        Verordnung.ICD = TextBoxXICD10.Text

        Verordnung.Diagnose = TextBoxXDiagnose.Text
        Verordnung.Hausbesuch = CheckBoxHausbesuch.Checked
        Verordnung.Hausbesuch_Schl = Me.TextBoxFahrtkostenSchluessel.Text
        Verordnung.Bemerkung = Me.TextBoxBemerkung.Text
        ' Travel-cost quantity and distance fall back to 0 when the text is not a whole number.
        ' For example, "" or "12,5" in TextBoxEntfernung gives Entfernung = 0.
        Try
            Verordnung.Anzahl = Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch ue As Exception

            Verordnung.Anzahl = 0
        End Try
        Try
            Verordnung.Entfernung = Convert.ToInt32(TextBoxEntfernung.Text)
        Catch ue As Exception
            Verordnung.Entfernung = 0
        End Try


        Verordnung.Erstverordnung = Me.ComboBoxErstFolgeVerordnung.Text

        Verordnung.Befund = TextBoxXBefund.Text

        Verordnung.Behandl_1_Schl = ""
        Verordnung.Behandl_2_Schl = ""
        Verordnung.freigegeben = False
        Verordnung.abgerechnet = False
        Verordnung.selbstzahler = False
        Verordnung.auserhalbRegelfall = Me.CheckBoxAusserhalbRegelfall.Checked

        Verordnung.Behandlungsbegin = CDate(Me.TextBoxBehandlungsbegin.Text)
        Verordnung.Gruppentherapie = Me.CheckBoxGruppentherapie.Checked
        Verordnung.Unfall = Me.CheckBoxUnfall.Checked
        Verordnung.BVG = Me.CheckBoxBVG.Checked
        Verordnung.HMVTyp = __iHMVTyp
        Try
            ' With no item selected, SelectedValue is Nothing and CInt yields 0. A value that
            ' cannot be converted throws and lands in the Catch, which also stores 0. An owner of
            ' 0 is the value LoadEigentuemerIntoDetail treats as "no owner".
            Dim id As Integer = CInt(Me.ComboBoxExEigentuemer.SelectedValue)
            Verordnung.Eigentuemer = id
            __Eigentuemr = id
        Catch e As Exception
            Verordnung.Eigentuemer = 0
            __Eigentuemr = 0
        End Try

        ' CBool of the CheckState maps Unchecked (0) to False and maps both Checked (1) and
        ' Indeterminate (2) to True.
        Verordnung.Zuzahlungsbefreit = CBool(Me.CheckBoxGebFrei.CheckState)
        ' Unfalltag always receives the date parsed from "01.01.1970", whatever CheckBoxUnfall
        ' holds. Since day and month are both 1, the result is the same in day-first and
        ' month-first cultures.
        Verordnung.Unfalltag = CDate("01.01.1970")
        Return Verordnung
    End Function

    ''' <summary>
    ''' Runs when the patient selector reports a valid name. It loads that patient and sets the
    ''' exempt or liable check boxes from the returned exemption flag. A patient who is not found
    ''' also returns False, so "liable" gets checked.
    ''' </summary>
    Private Sub NameValid(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcPatientSelector1.NameValid
        Dim patientID As Integer
        patientID = CType(e, UCPatientSelectorEventArgs).idx

        ' Comparing with CBool("True") is the same as testing the Boolean result directly.
        If (LoadPatientDataIntoDetail(patientID) = CBool("True")) Then
            Me.CheckBoxGebFrei.Checked = True
            Me.CheckBoxGebPflichtig.Checked = False
        Else
            Me.CheckBoxGebFrei.Checked = False
            Me.CheckBoxGebPflichtig.Checked = True
        End If
    End Sub
    Private Sub ArztNameValid(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcArztSelector1.NameValid
        Dim versID As Integer
        versID = CType(e, UCAerzteSelectorEventArgs).idx
        LoadArztDataIntoDetail(versID)
    End Sub


    ''' <summary>
    ''' Lets other code preselect a patient. It uses the same load and check-box logic as the
    ''' NameValid handler.
    ''' </summary>
    Public Sub preloadPatient(ByVal patientID As Integer)
        If (LoadPatientDataIntoDetail(patientID) = CBool("True")) Then
            Me.CheckBoxGebFrei.Checked = True
            Me.CheckBoxGebPflichtig.Checked = False
        Else
            Me.CheckBoxGebFrei.Checked = False
            Me.CheckBoxGebPflichtig.Checked = True
        End If

    End Sub


    ''' <summary>
    ''' Opens the patient picker modally. The id it returns is only used when the dialog reports a
    ''' valid result.
    ''' </summary>
    Private Sub PatientCustomButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcPatientSelector1.ButtonCustomClick
        Dim patientID As Integer
        FormPatientSelectOnly.ShowDialog()
        patientID = FormPatientSelectOnly.GetResult()
        If (CBool(FormPatientSelectOnly.resultValid)) Then
            Me.preloadPatient(patientID)
        End If
    End Sub

    ''' <summary>
    ''' Opens the doctor picker modally and loads the chosen doctor only when the dialog reports a
    ''' valid result.
    ''' </summary>
    Private Sub ArztCustomButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UcArztSelector1.ButtonCustomClick
        Dim arztID As Integer
        FormArtztSelectOnly.ShowDialog()
        arztID = FormArtztSelectOnly.GetResult()
        If (CBool(FormArtztSelectOnly.resultValid)) Then
            LoadArztDataIntoDetail(arztID)
        End If
    End Sub

    ''' <summary>
    ''' Marks the grid's active appointment as attended. It reads the appointment id from the row's
    ''' IDX cell, shows "wahrgenommen" in green, writes category 2 to the database and then
    ''' recomputes billing with the current patient, prescription and owner fields. Category 2 is
    ''' the value LoadTermineIntoDetailGrid displays as "wahrgenommen", so a later reload shows the
    ''' same status.
    ''' </summary>
    Private Sub GridButtonEventW()
        Dim rowidx As Integer

        rowidx = SuperGrid.getActiveRowIdx(SuperGridControlTermine)

        Dim terminIDX As Integer
        terminIDX = CInt(SuperGrid.getCellContent(SuperGridControlTermine, rowidx, "IDX"))

        SuperGrid.setCellContent(SuperGridControlTermine, rowidx, "Status", "wahrgenommen")
        SuperGrid.setCellForeColor(SuperGridControlTermine, rowidx, "Status", Color.Green)


        sql.SQL.UpdateTerminKategorie(terminIDX, 2)

        taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)

    End Sub


    ''' <summary>
    ''' Hands the appointment grid, the prescription type and the first remedy's service code to
    ''' HMVTools.termineFestlegen. Billing is recomputed only when that call returns True.
    ''' </summary>
    Private Sub GridButtonEventTerminFestlegen()

        If (HMVTools.termineFestlegen(Me.SuperGridControlTermine, __HMVTyp, TextBoxLeistung1.Text) = True) Then
            taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the appointment grid for one treatment. Each record is read as 0 = date text, 1 =
    ''' category, 2 = appointment id and 3 = user id of the employee. Any exception ends the method
    ''' silently, which can leave the grid only partly filled.
    ''' </summary>
    Private Sub LoadTermineIntoDetailGrid(ByVal Behandlungs_IDX As Integer)
        Dim Termine(,) As String
        Dim idx As Integer = 0
        Dim x_rezepttext As String = ""
        Dim bZuzahlFrei As Boolean

        ' Emptying the grid first keeps each grid row index equal to the record index used with
        ' setCellContent below.
        SuperGrid.deleteAllRows(SuperGridControlTermine)

        Try
            Termine = sql.SQL.LoadTermineFuerPrimaeresHM(Behandlungs_IDX)

            If (Termine Is Nothing = False) Then
                Dim count As Integer
                ' The record count minus 1 gives the last index. With no records, count is -1 and
                ' the loop does not run.
                count = CInt(sql.SQL.getAnzahlDatensaetze(Termine) - 1)

                For idx = 0 To count
                    ' The row, with its "festlegen" and "W" button texts, is added before its
                    ' cells are filled, so row idx exists when setCellContent addresses it.
                    SuperGridControlTermine.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow("", "", "", "", "", "festlegen", "W"))
                    Dim Termin() As String

                    Termin = sql.SQL.getDatensatz(Termine, idx)
                    Dim Mitarbeiter As String
                    Mitarbeiter = sql.user.LoadNameForUser(tools.tools.saveCastToInteger(Termin(3)))
                    If (Termin(0) <> "") Then
                        ' The co-payment text depends only on the return value for this
                        ' appointment date, checked against the patient's birth date, exemption
                        ' flag and exemption start.
                        If (sql.zuzahlung.isZuzahlStatusBefreitTermingenau(__GebDatum, __FreiPatient, __BefreitAb.ToShortDateString, Termin(0), bZuzahlFrei) = True) Then
                            x_rezepttext = " zuzahlungsbefreit"
                        Else
                            x_rezepttext = " zuzahlungspflichtig"
                        End If

                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "IDX", Termin(2))
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Termin", Termin(0))
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Mittarbeiter", Mitarbeiter)
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Zuzahlung", x_rezepttext)
                    Else
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "IDX", Termin(2))
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Termin", "nicht vergeben")
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Mittarbeiter", "---")
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Zuzahlung", "---")
                    End If

                    ' Category is compared as text. 1 shows "versäumt" in red, 2 shows
                    ' "wahrgenommen" in green and 6 shows "---"; any other category leaves the
                    ' Status cell empty.
                    If (Termin(1) = 1.ToString) Then
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Status", "versäumt")
                        SuperGrid.setCellForeColor(SuperGridControlTermine, idx, "Status", Color.Red)
                    End If
                    If (Termin(1) = 2.ToString) Then
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Status", "wahrgenommen")
                        SuperGrid.setCellForeColor(SuperGridControlTermine, idx, "Status", Color.Green)
                    End If
                    If (Termin(1) = 6.ToString) Then
                        SuperGrid.setCellContent(SuperGridControlTermine, idx, "Status", "---")
                    End If

                Next

            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Stores the owner id and selects the combo box item whose BenutzerRow lfdnr equals it. An id
    ''' of 0, or an id with no matching item, leaves the current selection unchanged. Each item must
    ''' be a DataRowView over a BenutzerRow, otherwise the cast throws.
    ''' </summary>
    Private Sub LoadEigentuemerIntoDetail(ByVal eigentuemerID As Integer)
        __Eigentuemr = eigentuemerID
        If (__Eigentuemr = 0) Then
            Exit Sub
        Else
            For idx As Integer = 0 To Me.ComboBoxExEigentuemer.Items.Count - 1

                Dim r As DataSet1.BenutzerRow

                r = CType(CType(Me.ComboBoxExEigentuemer.Items(idx), DataRowView).Row, DataSet1.BenutzerRow)
                If (r.lfdnr = eigentuemerID) Then
                    Me.ComboBoxExEigentuemer.SelectedItem = Me.ComboBoxExEigentuemer.Items(idx)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Loads the patient record, fills the patient controls and state fields, and returns the
    ''' patient's co-payment exemption flag. Record indices used: 2 surname, 3 first name, 4 birth
    ''' date, 10 status, 11 exemption flag, 12 insurer IK, 14 insurance number and 26 exemption
    ''' start.
    ''' </summary>
    Private Function LoadPatientDataIntoDetail(ByVal patientID As Integer) As Boolean
        Dim Patient() As String
        Dim kasse() As String

        Patient = sql.SQL.LoadPatientEverythingFromID(patientID)
        ' The insurer lookup by IK runs before the not-found check below, so it is called even for
        ' a missing patient.
        kasse = sql.SQL.LoadKasseDataFromIK(Patient(12))
        ' When the patient is not found, the message is shown in the name field and False is
        ' returned, with all state fields left as they were.
        If (Patient(0) Is Nothing) Then
            UcPatientSelector1.Nachname = "Patient nicht gefunden!"
            Return False
        End If
        __PatientIDX = patientID
        __GebDatum = CDate(Patient(4))
        __FreiPatient = tools.tools.saveCastToBoolean(Patient(11))
        If (__FreiPatient = True) Then
            Try
                ' __BefreitAb is only refreshed for exempt patients. For a liable patient it keeps
                ' any earlier value, which the appointment grid still passes to the per-date
                ' exemption check.
                __BefreitAb = tools.tools.saveCastToDateTime(Patient(26))
            Catch e As Exception

            End Try

        End If
        UcPatientSelector1.Nachname = Patient(2)
        UcPatientSelector1.Vorname = Patient(3)
        ' Keeps the first ten characters of the stored birth date. For example, "01.02.1950
        ' 00:00:00" becomes "01.02.1950"; text shorter than ten characters throws.
        TextBox_GebDatum.Text = Patient(4).Substring(0, 10)
        TextBox_VersNr.Text = Patient(14)
        TextBoxKasseIK.Text = Patient(12)
        TextBox_Status.Text = Patient(10)
        TextBox_Kasse.Text = kasse(1)
        ' Shows a hint when the patient's current exemption status differs from the one stored for
        ' the prescription in __FreiVerordnung, and removes it when they match.
        If (tools.tools.saveCastToBoolean(Patient(11)) <> __FreiVerordnung) Then
            StaticText.SetHinweisText(StaticText.Idx_ZuzahlungsstatusGeaendert)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ZuzahlungsstatusGeaendert)
        End If


        Return tools.tools.saveCastToBoolean(Patient(11))

    End Function

    ''' <summary>
    ''' Loads the doctor by id, using record index 2 for the surname and 12 for the establishment
    ''' number. It sets __ArztIDX, which copyVerordnungsdataIntoStruct later writes into the
    ''' prescription.
    ''' </summary>
    Public Sub LoadArztDataIntoDetail(ByVal arztID As Integer)
        Dim Arzt() As String
        Arzt = sql.SQL.LoadArztFromID(arztID)
        __ArztIDX = arztID
        UcArztSelector1.Nachname = Arzt(2)
        UcArztSelector1.BetrstaettenNr = Arzt(12)


    End Sub
    ''' <summary>
    ''' Loads all remedy rows of the prescription into the five control rows. Column 8 is the type
    ''' code 0–4 that copyHeilmitteldataIntoStruct writes as HMType, and column 0 is the row id kept
    ''' in the matching __HeilmittelIDX_* field. Columns 2–7 are quantity, service code,
    ''' description, unit price, total price and co-payment. A type with no row keeps whatever the
    ''' controls and index field already held. If two rows share a type, the later one wins.
    ''' </summary>
    Private Sub LoadHeilmittelDataIntoDetail(ByVal VerordnungIDX As Integer)
        __VerordnungIDX = VerordnungIDX
        Dim Heilmittel(,) As String

        Heilmittel = sql.SQL.GetHeilmittelData(VerordnungIDX)

        Dim idx As Integer
        Dim count As Integer
        count = CInt(sql.SQL.getAnzahlDatensaetze(Heilmittel) - 1)
        For idx = 0 To count
            Dim hm() As String
            hm = sql.SQL.getDatensatz(Heilmittel, idx)
            If (hm(8) = "0") Then
                __HeilmittelIDX_1 = Convert.ToInt32(hm(0))
                Me.TextBoxHeilmittelMenge1.Text = hm(2)
                Me.TextBoxLeistung1.Text = hm(3)
                Me.TextBoxHeilmittelBeschreibung1.Text = hm(4)
                Me.TextBoxEPreis1.Text = hm(5)
                Me.TextBoxGPreis1.Text = hm(6)
                Me.TextBoxZuzahlg1.Text = hm(7)
            End If
            If (hm(8) = "1") Then
                __HeilmittelIDX_2 = Convert.ToInt32(hm(0))
                Me.TextBoxHeilmittelMenge2.Text = hm(2)
                Me.TextBoxLeistung2.Text = hm(3)
                Me.TextBoxHeilmittelBeschreibung2.Text = hm(4)
                Me.TextBoxEPreis2.Text = hm(5)
                Me.TextBoxGPreis2.Text = hm(6)
                Me.TextBoxZuzahlg2.Text = hm(7)
            End If

            If (hm(8) = "2") Then
                __HeilmittelIDX_Hausbesuch = Convert.ToInt32(hm(0))
                Me.TextBoxMengeHausbesuch.Text = hm(2)
                Me.TextBoxLeistungHausbesuch.Text = hm(3)
                Me.TextBoxBeschrHausbesuch.Text = hm(4)
                Me.TextBoxEPreisHausbesuch.Text = hm(5)
                Me.TextBoxGPreisHausbesuch.Text = hm(6)
                Me.TextBoxZuzahlHausbesuch.Text = hm(7)
            End If
            If (hm(8) = "3") Then
                __HeilmittelIDX_Hausbesuch2 = Convert.ToInt32(hm(0))
                Me.TextBoxMengeHausbesuch2.Text = hm(2)
                Me.TextBoxLeistungHausbesuch2.Text = hm(3)
                Me.TextBoxBeschrHausbesuch2.Text = hm(4)
                Me.TextBoxEPreisHausbesuch2.Text = hm(5)
                Me.TextBoxGPreisHausbesuch2.Text = hm(6)
                Me.TextBoxZuzahlHausbesuch2.Text = hm(7)
            End If
            If (hm(8) = "4") Then
                __HeilmittelIDX_Verwaltung = Convert.ToInt32(hm(0))
                Me.TextBoxMengeVerwaltung.Text = hm(2)
                Me.TextBoxLeistungVerwaltung.Text = hm(3)
                Me.TextBoxBeschrVerwaltung.Text = hm(4)
                Me.TextBoxEPreisVerwaltung.Text = hm(5)
                Me.TextBoxGPreisVerwaltung.Text = hm(6)
                Me.TextBoxZuzahlgVerwaltung.Text = hm(7)
            End If
        Next idx

    End Sub


    ''' <summary>
    ''' Delegates straight to the grid loader, so both names have the same effect.
    ''' </summary>
    Private Sub LoadTermineIntoDetail(ByVal Behandlungs_IDX As Integer)
        LoadTermineIntoDetailGrid(Behandlungs_IDX)
        Exit Sub
    End Sub

End Class
