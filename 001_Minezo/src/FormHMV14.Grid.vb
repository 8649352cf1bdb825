' Lists prescription records of type __HMVTyp in SuperGridControl1 and switches the detail panels
' between read-only and editable. On load and on reload the grid is filled from HMVSql, with
' _GridInitialised cleared while rows are rebuilt. After a reload the first row is copied into the
' detail fields and taxierung builds the billing summary. That summary multiplies the unit prices
' from the detail text boxes by the number of attended appointments, adds the co-payment total and
' looks up the invoice number. ClearTaxierung runs first, because taxierung fills several result
' fields only when their count is above zero.
Partial Public Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Turns on the patient/doctor, prescription, remedy and diagnosis panels and the owner combo
    ''' box together; disableEdit turns off the same set.
    ''' </summary>
    Private Sub enableEdit()
        GroupBoxPatientArzt.Enabled = True
        GroupPanelVerordnung.Enabled = True
        GroupPanelHeilmittel.Enabled = True
        GroupPanelDiagnose.Enabled = True
        ComboBoxExEigentuemer.Enabled = True
    End Sub

    Private Sub disableEdit()
        GroupBoxPatientArzt.Enabled = False
        GroupPanelVerordnung.Enabled = False
        GroupPanelHeilmittel.Enabled = False
        GroupPanelDiagnose.Enabled = False
        ComboBoxExEigentuemer.Enabled = False
    End Sub

    Private Sub FormHMV13_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A failed fill shows a message, and the rest of the setup still runs on an empty or
        ' partly filled grid.
        Try
            BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            Call HMVSql.FillGrid(HMVSql.SelectAll(__HMVTyp), SuperGridControl1)
        Catch ex As Exception
            Call Jalnevan.UserMessageDataSetFillException(ex)
        End Try
        ' The form opens in view mode: nothing to save or cancel, no new prescription, and the
        ' detail panels locked.
        ToolStripButtonSpeichern1.Enabled = False
        _NeueVerordnung = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        Call disableEdit()
        ' The casts require the "Button" and "wahrgenommen" columns of the appointments grid to
        ' use a GridButtonXEditControl, or Load throws an InvalidCastException here.
        AddHandler CType(SuperGridControlTermine.PrimaryGrid.Columns("Button").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf GridButtonEvent
        AddHandler CType(SuperGridControlTermine.PrimaryGrid.Columns("wahrgenommen").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf GridButtonEventW
        tools.SuperGrid.enableRowCount(SuperGridControlTermine)
        tools.SuperGrid.enableRowCount(SuperGridControl1)
        ' Alternating row colours are turned on and coloured from user settings for both grids.
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableAlternate(SuperGridControlTermine, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        Me._GridInitialised = True
    End Sub

    Private Sub FormHMV13_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub reloadGrid(preset As Integer)
        Dim inhalt(,) As String
        _GridInitialised = False
        Try
            ' The data is selected before the rows are cleared, so if the select throws, the grid
            ' keeps its old rows.
            inhalt = HMVSql.SelectAll(__HMVTyp)
            BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            SuperGridControl1.PrimaryGrid.Rows.Clear()
            HMVSql.FillGrid(inhalt, SuperGridControl1)
        Catch ex As Exception
            Call Jalnevan.UserMessageDataSetFillException(ex)
        End Try
        _GridInitialised = True
        Call clearAllTextBoxes()
        ' With at least one row, row 0 becomes the detail record and the billing summary is
        ' rebuilt from the form-level __PatientIDX, __VerordnungIDX and __Eigentuemr values.
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            Call copyGridDataIntoDetail(0)
            Call taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
        End If
    End Sub

    ''' <summary>
    ''' Writes five detail fields back into the active grid row by fixed column index: 3
    ''' prescription date, 8 indication key, 9 ICD-10, 10 diagnosis and 26 treatment start. These
    ''' indexes must match the column layout that HMVSql.FillGrid produces.
    ''' </summary>
    Public Sub refreshTable()
        Dim rowIdx As Integer
        rowIdx = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        Call tools.SuperGrid.setCellContent(SuperGridControl1, rowIdx, 8, TextBoxIndikationsschluessel.Text)
        Call tools.SuperGrid.setCellContent(SuperGridControl1, rowIdx, 9, TextBoxICD10.Text)
        Call tools.SuperGrid.setCellContent(SuperGridControl1, rowIdx, 10, TextBoxDiagnose.Text)
        Call tools.SuperGrid.setCellContent(SuperGridControl1, rowIdx, 26, TextBoxBehandlungsbegin.Text)
        Call tools.SuperGrid.setCellContent(SuperGridControl1, rowIdx, 3, TextBoxRezeptDatum.Text)
    End Sub

    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click
        Call Me.reloadGrid(0)
    End Sub

    ''' <summary>
    ''' Builds the billing summary from the detail text boxes, so those boxes must already hold the
    ''' current record before this runs.
    ''' </summary>
    Private Sub taxierung(PatientIDX As Integer, VerordnungIDX As Integer, Eigentuemer As Integer)
        Call ClearTaxierung()
        Dim g_GesamtPreis As Double = 0
        Dim XIKLeistungserbringer As String = sql.user.LoadIKForUser(Eigentuemer)

        TextBoxXIKLeistungserbringer.Text = XIKLeistungserbringer
        Dim Heilanzahl1 As Integer
        Dim Heilanzahl2 As Integer
        Dim HausBesuchAnzahl1 As Integer
        Dim HausBesuchAnzahl2 As Integer
        Dim Wegegeldanzahl3 As Integer

        ' The number of attended appointments is the length of the returned array and multiplies
        ' every per-session price; with none attended, all per-session amounts and counts stay 0.
        Dim WahrgenommeneTermine = sql.SQL.LoadTermineWahrgenommen(__VerordnungIDX)
        Dim AnzahlWahrgenommeneTermine As Integer = WahrgenommeneTermine.Length

        Dim EPreis1 As Double
        Dim EPreis2 As Double
        Dim EPreisHausbesuch1 As Double
        Dim EPreisHausbesuch2 As Double
        Dim GPreisVerwaltung As Double
        Dim GPreisWegegeld As Double
        ' Each price is parsed on its own, and empty or unparsable text counts as 0 for that
        ' position only. Example: unit price 10.5 with 4 attended appointments gives 42.00.
        Try
            EPreis1 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(TextBoxEPreis1.Text) * AnzahlWahrgenommeneTermine, 2)
        Catch ex As Exception
            EPreis1 = 0
        End Try
        Try
            EPreis2 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(TextBoxEPreis2.Text) * AnzahlWahrgenommeneTermine, 2)
        Catch ex As Exception
            EPreis2 = 0
        End Try
        Try
            EPreisHausbesuch1 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(TextBoxEPreisHausbesuch.Text) * AnzahlWahrgenommeneTermine, 2)
        Catch ex As Exception
            EPreisHausbesuch1 = 0
        End Try
        Try
            EPreisHausbesuch2 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(TextBoxEPreisHausbesuch2.Text) * AnzahlWahrgenommeneTermine, 2)
        Catch ex As Exception
            EPreisHausbesuch2 = 0
        End Try
        ' The administration fee and travel price are added once and not multiplied by the
        ' appointment count.
        Try
            GPreisVerwaltung = Convert.ToDouble(TextBoxGPreisVerwaltung.Text)
        Catch ex As Exception
            GPreisVerwaltung = 0
        End Try
        Try
            GPreisWegegeld = Convert.ToDouble(TextBoxGPreis3.Text)
        Catch ex As Exception
            GPreisWegegeld = 0
        End Try
        ' Example: 42.00 + 0 + 20.00 + 0 + 10.00 + 0 gives a gross total of 72.00.
        g_GesamtPreis = EPreis1 + EPreis2 + EPreisHausbesuch1 + EPreisHausbesuch2 + GPreisVerwaltung + GPreisWegegeld
        TextBoxXGesBrutto.Text = tools.tools.ReformatDoubleDE(g_GesamtPreis)

        Dim GesamtZuzahlung As Double 'ist Gesamtzuzahlung über alle Termine!

        ' Only in per-appointment mode does the method's Boolean result count: false turns the
        ' total dark orange and sets the exceeded hint. Otherwise the result is ignored, and the
        ' box is always white with the hint removed. In both modes the total is read back from
        ' GesamtZuzahlung after the call.
        If My.Settings.ZuzahlTermingenau Then
            Dim allesAbgerechnet = sql.zuzahlung.calcZuzahlungVerordnung(PatientIDX, VerordnungIDX, GesamtZuzahlung)

            TextBoxGesZuzahlg.Text = tools.tools.ReformatDoubleDE(GesamtZuzahlung)

            If allesAbgerechnet Then
                TextBoxGesZuzahlg.BackColor = System.Drawing.Color.White
                StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
            Else
                TextBoxGesZuzahlg.BackColor = System.Drawing.Color.DarkOrange
                StaticText.SetHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
            End If
        Else
            Call sql.zuzahlung.calcZuzahlungVerordnung(PatientIDX, VerordnungIDX, GesamtZuzahlung)
            TextBoxGesZuzahlg.Text = tools.tools.ReformatDoubleDE(GesamtZuzahlung)
            TextBoxGesZuzahlg.BackColor = System.Drawing.Color.White
            StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
        End If



        ' A count is set only for positions with a positive amount, so an unpriced position keeps
        ' count 0 and its fields below are left as they are.
        If EPreis1 > 0 Then
            Heilanzahl1 = AnzahlWahrgenommeneTermine
        End If
        If EPreis2 > 0 Then
            Heilanzahl2 = AnzahlWahrgenommeneTermine
        End If
        If EPreisHausbesuch1 > 0 Then
            HausBesuchAnzahl1 = AnzahlWahrgenommeneTermine
        End If
        If EPreisHausbesuch2 > 0 Then
            HausBesuchAnzahl2 = AnzahlWahrgenommeneTermine
        End If
        ' The travel position gets the appointment count when its price is positive, even though
        ' its amount was not multiplied by that count.
        If GPreisWegegeld > 0 Then
            Wegegeldanzahl3 = AnzahlWahrgenommeneTermine
        End If

        If Heilanzahl1 > 0 Then
            TextBoxFaktorH1.Text = Heilanzahl1.ToString
            TextBoxHeilmittelPos1.Text = TextBoxLeistung1.Text
        End If
        If Heilanzahl2 > 0 Then
            TextBoxFaktorH2.Text = Heilanzahl2.ToString
            TextBoxHeilmittelPos2.Text = TextBoxLeistung2.Text
        End If

        If HausBesuchAnzahl1 > 0 Then
            TextBoxXFaktorHausbesuch1.Text = HausBesuchAnzahl1.ToString
            TextBoxXHausbesuch1.Text = TextBoxLeistungHausbesuch.Text
        End If
        If HausBesuchAnzahl2 > 0 Then
            TextBoxXfaktorHausbesuch2.Text = HausBesuchAnzahl2.ToString
            TextBoxXHausbesuch2.Text = TextBoxLeistungHausbesuch2.Text
        End If
        If Wegegeldanzahl3 > 0 Then
            TextBoxXFaktorH3.Text = Wegegeldanzahl3.ToString
            TextBoxHeilmittelPos3.Text = TextBoxLeistung3.Text
        End If

        Dim Wegegeldmenge As Integer
        Dim Wegegeldentfernung As Integer
        Dim Wegegeldschluessel As String
        ' A non-numeric quantity or distance is shown as 0.
        Try
            Wegegeldmenge = Convert.ToInt32(TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            Wegegeldmenge = 0
        End Try
        Try
            Wegegeldentfernung = Convert.ToInt32(TextBoxEntfernung.Text)
        Catch ex As Exception
            Wegegeldentfernung = 0
        End Try

        Wegegeldschluessel = TextBoxFahrtkostenSchluessel.Text

        TextBoxXWegegeld.Text = Wegegeldschluessel
        TextBoxXFaktorWegegeld.Text = Wegegeldmenge.ToString
        TextBoxXKm.Text = Wegegeldentfernung.ToString
        TextBoxXBelegnummer.Text = CStr(__VerordnungIDX)
        Dim Rechnungsnummer As String
        Dim sqlText As String
        ' Looks up the invoice number stored in DTAFile for the current prescription through the
        ' "Minezo" connection.
        sqlText = "SELECT [RechngsNr] FROM [DALDEMEX].[dbo].[DTAFile] where Verordnung = " & __VerordnungIDX.ToString
        Rechnungsnummer = sql.SQL.runSelectAtomicSql("Minezo", sqlText)
        ' A result of a single space is shown as "keine Rechnung vorhanden"; any other value is
        ' shown as returned.
        If Rechnungsnummer = " " Then
            TextBoxXRechnungsnummer.Text = "keine Rechnung vorhanden"
        Else
            TextBoxXRechnungsnummer.Text = Rechnungsnummer
        End If
        ' The invoice number field is red whether or not an invoice was found.
        TextBoxXRechnungsnummer.ForeColor = System.Drawing.Color.Red
    End Sub
    ''' <summary>
    ''' Resets the IK field, treatment positions 1–3, factors 1–2 and both totals before taxierung
    ''' recomputes them.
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
End Class
