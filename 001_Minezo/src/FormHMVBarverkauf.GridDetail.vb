' Shows this form's prescriptions in a master grid and, for the active row, a detail panel, a
' computed billing summary and an appointment grid. reloadGrid clears _GridInitialised while it
' fills the grid, and Load sets it only after its own setup, so RowActivated reacts only to real
' row changes. On each change the detail is emptied by clearAllTextBoxes, refilled by
' copyGridDataIntoDetail and then summed by taxierung, which reads the detail text boxes. The
' copy…IntoStruct functions go the other way, packing detail fields and the form-level patient,
' doctor, therapist and owner IDs into HMVSql structures. copyVerordnungsdataIntoStruct also
' writes the chosen owner into __Eigentuemr, which taxierung uses to look up the IK shown in the
' summary.
Imports System.Drawing.Printing
Imports System.Windows.Forms.ComboBox
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports Jalnevan
Imports Jalnevan.MinezoDataSet
Imports DevComponents.DotNetBar
Imports KoDat
Imports Jalnevan.sql

Partial Public Class FormHMVBarverkauf
    Inherits DevComponents.DotNetBar.Office2007Form


    ''' <summary>
    ''' Fills the lookup tables and the master grid. A failed fill is reported through
    ''' UserMessageDataSetFillException, and the setup after the Try still runs. Editing starts
    ''' disabled, with the save and cancel buttons off and _NeueVerordnung False. The two button
    ''' columns of the appointment grid are wired to GridButtonEvent and GridButtonEventW here. VB's
    ''' relaxed delegate conversion lets these parameterless subs handle MouseClick.
    ''' </summary>
    Private Sub FormHMV13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            Me.Verguetungssaetze_FuerTableAdapter.Fill(Me.MinezoDataSet.Verguetungssaetze_Fuer)
            ' The same "4" is used by reloadGrid and by termineFestlegen, and it is stored as
            ' HMVTyp in copyVerordnungsdataIntoStruct.
            HMVSql.FillGrid(HMVSql.SelectAll("4"), Me.SuperGridControl1)

        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try
        ToolStripButtonSpeichern1.Enabled = False

        _NeueVerordnung = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        disableEdit()

        AddHandler CType(SuperGridControlTermine.PrimaryGrid.Columns("Button").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf Me.GridButtonEvent
        AddHandler CType(SuperGridControlTermine.PrimaryGrid.Columns("wahrgenommen").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf Me.GridButtonEventW

        tools.SuperGrid.enableRowCount(SuperGridControlTermine)
        tools.SuperGrid.enableRowCount(SuperGridControl1)
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableAlternate(SuperGridControlTermine, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        ' Set last, so RowActivated ignores any activation raised during the setup above and
        ' reacts only from here on.
        _GridInitialised = True


    End Sub


    Private Sub FormHMV13_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub


    ''' <summary>
    ''' Rebuilds the master grid from a fresh SelectAll("4") and shows its first row. The query runs
    ''' before the grid is cleared, so if it throws, the old rows stay and only the message appears.
    ''' After the Try the detail is always cleared. With an empty result it stays empty; otherwise
    ''' row 0 is copied in and summed directly, without going through RowActivated.
    ''' </summary>
    Private Sub reloadGrid(ByVal preset As Integer)
        ' Keeps RowActivated from reacting while rows are removed and added.
        _GridInitialised = False
        Try
            Dim dbresult As String(,) = HMVSql.SelectAll("4")

            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)

            Me.SuperGridControl1.PrimaryGrid.Rows.Clear()
            HMVSql.FillGrid(dbresult, Me.SuperGridControl1)

        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try
        _GridInitialised = True

        clearAllTextBoxes()

        If Me.SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            copyGridDataIntoDetail(0)
            taxierung()
        End If
    End Sub

    Public Sub refreshTable()


    End Sub


    Private Sub ToolStripButtonReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonReload.Click
        ' The argument makes this call bind to reloadGrid(Integer), the overload that rebuilds the
        ' grid.
        reloadGrid(0)
    End Sub


    ''' <summary>
    ''' Builds the billing summary from the detail text boxes and the IK of the current owner, so it
    ''' must run after the detail has been filled or edited. Each numeric field is parsed on its
    ''' own. An empty or unparseable field counts as 0 instead of aborting the sum.
    ''' </summary>
    Private Sub taxierung()
        Dim ges_brutto As Double = 0.0
        Dim ges_zuzahlg As Double = 0.0

        ClearTaxierung()

        '*********Heilmittelgebührenberechnung**********
        Dim Preis1 As Double
        Dim Preis2 As Double
        Dim PreisHaus As Double
        Dim PreisHaus2 As Double
        Dim PreisVg As Double

        Dim Menge1 As Integer
        Dim Menge2 As Integer
        Dim Menge_Haus As Integer
        Dim Menge_Haus2 As Integer
        Dim Menge_Vg As Integer

        Dim Zuz1 As Double
        Dim Zuz2 As Double
        Dim Zuz_Haus As Double
        Dim Zuz_Haus2 As Double
        Dim Zuz_Vg As Double

        ' The IK depends on __Eigentuemr, which copyVerordnungsdataIntoStruct updates from the
        ' owner combo box.
        Dim IK As String = sql.user.LoadIKForUser(__Eigentuemr)
        TextBoxXIKLeistungserbringer.Text = IK

        Try : Preis1 = System.Convert.ToDouble(TextBoxGPreis1.Text) : Catch ex As Exception : Preis1 = 0.0 : End Try
        Try : Preis2 = System.Convert.ToDouble(TextBoxGPreis2.Text) : Catch ex As Exception : Preis2 = 0.0 : End Try
        Try : PreisHaus = System.Convert.ToDouble(TextBoxGPreisHausbesuch.Text) : Catch ex As Exception : PreisHaus = 0.0 : End Try
        Try : PreisHaus2 = System.Convert.ToDouble(TextBoxGPreisHausbesuch2.Text) : Catch ex As Exception : PreisHaus2 = 0.0 : End Try
        Try : PreisVg = System.Convert.ToDouble(TextBoxGPreisVerwaltung.Text) : Catch ex As Exception : PreisVg = 0.0 : End Try

        ges_brutto = Preis1 + Preis2 + PreisHaus + PreisHaus2 + PreisVg
        TextBoxXGesBrutto.Text = tools.tools.ReformatDoubleDE(ges_brutto)

        Try : Zuz1 = System.Convert.ToDouble(TextBoxZuzahlg1.Text) : Catch ex As Exception : Zuz1 = 0.0 : End Try
        Try : Zuz2 = System.Convert.ToDouble(TextBoxZuzahlg2.Text) : Catch ex As Exception : Zuz2 = 0.0 : End Try
        Try : Zuz_Haus = System.Convert.ToDouble(TextBoxZuzahlHausbesuch.Text) : Catch ex As Exception : Zuz_Haus = 0.0 : End Try
        Try : Zuz_Haus2 = System.Convert.ToDouble(TextBoxZuzahlHausbesuch2.Text) : Catch ex As Exception : Zuz_Haus2 = 0.0 : End Try
        Try : Zuz_Vg = System.Convert.ToDouble(TextBoxZuzahlgVerwaltung.Text) : Catch ex As Exception : Zuz_Vg = 0.0 : End Try

        ges_zuzahlg = Zuz1 + Zuz2 + Zuz_Haus + Zuz_Haus2 + Zuz_Vg
        ' Unlike the gross total, this is written with plain ToString in the current culture's
        ' default format, not through ReformatDoubleDE.
        TextBoxGesZuzahlg.Text = ges_zuzahlg.ToString

        Try : Menge1 = System.Convert.ToInt32(TextBoxHeilmittelMenge1.Text) : Catch ex As Exception : Menge1 = 0 : End Try
        Try : Menge2 = System.Convert.ToInt32(TextBoxHeilmittelMenge2.Text) : Catch ex As Exception : Menge2 = 0 : End Try
        Try : Menge_Haus = System.Convert.ToInt32(TextBoxMengeHausbesuch.Text) : Catch ex As Exception : Menge_Haus = 0 : End Try
        Try : Menge_Haus2 = System.Convert.ToInt32(TextBoxMengeHausbesuch2.Text) : Catch ex As Exception : Menge_Haus2 = 0 : End Try
        Try : Menge_Vg = System.Convert.ToInt32(TextBoxMengeVerwaltung.Text) : Catch ex As Exception : Menge_Vg = 0 : End Try

        ' A summary position is filled only for a quantity above 0. With 0, an empty or an
        ' unparseable quantity it keeps the blank set by ClearTaxierung.
        If Menge1 > 0 Then
            TextBoxFaktorH1.Text = Menge1.ToString
            TextBoxHeilmittelPos1.Text = TextBoxLeistung1.Text
        End If
        If Menge2 > 0 Then
            TextBoxFaktorH2.Text = Menge2.ToString
            TextBoxHeilmittelPos2.Text = TextBoxLeistung2.Text
        End If

        If Menge_Haus > 0 Then
            TextBoxXFaktorHausbesuch1.Text = Menge_Haus.ToString
            TextBoxXHausbesuch1.Text = TextBoxLeistungHausbesuch.Text
        End If
        If Menge_Haus2 > 0 Then
            TextBoxXfaktorHausbesuch2.Text = Menge_Haus2.ToString
            TextBoxXHausbesuch2.Text = TextBoxLeistungHausbesuch2.Text
        End If
        ' The administration line gets only its service code; no factor field is filled for it.
        If Menge_Vg > 0 Then
            TextBoxHeilmittelPos3.Text = TextBoxLeistungVerwaltung.Text
        End If


        ' Fahrtkosten
        Dim Km As Integer
        Dim FaktorH As Integer
        Dim Schluessel As String
        Try : FaktorH = System.Convert.ToInt32(TextBoxFahrtkostenMenge.Text) : Catch ex As Exception : FaktorH = 0 : End Try
        Try : Km = System.Convert.ToInt32(TextBoxEntfernung.Text) : Catch ex As Exception : Km = 0 : End Try
        Schluessel = TextBoxFahrtkostenSchluessel.Text

        ' Unlike the positions above, the travel fields are always written, so an unparseable
        ' quantity or distance shows as "0". That is why ClearTaxierung does not need to blank
        ' them.
        TextBoxXWegegeld.Text = Schluessel
        TextBoxXFaktorWegegeld.Text = FaktorH.ToString
        TextBoxXKm.Text = Km.ToString

    End Sub


    ''' <summary>
    ''' Blanks the summary fields that taxierung fills only conditionally. Without this, a position
    ''' from the previously shown row would remain when the new row has quantity 0.
    ''' </summary>
    Private Sub ClearTaxierung()
        TextBoxXIKLeistungserbringer.Text = ""
        TextBoxHeilmittelPos1.Text = ""
        TextBoxFaktorH1.Text = ""
        TextBoxHeilmittelPos2.Text = ""
        TextBoxFaktorH2.Text = ""
        TextBoxHeilmittelPos3.Text = ""
        TextBoxXHausbesuch1.Text = ""
        TextBoxXFaktorHausbesuch1.Text = ""
        TextBoxXHausbesuch2.Text = ""
        TextBoxXfaktorHausbesuch2.Text = ""
        TextBoxXGesBrutto.Text = "" 'Brutto 
        TextBoxGesZuzahlg.Text = ""
    End Sub

    ''' <summary>
    ''' Activates the master-grid row whose first column equals VerordnungIDX. Every row is compared
    ''' with no early exit, so if several rows share the ID, the last one ends up active. A
    ''' first-column value that does not convert to an integer aborts the whole search with the
    ''' inconsistency message. An empty grid or no match gives the plain not-found message.
    ''' </summary>
    Public Sub presetGrid(ByVal VerordnungIDX As Integer)
        Dim i As Integer = 0
        Dim found As Boolean = False
        For i = 0 To Me.SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim IDX As String = tools.SuperGrid.getCellContent(Me.SuperGridControl1, i, 0)
            Try
                If VerordnungIDX = System.Convert.ToInt32(IDX) Then
                    Dim cell As DevComponents.DotNetBar.SuperGrid.GridCell = Me.SuperGridControl1.GetCell(i, 0)
                    Me.SuperGridControl1.PrimaryGrid.SetActiveCell(cell)
                    found = True
                End If
            Catch ex As Exception
                Jalnevan.UserErr("Der angeforderte Datensatz konnte nicht gefunden werden. Möglicherweise ist die Datenbank inkonsistent!", "Datenbankfehler")
                Exit Sub
            End Try
        Next
        If found = False Then
            Jalnevan.UserErr("Der angeforderte Datensatz konnte nicht gefunden werden", "Datenbankfehler")
        End If

    End Sub

    Private Sub SuperGridControl1_RowAdded(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridRowAddedEventArgs) Handles SuperGridControl1.RowAdded

    End Sub

    Private Sub reloadGrid()

    End Sub


    ''' <summary>
    ''' Reacts to the user moving through the master grid. The detail is cleared before copying, so
    ''' fields the new row lacks do not keep values from the previous one. taxierung runs last
    ''' because it reads what the copy wrote.
    ''' </summary>
    Private Sub SuperGridControl1_RowActivated(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridRowActivatedEventArgs) Handles SuperGridControl1.RowActivated
        ' False while reloadGrid is filling the grid and until Load has finished its setup.
        If _GridInitialised = False Then Exit Sub
        Dim rowIndex As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)

        clearAllTextBoxes()
        copyGridDataIntoDetail(rowIndex)
        taxierung()

        ' Saving becomes possible once a row is shown in the detail.
        ToolStripButtonSpeichern1.Enabled = True

        Dim numRows As Integer = Me.SuperGridControl1.PrimaryGrid.Rows.Count
        ToolStripLabelGesamt.Text = "von " + numRows.ToString
        ' ActiveRow.Index is zero-based. With 3 rows and the second one active, the toolbar shows
        ' "2" and "von 3".
        Dim activeRow As Integer = Me.SuperGridControl1.ActiveRow.Index + 1
        ToolStripTextBoxCount.Text = activeRow.ToString

    End Sub


    ''' <summary>
    ''' Resets the whole detail panel: patient data, prescription fields, the five service lines,
    ''' travel data, summary fields, report label and button texts, the barcode and the appointment
    ''' grid. reloadGrid and RowActivated call it before filling. A field not reset here keeps the
    ''' previous row's value whenever the next row does not set it.
    ''' </summary>
    Private Sub clearAllTextBoxes()

        TextBoxPatientVorname.Text = ""
        TextBoxXPatientName.Text = ""
        TextBox_Kasse.Text = ""
        TextBox_GebDatum.Text = ""
        CheckBoxGebPflichtig.Checked = False
        CheckBoxGebFrei.Checked = False
        CheckBoxUnfall.Checked = False
        CheckBoxBVG.Checked = False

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

        ' Restores the texts for a prescription that has no therapy report yet.
        LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
        ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"

        ' An empty string resets the barcode together with the text fields.
        createBarcode128("")

        tools.SuperGrid.deleteAllRows(SuperGridControlTermine)
    End Sub


    ''' <summary>
    ''' Packs a new appointment for the given treatment row. Therapist and patient come from the
    ''' form-level __MittarbeiterIDX and __PatientIDX, and the Patient argument goes into Bemerkung.
    ''' Date and time are Date.MinValue, and category 6 and HMVTyp 1 are fixed.
    ''' </summary>
    Private Function copyTermindataIntoStruct(ByVal Heilmittel_IDX As Integer, ByVal Patient As String) As HMVSql.sTermin
        Dim sTerminOne As New HMVSql.sTermin
        sTerminOne.Therapeut = __MittarbeiterIDX
        sTerminOne.Datum = Date.MinValue
        sTerminOne.Uhrzeit = Date.MinValue
        sTerminOne.Behandlung_IDX = Heilmittel_IDX
        sTerminOne.Behandlung_2 = "False"
        sTerminOne.Bemerkung = Patient
        sTerminOne.Zugeordnet = True
        sTerminOne.Patient = __PatientIDX
        sTerminOne.Subject = ""
        sTerminOne.Text = ""
        sTerminOne.kategorie = 6
        sTerminOne.HMVTyp = 1
        Return sTerminOne
    End Function


    ''' <summary>
    ''' Packs one service line of the detail panel for the given Behandlung_IDX. n picks the
    ''' text-box group: 1 and 2 are the two remedies, 3 and 4 the two home visits, and 5 the
    ''' administration line. HMType becomes n − 1. Any other n returns a struct with only
    ''' Behandlung_IDX set.
    ''' </summary>
    Private Function copyHeilmitteldataIntoStruct(ByVal n As Integer, ByVal Behandlung_IDX As Integer) As HMVSql.sHeilmittel
        Dim HeilmittelOne As New HMVSql.sHeilmittel
        HeilmittelOne.Behandlung_IDX = Behandlung_IDX
        ' For n = 1, HMType is set last inside the Try, so a failed parse skips it and it keeps
        ' the struct's default. For n from 2 to 5 it is set before the Try and survives a failed
        ' parse.
        If n = 1 Then
            ' A failed parse stops the block at that field. Fields assigned before it keep their
            ' values; the rest stay at their defaults. An empty unit price, for example, leaves
            ' both prices and the co-payment unset.
            Try
                HeilmittelOne.Anzahl = System.Convert.ToInt32(TextBoxHeilmittelMenge1.Text)
                HeilmittelOne.Leistung = TextBoxLeistung1.Text
                HeilmittelOne.Beschreibung = TextBoxHeilmittelBeschreibung1.Text
                HeilmittelOne.EPreis = System.Convert.ToDouble(TextBoxEPreis1.Text)
                HeilmittelOne.GPreis = System.Convert.ToDouble(TextBoxGPreis1.Text)
                HeilmittelOne.Zuzahlg = System.Convert.ToDouble(TextBoxZuzahlg1.Text)
                HeilmittelOne.HMType = 0
            Catch ex As Exception

            End Try
        End If
        If n = 2 Then
            HeilmittelOne.HMType = 1
            Try
                HeilmittelOne.Anzahl = System.Convert.ToInt32(TextBoxHeilmittelMenge2.Text)
                HeilmittelOne.Leistung = TextBoxLeistung2.Text
                HeilmittelOne.Beschreibung = TextBoxHeilmittelBeschreibung2.Text
                HeilmittelOne.EPreis = System.Convert.ToDouble(TextBoxEPreis2.Text)
                HeilmittelOne.GPreis = System.Convert.ToDouble(TextBoxGPreis2.Text)
                HeilmittelOne.Zuzahlg = System.Convert.ToDouble(TextBoxZuzahlg2.Text)
            Catch ex As Exception

            End Try
        End If
        If n = 3 Then
            HeilmittelOne.HMType = 2
            Try
                HeilmittelOne.Anzahl = System.Convert.ToInt32(TextBoxMengeHausbesuch.Text)
                HeilmittelOne.Leistung = TextBoxLeistungHausbesuch.Text
                HeilmittelOne.Beschreibung = TextBoxBeschrHausbesuch.Text
                HeilmittelOne.EPreis = System.Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
                HeilmittelOne.GPreis = System.Convert.ToDouble(TextBoxGPreisHausbesuch.Text)
                HeilmittelOne.Zuzahlg = System.Convert.ToDouble(TextBoxZuzahlHausbesuch.Text)
            Catch ex As Exception
            End Try
        End If
        If n = 4 Then
            HeilmittelOne.HMType = 3
            Try
                HeilmittelOne.Anzahl = System.Convert.ToInt32(TextBoxMengeHausbesuch2.Text)
                HeilmittelOne.Leistung = TextBoxLeistungHausbesuch2.Text
                HeilmittelOne.Beschreibung = TextBoxBeschrHausbesuch2.Text
                HeilmittelOne.EPreis = System.Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
                HeilmittelOne.GPreis = System.Convert.ToDouble(TextBoxGPreisHausbesuch2.Text)
                HeilmittelOne.Zuzahlg = System.Convert.ToDouble(TextBoxZuzahlHausbesuch2.Text)
            Catch ex As Exception

            End Try
        End If
        If n = 5 Then
            HeilmittelOne.HMType = 4
            Try
                HeilmittelOne.Anzahl = System.Convert.ToInt32(TextBoxMengeVerwaltung.Text)
                HeilmittelOne.Leistung = TextBoxLeistungVerwaltung.Text
                HeilmittelOne.Beschreibung = TextBoxBeschrVerwaltung.Text
                HeilmittelOne.EPreis = System.Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
                HeilmittelOne.GPreis = System.Convert.ToDouble(TextBoxGPreisVerwaltung.Text)
                HeilmittelOne.Zuzahlg = System.Convert.ToDouble(TextBoxZuzahlgVerwaltung.Text)
            Catch ex As Exception

            End Try
        End If
        Return HeilmittelOne
    End Function

    ''' <summary>
    ''' Packs the prescription header from the detail panel and the form-level IDs. Travel quantity
    ''' and distance fall back to 0 when unparseable. Most other fields get fixed empty or False
    ''' values, and HMVTyp is fixed at 4.
    ''' </summary>
    Private Function copyVerordnungsdataIntoStruct() As HMVSql.sVerordnung
        Dim VerordnungOne As New HMVSql.sVerordnung
        VerordnungOne.Patient = __PatientIDX
        VerordnungOne.Arzt = __ArztIDX
        VerordnungOne.Rezept_Datum = TextBoxRezeptDatum.Text
        VerordnungOne.Rezept_Link = ""
        VerordnungOne.Soziale_Einrichtung = False
        VerordnungOne.Arztbericht = CheckBoxArztbericht.Checked
        VerordnungOne.Arztbericht_Link = ""
        VerordnungOne.Indikationsschluessel = ""
        VerordnungOne.ICD = ""
        VerordnungOne.Diagnose = ""
        VerordnungOne.Hausbesuch = CheckBoxHausbesuch.Checked
        VerordnungOne.Hausbesuch_Schl = TextBoxFahrtkostenSchluessel.Text
        Try
            VerordnungOne.Anzahl = System.Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch e As Exception
            VerordnungOne.Anzahl = 0
        End Try
        Try
            VerordnungOne.Entfernung = System.Convert.ToInt32(TextBoxEntfernung.Text)
        Catch e As Exception
            VerordnungOne.Entfernung = 0
        End Try
        VerordnungOne.Erstverordnung = ComboBoxErstFolgeVerordnung.Text
        VerordnungOne.Befund = ""
        VerordnungOne.Behandl_1_Schl = ""
        VerordnungOne.Behandl_2_Schl = ""
        VerordnungOne.freigegeben = False
        VerordnungOne.abgerechnet = False
        VerordnungOne.selbstzahler = False
        VerordnungOne.auserhalbRegelfall = CheckBoxAusserhalbRegelfall.Checked
        VerordnungOne.Behandlungsbegin = TextBoxRezeptDatum.Text
        VerordnungOne.Gruppentherapie = CheckBoxGruppentherapie.Checked
        VerordnungOne.Unfall = CheckBoxUnfall.Checked
        VerordnungOne.BVG = CheckBoxBVG.Checked
        VerordnungOne.HMVTyp = 4


        ' Besides filling the struct, this updates __Eigentuemr, so the next taxierung looks up
        ' the IK for this owner. CInt of a missing selection yields 0. A non-numeric value throws
        ' into the Catch, which also stores 0.
        Try
            Dim EigentuemerID As Integer = CInt(ComboBoxExEigentuemer.SelectedValue)
            VerordnungOne.Eigentuemer = EigentuemerID
            __Eigentuemr = EigentuemerID
        Catch ex As Exception
            VerordnungOne.Eigentuemer = 0
            __Eigentuemr = 0
        End Try
        ' A fixed Unfalltag string is stored whatever CheckBoxUnfall says.
        VerordnungOne.Unfalltag = "01.01.1970"
        Return VerordnungOne
    End Function

    ''' <summary>
    ''' Opens the patient picker modally. The returned ID is used only when the picker reports a
    ''' valid result; otherwise the detail is left unchanged.
    ''' </summary>
    Private Sub TextBoxXPatientName_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxXPatientName.ButtonCustomClick
        FormPatientSelectOnly.ShowDialog()
        Dim PatientID As Integer = FormPatientSelectOnly.GetResult()
        If FormPatientSelectOnly.resultValid Then
            LoadPatientDataIntoDetail(PatientID)
        End If
    End Sub


    ''' <summary>
    ''' Same pattern for the doctor picker: the doctor's data is loaded only when resultValid is
    ''' set.
    ''' </summary>
    Private Sub TextBox_ArztNr_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FormArtztSelectOnly.ShowDialog()
        Dim ArztID As Integer = FormArtztSelectOnly.GetResult()
        If FormArtztSelectOnly.resultValid Then
            LoadArztDataIntoDetail(ArztID)
        End If

    End Sub


    ''' <summary>
    ''' Runs on a click in the 'wahrgenommen' column. The active appointment row is marked in the
    ''' grid with a green status text. Its category is then set to 2 in the database, using the
    ''' row's IDX column, and the summary is recalculated.
    ''' </summary>
    Private Sub GridButtonEventW()
        Dim RowIdx As Integer = tools.SuperGrid.getActiveRowIdx(Me.SuperGridControlTermine)
        Dim IDX As Integer = tools.SuperGrid.getCellContent(Me.SuperGridControlTermine, RowIdx, "IDX")
        tools.SuperGrid.setCellContent(Me.SuperGridControlTermine, RowIdx, "Status", "wahrgenommen")
        tools.SuperGrid.setCellForeColor(Me.SuperGridControlTermine, RowIdx, "Status", Color.Green)
        sql.SQL.UpdateTerminKategorie(IDX, 2)
        taxierung()
    End Sub

    ''' <summary>
    ''' Runs on a click in the appointment grid's Button column. It passes the appointment grid,
    ''' type "4" and the first service code to HMVTools.termineFestlegen. The summary is
    ''' recalculated only when that call returns True.
    ''' </summary>
    Private Sub GridButtonEvent()
        If HMVTools.termineFestlegen(Me.SuperGridControlTermine, "4", TextBoxLeistung1.Text) = True Then
            taxierung()
        End If
    End Sub

End Class
