' Loads the records returned by HMVSql.SelectAll("3") into SuperGridControl1 and mirrors the
' active row into the detail fields of the form. Each time the grid is refilled or another row is
' activated, the same sequence runs: clearAllTextBoxes, then copyGridDataIntoDetail, then
' taxierung, which fills the billing summary from the freshly copied amounts. The flag
' _GridInitialised is the shared guard: it stays False while the grid is being filled, so
' RowActivated ignores activations until the grid is complete. refreshTable writes edited detail
' values back into fixed columns of the active row, and presetGrid selects a row by its id in
' column 0.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Layout
Imports tools

Partial Public Class FormHMVPrivat
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Re-enables the same five panels and the owner combo box that disableEdit locks; keep the two
    ''' lists in step when adding editable panels.
    ''' </summary>
    Private Sub enableEdit()
        Me.GroupBoxPatientArzt.Enabled = True
        GroupPanelVerordnung.Enabled = True
        GroupPanelHeilmittel.Enabled = True
        GroupPanelDiagnose.Enabled = True
        ComboBoxExEigentuemer.Enabled = True
    End Sub
    ''' <summary>
    ''' Load calls this, so the form opens read-only until something calls enableEdit.
    ''' </summary>
    Private Sub disableEdit()
        GroupBoxPatientArzt.Enabled = False
        GroupPanelVerordnung.Enabled = False
        GroupPanelHeilmittel.Enabled = False
        GroupPanelDiagnose.Enabled = False
        ComboBoxExEigentuemer.Enabled = False
    End Sub

    ' Form Events
    Private Sub FormHMVPr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Users are filled before the grid. If either call throws, the message is shown and
            ' setup continues, leaving the grid empty but the form usable.
            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)

            HMVSql.FillGrid(HMVSql.SelectAll("3"), SuperGridControl1)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try

        ' Saving and cancelling stay off until a row is activated or an edit starts;
        ' _NeueVerordnung marks that no new prescription is in progress.
        ToolStripButtonSpeichern1.Enabled = False
        _NeueVerordnung = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        disableEdit()

        ' The cast requires the "Button" column's editor to be a GridButtonXEditControl, or Load
        ' throws InvalidCastException. The handler is attached only here, once per form instance.
        AddHandler CType(Me.SuperGridControlTermine.PrimaryGrid.Columns("Button").EditControl,
               DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf Me.GridButtonEvent

        ' Same pattern for the "wahrgenommen" column, routed to its own handler GridButtonEventW.
        AddHandler CType(Me.SuperGridControlTermine.PrimaryGrid.Columns("wahrgenommen").EditControl,
       DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf Me.GridButtonEventW

        SuperGrid.enableRowCount(Me.SuperGridControlTermine)
        SuperGrid.enableRowCount(Me.SuperGridControl1)
        SuperGrid.enableAlternate(Me.SuperGridControl1, My.Settings.Tabelle_Alternierend,
                                  My.Settings.Tabelle_Alternierend_Color)
        SuperGrid.enableAlternate(Me.SuperGridControlTermine, My.Settings.Tabelle_Alternierend,
                                  My.Settings.Tabelle_Alternierend_Color)


        ' Set only after the grid is filled, so any RowActivated raised during FillGrid above
        ' returned early.
        _GridInitialised = True
    End Sub
    Private Sub FormHMV13_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' The preset argument is not read; every call reloads the full list and shows the first row.
    ''' </summary>
    Private Sub reloadGrid(preset As Integer)
        Dim records As String(,)
        ' Lowering the flag while rows are cleared and refilled keeps RowActivated from copying a
        ' half-built grid into the detail fields.
        _GridInitialised = False
        Try
            records = HMVSql.SelectAll("3")
            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            SuperGridControl1.PrimaryGrid.Rows.Clear()
            HMVSql.FillGrid(records, SuperGridControl1)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try

        _GridInitialised = True

        'Grid wurde aktualisiert, nun wurden die Detailfelder mit den falschen Daten angezeigt und müssen geleert werden
        clearAllTextBoxes()

        ' On an empty result the details stay blank and no billing summary is computed; otherwise
        ' row 0 is shown.
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            copyGridDataIntoDetail(0)
            taxierung()
        End If
    End Sub

    ''' <summary>
    ''' The column numbers 3, 8, 9, 10 and 26 must match the column layout FillGrid produces, or the
    ''' edited values land in the wrong cells.
    ''' </summary>
    Public Sub refreshTable()
        ' Wird verwendet, um beim Speichern einige Felder zu aktualisieren
        Dim ActiveRowIndex As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)

        SuperGrid.setCellContent(SuperGridControl1, ActiveRowIndex, 8, TextBoxIndikationsschluessel.Text)
        SuperGrid.setCellContent(SuperGridControl1, ActiveRowIndex, 9, TextBoxICD10.Text)
        SuperGrid.setCellContent(SuperGridControl1, ActiveRowIndex, 10, TextBoxDiagnose.Text)
        SuperGrid.setCellContent(SuperGridControl1, ActiveRowIndex, 26, TextBoxBehandlungsbegin.Text)
        SuperGrid.setCellContent(SuperGridControl1, ActiveRowIndex, 3, TextBoxRezeptDatum.Text)
    End Sub
    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click
        reloadGrid(0)
    End Sub

    Private Sub taxierung()
        ClearTaxierung()
        ' Taxierung
        ' 1.Leistungserbringer
        Dim BruttoPreis As Double = 0.0
        Dim GesZuzahlg As Double = 0.0

        Dim FaktorH1, FaktorH2, MengeHausbesuch, MengeHausbesuch2, MengeVerwaltung, FahrtkostenMenge, Entfernung As Integer
        Dim GPreis1, GPreis2, GPreisHausbesuch, GPreisHausbesuch2, GPreisVerwaltung As Double
        Dim Zuzahlg1, Zuzahlg2, ZuzahlgHausbesuch, ZuzahlgHausbesuch2, ZuzahlgVerwaltung As Double
        ' Der/die LE ist der/die EigentümerIn
        Dim IK As String = sql.user.LoadIKForUser(__Eigentuemr)

        TextBoxXIKLeistungserbringer.Text = IK

        ' Hier liegt die Berechnung der Heilmittelpositionen und des Hausbesuches
        Try
            GPreis1 = Convert.ToDouble(TextBoxGPreis1.Text)
        Catch ex As Exception
            GPreis1 = 0.0
        End Try
        Try
            GPreis2 = Convert.ToDouble(TextBoxGPreis2.Text)
        Catch ex As Exception
            GPreis2 = 0.0
        End Try
        Try
            GPreisHausbesuch = Convert.ToDouble(TextBoxGPreisHausbesuch.Text)
        Catch ex As Exception
            GPreisHausbesuch = 0.0
        End Try
        Try
            GPreisHausbesuch2 = Convert.ToDouble(TextBoxGPreisHausbesuch2.Text)
        Catch ex As Exception
            GPreisHausbesuch2 = 0.0
        End Try
        Try
            GPreisVerwaltung = Convert.ToDouble(TextBoxGPreisVerwaltung.Text)
        Catch ex As Exception
            GPreisVerwaltung = 0.0
        End Try
        BruttoPreis = GPreis1 + GPreis2 + GPreisHausbesuch + GPreisHausbesuch2 + GPreisVerwaltung
        ' The gross total is formatted through ReformatDoubleDE, while the co-payment total below
        ' uses plain ToString.
        TextBoxXGesBrutto.Text = tools.tools.ReformatDoubleDE(BruttoPreis)

        Try
            Zuzahlg1 = Convert.ToDouble(TextBoxZuzahlg1.Text)
        Catch ex As Exception
            Zuzahlg1 = 0.0
        End Try
        Try
            Zuzahlg2 = Convert.ToDouble(TextBoxZuzahlg2.Text)
        Catch ex As Exception
            Zuzahlg2 = 0.0
        End Try
        Try
            ZuzahlgHausbesuch = Convert.ToDouble(TextBoxZuzahlHausbesuch.Text)
        Catch ex As Exception
            ZuzahlgHausbesuch = 0.0
        End Try
        Try
            ZuzahlgHausbesuch2 = Convert.ToDouble(TextBoxZuzahlHausbesuch2.Text)
        Catch ex As Exception
            ZuzahlgHausbesuch2 = 0.0
        End Try
        Try
            ZuzahlgVerwaltung = Convert.ToDouble(TextBoxZuzahlgVerwaltung.Text)
        Catch ex As Exception
            ZuzahlgVerwaltung = 0.0
        End Try

        GesZuzahlg = Zuzahlg1 + Zuzahlg2 + ZuzahlgHausbesuch + ZuzahlgHausbesuch2 + ZuzahlgVerwaltung
        TextBoxGesZuzahlg.Text = GesZuzahlg.ToString

        ' Faktorfelder

        ' Faktoren
        ' Menge aus des Fensters mit den Heilmitteln auf den text der Faktoren kopieren
        Try
            FaktorH1 = Convert.ToInt32(TextBoxHeilmittelMenge1.Text)
        Catch ex As Exception
            FaktorH1 = 0
        End Try
        Try
            FaktorH2 = Convert.ToInt32(TextBoxHeilmittelMenge2.Text)
        Catch ex As Exception
            FaktorH2 = 0
        End Try
        Try
            MengeHausbesuch = Convert.ToInt32(TextBoxMengeHausbesuch.Text)
        Catch ex As Exception
            MengeHausbesuch = 0
        End Try
        Try
            MengeHausbesuch2 = Convert.ToInt32(TextBoxMengeHausbesuch2.Text)
        Catch ex As Exception
            MengeHausbesuch2 = 0
        End Try
        Try
            MengeVerwaltung = Convert.ToInt32(TextBoxMengeVerwaltung.Text)
        Catch ex As Exception
            MengeVerwaltung = 0
        End Try


        ' Factor and position boxes are written only for quantities above zero. Otherwise they
        ' keep the empty text set earlier, which is why callers run clearAllTextBoxes first;
        ' ClearTaxierung alone does not reset the house-visit or mileage boxes.
        If FaktorH1 > 0 Then
            TextBoxFaktorH1.Text = FaktorH1.ToString
            TextBoxHeilmittelPos1.Text = TextBoxLeistung1.Text
        End If
        If FaktorH2 > 0 Then
            TextBoxFaktorH2.Text = FaktorH2.ToString
            TextBoxHeilmittelPos2.Text = TextBoxLeistung2.Text
        End If

        If MengeHausbesuch > 0 Then
            TextBoxXFaktorHausbesuch1.Text = MengeHausbesuch.ToString
            TextBoxXHausbesuch1.Text = TextBoxLeistungHausbesuch.Text
        End If

        If MengeHausbesuch2 > 0 Then
            TextBoxXfaktorHausbesuch2.Text = MengeHausbesuch2.ToString
            TextBoxXHausbesuch2.Text = TextBoxLeistungHausbesuch2.Text
        End If

        ' The administration line gets only a position text; no factor box is filled for it.
        If MengeVerwaltung > 0 Then
            TextBoxHeilmittelPos3.Text = TextBoxLeistungVerwaltung.Text
        End If
        ' Km und Wegegeld
        Try
            FahrtkostenMenge = Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            FahrtkostenMenge = 0
        End Try
        Try
            Entfernung = Convert.ToInt32(TextBoxEntfernung.Text)
        Catch ex As Exception
            Entfernung = 0
        End Try
        ' Mileage values are copied as parsed, so a non-numeric distance shows as "0" rather than
        ' the typed text.
        Dim Wegegeld As String = TextBoxFahrtkostenSchluessel.Text
        TextBoxXWegegeld.Text = Wegegeld
        TextBoxXFaktorWegegeld.Text = FahrtkostenMenge.ToString
        TextBoxXKm.Text = Entfernung.ToString

        ' 2. Leistungsempfänger
        ' uninteressant, enthält nur ID-Nr, Behandlungstage, Versichertenart
    End Sub
    ''' <summary>
    ''' Resets only the IK, the two remedy positions and factors, the third position and both
    ''' totals; the remaining summary boxes are reset by clearAllTextBoxes.
    ''' </summary>
    Private Sub ClearTaxierung()
        TextBoxXIKLeistungserbringer.Text = ""
        TextBoxHeilmittelPos1.Text = ""
        TextBoxFaktorH1.Text = ""
        TextBoxHeilmittelPos2.Text = ""
        TextBoxFaktorH2.Text = ""
        TextBoxHeilmittelPos3.Text = ""
        TextBoxXGesBrutto.Text = ""
        TextBoxGesZuzahlg.Text = ""
    End Sub
    ''' <summary>
    ''' Scans every row and compares column 0 as an integer. The loop does not stop on a match, so
    ''' if several rows share the id the last one stays active. A cell that is not a valid integer
    ''' aborts the search with a database error. Example: presetGrid(42) with "42" in row 3
    ''' activates row 3.
    ''' </summary>
    Public Sub presetGrid(VerordnungIDX As Integer)
        ' Sucht den Eintrag mit der VerordnungIDX und übergibt den Datensatz an die Funktion zur Befüllung der Detailfelder
        Dim i As Integer = 0
        Dim found As Boolean = False

        For i = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim IDX As String = SuperGrid.getCellContent(SuperGridControl1, i, 0)
            Try
                If VerordnungIDX = Convert.ToInt32(IDX) Then
                    ' In dieser Zeile steht der gesuchte Patient
                    Dim Row_ As GridRow = SuperGridControl1.PrimaryGrid.GetRowFromIndex(i)
                    SuperGridControl1.PrimaryGrid.SetActiveRow(Row_)
                    found = True
                End If
            Catch ex As Exception
                UserErr("Der angeforderte Datensatz konnte nicht gefunden werden. Möglicherweise ist die Datenbank inkonsistent!", "Datenbankfehler")
                Exit Sub
            End Try
        Next
        ' Reported only when no row matched and every id cell parsed.
        If Not found Then
            UserErr("Der angeforderte Datensatz konnte nicht gefunden werden", "Datenbankfehler")
        End If
    End Sub
    Private Sub SuperGridControl1_RowAdded(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridRowAddedEventArgs) Handles SuperGridControl1.RowAdded
    End Sub
    Private Sub reloadGrid()
    End Sub
    Private Sub SuperGridControl1_RowActivated(sender As Object, e As GridRowActivatedEventArgs) Handles SuperGridControl1.RowActivated
        'Declarations
        Dim Count As Integer
        ' Ignores activations fired while Load or reloadGrid is still filling the grid.
        If Not _GridInitialised Then
            Exit Sub
        End If

        ' Aufgerufen wird dieser Event beim Klick auf eine andere Zeile als die aktuell gewählte
        ' es wird der Index dieser Zeile ermittelt und die Detailfelder geleert, um Konflikte zu vermeiden
        Dim RowIndex As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)
        ' Felder löschen
        clearAllTextBoxes()
        ' Detailfelder mit neuem Inhalt befüllen
        copyGridDataIntoDetail(RowIndex)
        taxierung()
        ' Saving becomes possible only once a row has been shown in the details.
        ToolStripButtonSpeichern1.Enabled = True
        Count = SuperGridControl1.PrimaryGrid.Rows.Count
        ' With 12 rows the label reads "von 12".
        ToolStripLabelGesamt.Text = "von " + Count.ToString
        ' The grid index is zero-based, the counter one-based: active index 4 in a 12-row grid
        ' shows "5" next to "von 12".
        Dim activeRow As Integer = SuperGridControl1.ActiveRow.Index + 1
        ToolStripTextBoxCount.Text = activeRow.ToString()

    End Sub

    ''' <summary>
    ''' Empties every detail, billing and report field so that values of the previously shown row
    ''' cannot survive into the next one. Called before each copyGridDataIntoDetail.
    ''' </summary>
    Private Sub clearAllTextBoxes()
        ' Hier wird eine Prozedur schreiben, die aller Detailfelder leert
        ' Kopfdaten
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

        ' Heilmittel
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

        ' Diagnose
        TextBoxIndikationsschluessel.Text = ""

        TextBoxICD10.Text = ""
        TextBoxDiagnose.Text = ""
        TextBoxBefund.Text = ""
        CheckBoxArztbericht.Checked = False
        CheckBoxHausbesuch.Checked = False

        ' Verordnung
        ComboBoxErstFolgeVerordnung.Text = ""
        CheckBoxGruppentherapie.Checked = False

        CheckBoxAusserhalbRegelfall.Checked = False
        TextBoxBehandlungsbegin.Text = ""

        TextBoxFahrtkostenMenge.Text = ""
        ' TextBoxEntfernung is already cleared above; the second assignment has no further effect.
        TextBoxEntfernung.Text = ""
        TextBoxFahrtkostenSchluessel.Text = ""

        '' Abrechnung
        TextBoxXBelegnummer.Text = ""
        TextBoxXRechnungsnummer.Text = ""

        '' Taxierung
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

        ' Taxierung2
        TextBoxXIKLeistungserbringer.Text = ""

        TextBoxXfaktorHausbesuch2.Text = ""

        ' Arztbericht
        TextBoxArztbericht.Text = ""
        ' Restores the "no report yet" state; copyGridDataIntoDetail presumably overwrites it when
        ' the row has a report.
        LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
        ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"

        ' Barcode
        ' Muss in diesem Form stehen, weil der Barcode bei der Anmeldung erstellt wird 
        createBarcode128("")
        ' Termine
        SuperGrid.deleteAllRows(Me.SuperGridControlTermine)
    End Sub

    ''' <summary>
    ''' Builds an appointment record for a remedy with no date or time set yet. Therapist and
    ''' patient come from the form fields __MittarbeiterIDX and __PatientIDX, so both must be set
    ''' before the call. The Patient argument ends up in Bemerkung, not in Patient.
    ''' </summary>
    Private Function copyTermindataIntoStruct(ByVal Heilmittel_IDX As Integer, Patient As String) As HMVSql.sTermin
        Dim Termin As HMVSql.sTermin
        Termin.Therapeut = __MittarbeiterIDX
        Termin.Datum = Nothing
        Termin.Uhrzeit = Nothing
        Termin.Behandlung_IDX = Heilmittel_IDX
        ' Behandlung_2 is stored as the text "False", not as a Boolean.
        Termin.Behandlung_2 = "False"
        Termin.Bemerkung = Patient
        Termin.Zugeordnet = True
        Termin.Patient = __PatientIDX
        Termin.Subject = ""
        Termin.Text = ""
        ' Category and HMVTyp are fixed for every appointment created here; a caller needing other
        ' values must change them on the returned structure.
        Termin.kategorie = 6
        Termin.HMVTyp = 1
        Return Termin
    End Function
End Class
