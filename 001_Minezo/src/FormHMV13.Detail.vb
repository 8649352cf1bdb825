' Manages the detail view of one prescription (Verordnung) in a partial form class: it empties the
' detail controls, fills them from SQL data, and copies their contents back into HMVSql structures
' for appointments, therapy items and the prescription. Form-level fields carry state between
' these steps. LoadPatientDataIntoDetail sets __PatientIDX, __GebDatum, __FreiPatient and
' __BefreitAb. LoadTermineIntoDetailGrid reads those fields for each appointment's co-payment
' status, so the patient should be loaded first. LoadHeilmittelDataIntoDetail sets
' __VerordnungIDX, and __Eigentuemr comes from LoadEigentuemerIntoDetail or
' copyVerordnungsdataIntoStruct; both grid button handlers pass these fields to taxierung. With
' Option Strict Off, implicit conversions such as CheckState to Boolean and grid cell contents to
' Integer compile here.
Option Strict Off


Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style


Imports System.IO.Ports
Imports System.Data.OleDb            ' ADO-Datenzugriff
Imports System.Xml.XPath
Imports System.Threading.Thread
Imports System.Xml.Serialization

Imports TXTextControl

Imports import
Imports TXTextControl.DocumentServer.OCR
Imports TXTextControl.DocumentServer


Imports sql
Imports adat
Imports tools
Imports TXTEditor

Imports VerordnungsToPDF

Imports HMV_Tools

Partial Public Class FormHMV13
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "clear functions"

    ''' <summary>
    ''' Resets every detail control so that data from a previously shown prescription cannot remain.
    ''' The load methods only overwrite the slots they find data for, so this must run before
    ''' loading another prescription.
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


        TextBoxXFaktorWegegeld.Text = ""
        TextBoxXKm.Text = ""
        TextBoxHeilmittelPos3.Text = ""
        TextBoxXFaktorHausbesuch1.Text = ""
        TextBoxXHausbesuch2.Text = ""
        TextBoxXIKLeistungserbringer.Text = ""
        TextBoxXfaktorHausbesuch2.Text = ""


        TextBoxArztbericht.Text = ""
        ' Sets the report label and button back to the state shown when no therapy report exists
        ' yet.
        LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
        ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"

        'Barcode löschen '
        createBarcode128("")

        ' Empties the appointment grid, which LoadTermineIntoDetailGrid refills row by row from
        ' index 0.
        SuperGrid.deleteAllRows(SuperGridControlTermine)
    End Sub

#End Region

#Region "copy into structure"


    ''' <summary>
    ''' Builds a placeholder appointment for the current therapist and patient with category
    ''' dummy_Termin. Date and time are DateTime.MinValue because no slot has been chosen yet, and
    ''' the patient text passed in is stored as the remark.
    ''' </summary>
    Private Function copyTermindataIntoStruct(ByVal Heilmittel_IDX As Integer, ByVal Patient As String) As HMVSql.sTermin

        Dim myTermin As HMVSql.sTermin
        myTermin.Therapeut = __MittarbeiterIDX
        myTermin.Datum = DateTime.MinValue
        myTermin.Uhrzeit = DateTime.MinValue
        myTermin.Behandlung_IDX = Heilmittel_IDX
        ' Converting the string "False" yields False, so the appointment is never flagged as a
        ' second treatment.
        myTermin.Behandlung_2 = CBool("False")
        myTermin.Bemerkung = Patient
        myTermin.Zugeordnet = True
        myTermin.Patient = __PatientIDX
        myTermin.Subject = ""
        myTermin.Text = ""
        myTermin.kategorie = sql.KategTermin.dummy_Termin
        myTermin.HMVTyp = __iHMVTyp
        Return myTermin
    End Function

    ''' <summary>
    ''' Copies one of five therapy-item rows of the form into a struct, chosen by n. n = 1..5 maps
    ''' to HMType 0..4 (first item, second item, home visit, second home visit, administration), the
    ''' same codes LoadHeilmittelDataIntoDetail reads from record(8). Example: n = 3 gives HMType 2
    ''' from the home-visit boxes. Any other n returns a struct with only Behandlung_IDX set.
    ''' </summary>
    Private Function copyHeilmitteldataIntoStruct(ByVal n As Integer, ByVal Behandlung_IDX As Integer) As HMVSql.sHeilmittel

        Dim myHeilmittel As HMVSql.sHeilmittel

        myHeilmittel = New HMVSql.sHeilmittel
        myHeilmittel.Behandlung_IDX = Behandlung_IDX

        If (n = 1) Then
            Try
                ' Conversion errors are swallowed. Members assigned before a non-numeric field
                ' keep their values, and later ones stay at their defaults; for n = 1, HMType is
                ' then also left at its default.
                myHeilmittel.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge1.Text)
                myHeilmittel.Leistung = TextBoxLeistung1.Text
                myHeilmittel.Beschreibung = TextBoxHeilmittelBeschreibung1.Text
                myHeilmittel.EPreis = Convert.ToDouble(TextBoxEPreis1.Text)
                myHeilmittel.GPreis = Convert.ToDouble(TextBoxGPreis1.Text)
                myHeilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg1.Text)
                myHeilmittel.HMType = 0
            Catch ex As Exception

            End Try

        End If

        If (n = 2) Then
            ' HMType is set before the Try, so the item keeps its type even if a numeric field
            ' fails to convert.
            myHeilmittel.HMType = 1
            Try
                myHeilmittel.Anzahl = Convert.ToInt32(TextBoxHeilmittelMenge2.Text)
                myHeilmittel.Leistung = TextBoxLeistung2.Text
                myHeilmittel.Beschreibung = TextBoxHeilmittelBeschreibung2.Text
                myHeilmittel.EPreis = Convert.ToDouble(TextBoxEPreis2.Text)
                myHeilmittel.GPreis = Convert.ToDouble(TextBoxGPreis2.Text)
                myHeilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlg2.Text)
                myHeilmittel.HMType = 1
            Catch ex As Exception

            End Try

        End If

        If (n = 3) Then
            myHeilmittel.HMType = 2
            Try
                myHeilmittel.Anzahl = Convert.ToInt32(TextBoxMengeHausbesuch.Text)
                myHeilmittel.Leistung = TextBoxLeistungHausbesuch.Text
                myHeilmittel.Beschreibung = TextBoxBeschrHausbesuch.Text
                myHeilmittel.EPreis = Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
                myHeilmittel.GPreis = Convert.ToDouble(TextBoxGPreisHausbesuch.Text)
                myHeilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlHausbesuch.Text)
                myHeilmittel.HMType = 2
            Catch ex As Exception

            End Try

        End If

        If (n = 4) Then
            myHeilmittel.HMType = 3
            Try
                myHeilmittel.Anzahl = Convert.ToInt32(TextBoxMengeHausbesuch2.Text)
                myHeilmittel.Leistung = TextBoxLeistungHausbesuch2.Text
                myHeilmittel.Beschreibung = TextBoxBeschrHausbesuch2.Text
                myHeilmittel.EPreis = Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
                myHeilmittel.GPreis = Convert.ToDouble(TextBoxGPreisHausbesuch2.Text)
                myHeilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlHausbesuch2.Text)
                myHeilmittel.HMType = 3
            Catch ex As Exception

            End Try

        End If

        If (n = 5) Then
            myHeilmittel.HMType = 4
            Try
                myHeilmittel.Anzahl = Convert.ToInt32(TextBoxMengeVerwaltung.Text)
                myHeilmittel.Leistung = TextBoxLeistungVerwaltung.Text
                myHeilmittel.Beschreibung = TextBoxBeschrVerwaltung.Text
                myHeilmittel.EPreis = Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
                myHeilmittel.GPreis = Convert.ToDouble(TextBoxGPreisVerwaltung.Text)
                myHeilmittel.Zuzahlg = Convert.ToDouble(TextBoxZuzahlgVerwaltung.Text)
                myHeilmittel.HMType = 4
            Catch ex As Exception

            End Try

        End If


        Return myHeilmittel
    End Function

    ''' <summary>
    ''' Gathers the prescription fields from the form together with the current patient and doctor
    ''' indexes. New records start as not released, not billed and not self-paying, with empty link
    ''' and key fields.
    ''' </summary>
    Private Function copyVerordnungsdataIntoStruct() As HMVSql.sVerordnung

        Dim myVerordnung As HMVSql.sVerordnung
        myVerordnung = New HMVSql.sVerordnung()

        myVerordnung.Patient = __PatientIDX
        myVerordnung.Arzt = __ArztIDX
        ' The prescription date and, below, the treatment start are converted without a Try, so an
        ' empty or unparsable entry throws to the caller.
        myVerordnung.Rezept_Datum = CDate(TextBoxRezeptDatum.Text)
        myVerordnung.Rezept_Link = ""
        myVerordnung.Soziale_Einrichtung = False
        myVerordnung.Arztbericht = CheckBoxArztbericht.Checked
        myVerordnung.Arztbericht_Link = ""
        myVerordnung.Indikationsschluessel = TextBoxIndikationsschluessel.Text
        myVerordnung.ICD = TextBoxICD10.Text
        myVerordnung.Diagnose = TextBoxDiagnose.Text
        myVerordnung.Hausbesuch = CheckBoxHausbesuch.Checked
        myVerordnung.Hausbesuch_Schl = TextBoxFahrtkostenSchluessel.Text

        Try
            ' An empty or non-numeric trip count is stored as 0 instead of aborting the save.
            myVerordnung.Anzahl = Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            myVerordnung.Anzahl = 0
        End Try

        Try
            myVerordnung.Entfernung = Convert.ToInt32(TextBoxEntfernung.Text)
        Catch ex As Exception
            myVerordnung.Entfernung = 0
        End Try

        myVerordnung.Erstverordnung = ComboBoxErstFolgeVerordnung.Text
        myVerordnung.Befund = TextBoxBefund.Text
        myVerordnung.Behandl_1_Schl = ""
        myVerordnung.Behandl_2_Schl = ""
        myVerordnung.freigegeben = False
        myVerordnung.abgerechnet = False
        myVerordnung.selbstzahler = False
        myVerordnung.auserhalbRegelfall = CheckBoxAusserhalbRegelfall.Checked
        myVerordnung.Behandlungsbegin = CDate(TextBoxBehandlungsbegin.Text)
        myVerordnung.Gruppentherapie = CheckBoxGruppentherapie.Checked
        myVerordnung.Unfall = CheckBoxUnfall.Checked
        myVerordnung.BVG = CheckBoxBVG.Checked
        myVerordnung.HMVTyp = __iHMVTyp
        Try
            ' Reads the owner from the combo box and also stores it in __Eigentuemr, which the
            ' grid button handlers later pass to taxierung. If the conversion fails, both get 0.
            Dim eigentuemer As Integer = (CType(ComboBoxExEigentuemer.SelectedValue, Integer))
            myVerordnung.Eigentuemer = eigentuemer
            __Eigentuemr = eigentuemer
        Catch ex As Exception
            myVerordnung.Eigentuemer = 0
            __Eigentuemr = 0
        End Try


        Dim bZuzahlfrei As Boolean
        ' Implicit conversion under Option Strict Off: Unchecked becomes False, while Checked and
        ' Indeterminate both become True.
        bZuzahlfrei = CheckBoxGebFrei.CheckState
        myVerordnung.Zuzahlungsbefreit = bZuzahlfrei
        ' CDate parses this literal using the current culture's date format.
        myVerordnung.Unfalltag = CDate("01.01.1970")
        Return myVerordnung
    End Function

#End Region

#Region "buttonevent"

    ''' <summary>
    ''' Opens the patient picker modally and loads the chosen patient only if the dialog reports a
    ''' valid result. The Boolean returned by LoadPatientDataIntoDetail is the patient's co-payment
    ''' exemption. It sets the two mutually exclusive checkboxes, and a patient who is not found is
    ''' treated as liable to pay.
    ''' </summary>
    Private Sub TextBoxXPatientName_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxXPatientName.ButtonCustomClick
        Dim patientID As Integer
        FormPatientSelectOnly.ShowDialog()
        patientID = FormPatientSelectOnly.GetResult()
        If FormPatientSelectOnly.resultValid Then
            If LoadPatientDataIntoDetail(patientID) = CBool("True") Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True
            End If


        End If
    End Sub

    ''' <summary>
    ''' Opens the doctor picker modally and loads the doctor only when a valid selection was made.
    ''' This sets __ArztIDX for the next save.
    ''' </summary>
    Private Sub TextBox_ArztNr_ButtonCustomClick(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox_ArztNr.ButtonCustomClick
        Dim ArztID As Integer
        FormArtztSelectOnly.ShowDialog()
        ArztID = FormArtztSelectOnly.GetResult()

        If FormArtztSelectOnly.resultValid Then
            LoadArztDataIntoDetail(ArztID)
        End If
    End Sub

    ''' <summary>
    ''' Marks the appointment in the active grid row as attended. The status cell is updated, the
    ''' appointment category becomes billable in the database, and the billing is recalculated for
    ''' the current patient, prescription and owner.
    ''' </summary>
    Private Sub GridButtonEventW()
        Dim active As Integer
        Dim termin_IDX As Integer
        active = SuperGrid.getActiveRowIdx(SuperGridControlTermine)
        ' The IDX cell content is converted implicitly to Integer; this is the appointment key
        ' written by LoadTermineIntoDetailGrid.
        termin_IDX = SuperGrid.getCellContent(SuperGridControlTermine, active, "IDX")

        SuperGrid.setCellContent(SuperGridControlTermine, active, "Status", "wahrgenommen")
        SuperGrid.setCellForeColor(SuperGridControlTermine, active, "Status", Color.Green)

        SQL.UpdateTerminKategorie(termin_IDX, KategTermin.billable)
        taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)

    End Sub

    ''' <summary>
    ''' termineFestlegen works on the grid using the HMV type and the first item's service code.
    ''' Billing is recalculated only when it returns True.
    ''' </summary>
    Private Sub GridButtonEvent()

        If termineFestlegen(SuperGridControlTermine, __HMVTyp, TextBoxLeistung1.Text) Then
            taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
        End If

    End Sub

#End Region

#Region " Nachladen in Textboxen, Grids"
    ''' <summary>
    ''' Rebuilds the appointment grid for one treatment. Each database record adds one grid row at
    ''' index i, so row i and record i stay aligned. In each record, field 0 is the date, 1 the
    ''' status code, 2 the appointment key and 3 the user id.
    ''' </summary>
    Private Sub LoadTermineIntoDetailGrid(ByVal Behandlungs_IDX As Integer)

        Dim DS As String(,)
        Dim N As Integer
        Dim anz As String = ""
        Dim record As String()
        Dim i As Integer
        Dim rm As Boolean
        Dim Str As String = ""

        i = 0
        SuperGrid.deleteAllRows(SuperGridControlTermine)

        Try
            DS = SQL.LoadTermineFuerPrimaeresHM(Behandlungs_IDX)
            ' N is the last valid record index; with zero records N is -1 and the loop body never
            ' runs.
            N = SQL.getAnzahlDatensaetze(DS) - 1
            i = 0
            ' Termine 

            While (i <= N)
                ' The row is created first with empty data cells and the texts "festlegen" and "W"
                ' in its last two cells; the cells are then filled by column name.
                SuperGridControlTermine.PrimaryGrid.Rows.Add(New GridRow("", "", "", "", "", "festlegen", "W"))
                record = SQL.getDatensatz(DS, i)
                Str = (LoadNameForUser(tools.saveCastToInteger(record(3))))

                ' An empty date means the appointment has no slot yet, so placeholder texts are
                ' shown instead of a co-payment status.
                If (record(0) <> "") Then

                    ' The co-payment status is checked per appointment date from the patient's
                    ' birth date, exemption flag and exemption start. These fields are only valid
                    ' after LoadPatientDataIntoDetail has run.
                    If (SQL.isZuzahlStatusBefreitTermingenau(__GebDatum, __FreiPatient, __BefreitAb.ToShortDateString, record(0), rm)) Then
                        anz = " zuzahlungsbefreit"
                    Else
                        anz = " zuzahlungspflichtig"
                    End If


                    SuperGrid.setCellContent(SuperGridControlTermine, i, "IDX", record(2))
                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Termin", record(0))
                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Mittarbeiter", Str)

                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Zuzahlung", anz)

                Else


                    SuperGrid.setCellContent(SuperGridControlTermine, i, "IDX", record(2))
                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Termin", "nicht vergeben")
                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Mittarbeiter", "---")
                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Zuzahlung", "---")
                End If

                ' The status code arrives as a string, so each enum value is converted to its
                ' integer text for comparison. Codes not matched below leave the Status cell
                ' empty.
                If record(1) = CInt(eTerminStatus.stNoShow).ToString Then

                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Status", "versäumt")
                    SuperGrid.setCellForeColor(SuperGridControlTermine, i, "Status", Color.Red)
                End If

                If record(1) = CInt(eTerminStatus.stChecked).ToString Then

                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Status", "wahrgenommen")
                    SuperGrid.setCellForeColor(SuperGridControlTermine, i, "Status", Color.Green)
                End If
                If record(1) = CInt(eTerminStatus.stdummy).ToString Then

                    SuperGrid.setCellContent(SuperGridControlTermine, i, "Status", "---")
                End If

                i = i + 1
            End While

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Stores the owner id and selects the matching combo entry. Each item is a DataRowView over a
    ''' BenutzerRow and is matched on lfdnr. An id of 0, or an id with no match, leaves the current
    ''' selection unchanged.
    ''' </summary>
    Private Sub LoadEigentuemerIntoDetail(ByVal eigentuemerID As Integer)
        __Eigentuemr = eigentuemerID
        If __Eigentuemr <> 0 Then
            For k As Integer = 0 To ComboBoxExEigentuemer.Items.Count - 1
                '' Here you're getting a DataRowView from your items
                If CType(DirectCast(ComboBoxExEigentuemer.Items(k), DataRowView).Row, DataSet1.BenutzerRow).lfdnr = eigentuemerID Then
                    ComboBoxExEigentuemer.SelectedItem = ComboBoxExEigentuemer.Items(k)
                End If
            Next k
        End If
    End Sub

    ''' <summary>
    ''' Loads one patient into the detail fields and the shared patient fields. It returns the
    ''' patient's co-payment exemption flag from record(11), or False if the patient is not found.
    ''' </summary>
    Private Function LoadPatientDataIntoDetail(ByVal patientID As Integer) As Boolean
        Dim record As String()
        Dim kasse As String()

        record = SQL.LoadPatientEverythingFromID(patientID)
        ' The health-insurance record is looked up by the IK in record(12) before the not-found
        ' check runs.
        kasse = SQL.LoadKasseDataFromIK(record(12))

        ' A missing first field means no patient was found. The name box shows the message in red,
        ' and the shared patient fields keep their previous values.
        If record(0) Is Nothing Then
            TextBoxXPatientName.Text = "Patient nicht gefunden!"
            TextBoxXPatientName.ForeColor = Color.Red
            Return False

        End If


        __PatientIDX = patientID

        __GebDatum = record(4)

        __FreiPatient = saveCastToBoolean(record(11))

        ' The exemption start is only read for exempt patients. Otherwise __BefreitAb keeps
        ' whatever value it had before.
        If __FreiPatient Then
            Try
                __BefreitAb = saveCastToDateTime(record(26))
            Catch ex As Exception

            End Try

        End If

        TextBoxXPatientName.Text = record(2)
        ' Undoes the red colour that a previous failed lookup may have set.
        TextBoxXPatientName.ResetForeColor()
        TextBoxPatientVorname.Text = record(3)
        ' Keeps the first ten characters, the date part of the stored date-time text. A shorter
        ' value would throw here.
        TextBox_GebDatum.Text = record(4).Substring(0, 10)
        TextBox_VersNr.Text = record(14)
        TextBoxKasseIK.Text = record(12)
        TextBox_Status.Text = record(10)
        TextBox_Kasse.Text = kasse(1)


        ' If the patient's current exemption differs from the one stored with the prescription
        ' (__FreiVerordnung), a notice about the changed co-payment status is shown; otherwise it
        ' is removed.
        If saveCastToBoolean(record(11)) <> __FreiVerordnung Then
            StaticText.SetHinweisText(StaticText.Idx_ZuzahlungsstatusGeaendert)
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ZuzahlungsstatusGeaendert)
        End If
        Return saveCastToBoolean(record(11))

    End Function


    ''' <summary>
    ''' Loads the doctor's name (record(2)) and number (record(12)) and sets __ArztIDX, which
    ''' copyVerordnungsdataIntoStruct stores as the prescription's doctor.
    ''' </summary>
    Private Sub LoadArztDataIntoDetail(ByVal arztID As Integer)
        Dim record As String()
        record = SQL.LoadArztFromID(arztID)
        __ArztIDX = arztID

        TextBox_ArztName.Text = record(2)

        TextBox_ArztNr.Text = record(12)
    End Sub

    ''' <summary>
    ''' Fills the five therapy-item slots of a prescription. record(8) holds the type code 0..4 that
    ''' copyHeilmitteldataIntoStruct writes as HMType, and record(0) is the item key kept in the
    ''' matching __HeilmittelIDX_ field. If two records share a type, the later one wins. Slots with
    ''' no record keep their previous contents.
    ''' </summary>
    Private Sub LoadHeilmittelDataIntoDetail(ByVal VerordnungIDX As Integer)
        ' Sets the prescription index that both grid button handlers pass to taxierung.
        __VerordnungIDX = VerordnungIDX
        Dim HeilmittelTable As String(,)


        HeilmittelTable = SQL.GetHeilmittelData(VerordnungIDX)

        Dim i As Integer
        Dim record As String()
        Dim N As Integer

        N = SQL.getAnzahlDatensaetze(HeilmittelTable) - 1
        i = 0

        While (i <= N)

            record = SQL.getDatensatz(HeilmittelTable, i)

            If record(8) = "0" Then
                __HeilmittelIDX_1 = Convert.ToInt32(record(0))
                TextBoxHeilmittelMenge1.Text = record(2)
                TextBoxLeistung1.Text = record(3)
                TextBoxHeilmittelBeschreibung1.Text = record(4)
                TextBoxEPreis1.Text = record(5)
                TextBoxGPreis1.Text = record(6)
                TextBoxZuzahlg1.Text = record(7)

            End If

            If record(8) = "1" Then
                __HeilmittelIDX_2 = Convert.ToInt32(record(0))
                TextBoxHeilmittelMenge2.Text = record(2)
                TextBoxLeistung2.Text = record(3)
                TextBoxHeilmittelBeschreibung2.Text = record(4)
                TextBoxEPreis2.Text = record(5)
                TextBoxGPreis2.Text = record(6)
                TextBoxZuzahlg2.Text = record(7)

            End If

            If record(8) = "2" Then
                __HeilmittelIDX_Hausbesuch = Convert.ToInt32(record(0))
                TextBoxMengeHausbesuch.Text = record(2)
                TextBoxLeistungHausbesuch.Text = record(3)
                TextBoxBeschrHausbesuch.Text = record(4)
                TextBoxEPreisHausbesuch.Text = record(5)
                TextBoxGPreisHausbesuch.Text = record(6)
                TextBoxZuzahlHausbesuch.Text = record(7)

            End If

            ' Anfahrskosten auf Behandlung 2 übertragen
            If record(8) = "3" Then
                __HeilmittelIDX_Hausbesuch2 = Convert.ToInt32(record(0))
                TextBoxMengeHausbesuch2.Text = record(2)
                TextBoxLeistungHausbesuch2.Text = record(3)
                TextBoxBeschrHausbesuch2.Text = record(4)
                TextBoxEPreisHausbesuch2.Text = record(5)
                TextBoxGPreisHausbesuch2.Text = record(6)
                TextBoxZuzahlHausbesuch2.Text = record(7)

            End If

            If record(8) = "4" Then
                __HeilmittelIDX_Verwaltung = Convert.ToInt32(record(0))
                TextBoxMengeVerwaltung.Text = record(2)
                TextBoxLeistungVerwaltung.Text = record(3)
                TextBoxBeschrVerwaltung.Text = record(4)
                TextBoxEPreisVerwaltung.Text = record(5)
                TextBoxGPreisVerwaltung.Text = record(6)
                TextBoxZuzahlgVerwaltung.Text = record(7)


            End If

            i = i + 1
        End While

    End Sub


#End Region

#Region "Termine laden"

    ''' <summary>
    ''' Currently only delegates to LoadTermineIntoDetailGrid.
    ''' </summary>
    Private Sub LoadTermineIntoDetail(ByVal Behandlungs_IDX As Integer)
        LoadTermineIntoDetailGrid(Behandlungs_IDX)

    End Sub


#End Region


End Class
