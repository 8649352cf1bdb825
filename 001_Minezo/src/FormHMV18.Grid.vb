' Lists prescriptions in the main grid and shows the billing summary for whichever row is active.
' On load, the form fills the user table and the grid, locks the detail panels and wires the
' appointment grid's button columns. When a row is activated, its data is copied into the detail
' fields, and taxierung then reads the patient, prescription and owner fields to compute totals.
' _GridInitialised is cleared while the grid is being filled, so row activations fired by the
' refill are ignored. enableEdit and disableEdit toggle the same controls, so any new editable
' control must be added to both.
Partial Public Class FormHMV18
    Inherits System.Windows.Forms.Form

    Private Sub enableEdit()
        GroupBoxPatientArzt.Enabled = True
        GroupPanelVerordnung.Enabled = True
        GroupPanelHeilmittel.Enabled = True
        GroupPanelDiagnose.Enabled = True
        ComboBoxExEigentuemer.Enabled = True

        UcPatientSelector1.Enabled = True
        UcArztSelector1.Enabled = True
    End Sub
    Private Sub disableEdit()
        GroupBoxPatientArzt.Enabled = False
        GroupPanelVerordnung.Enabled = False
        GroupPanelHeilmittel.Enabled = False
        GroupPanelDiagnose.Enabled = False
        ComboBoxExEigentuemer.Enabled = False

        UcPatientSelector1.Enabled = False
        UcArztSelector1.Enabled = False
    End Sub
    ''' <summary>
    ''' Initialisierr die Form und läd den GridControll
    ''' </summary>
    Private Sub FormHMV13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            Call HMVSql.FillGrid(HMVSql.SelectAll(__HMVTyp), Me.SuperGridControl1)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try

        ' Saving stays disabled until a row is activated, because SuperGridControl1_RowActivated
        ' enables it.
        Me.ToolStripButtonSpeichern1.Enabled = False
        _NeueVerordnung = False
        Me.ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        ' If filling fails, the message is shown and initialisation still continues, leaving the
        ' grid empty but usable.
        Call disableEdit()
        'Adds Eventhandeler for Mouse_Click for the GridControl
        AddHandler CType(Me.SuperGridControlTermine.PrimaryGrid.Columns.Item("Button").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, New System.Windows.Forms.MouseEventHandler(Sub(o, s) GridButtonEventTerminFestlegen())
        AddHandler CType(Me.SuperGridControlTermine.PrimaryGrid.Columns.Item("wahrgenommen").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, New System.Windows.Forms.MouseEventHandler(Sub(o, s) GridButtonEventW())

        tools.SuperGrid.enableRowCount(Me.SuperGridControlTermine)
        tools.SuperGrid.enableRowCount(Me.SuperGridControl1)

        tools.SuperGrid.enableAlternate(Me.SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableAlternate(Me.SuperGridControlTermine, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        ' This is set last, so activations raised while styling or filling the grids do not load
        ' details too early.
        _GridInitialised = True
    End Sub

    ' Mono stacks the selectors under GroupBoxPatientArzt, which hides them
    Private Sub FormHMV18_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        UcArztSelector1.BringToFront() : UcPatientSelector1.BringToFront()
    End Sub

    Private Sub FormHMV13_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Public Sub reloadGrid(preset As Integer)

        ' While the flag is False, RowActivated events caused by clearing and refilling the rows
        ' do nothing.
        _GridInitialised = False
        Try

            ' The data is fetched before the rows are cleared, so a failing query throws before
            ' the grid is emptied and the old rows stay visible.
            Dim CachedData(,) As String = HMVSql.SelectAll(__HMVTyp)
            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            Me.SuperGridControl1.PrimaryGrid.Rows.Clear()
            HMVSql.FillGrid(CachedData, Me.SuperGridControl1)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
        _GridInitialised = True
        Call clearAllTextBoxes()

        ' Only when rows exist is the first row (index 0) loaded. copyGridDataIntoDetail must run
        ' before taxierung, because taxierung reads the ID fields it fills.
        If Me.SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            Call copyGridDataIntoDetail(0)
            Call taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
        End If
    End Sub
    Public Sub refreshTable()
        ' Writes the edited detail values back into the active row so the grid matches them
        ' without a reload. Columns 8, 9, 10, 26 and 3 must match the column order produced by
        ' HMVSql.FillGrid.
        Dim row As Integer = tools.SuperGrid.getActiveRowIdx(Me.SuperGridControl1)
        tools.SuperGrid.setCellContent(Me.SuperGridControl1, row, 8, TextBoxIndikationsschluessel.Text)
        tools.SuperGrid.setCellContent(Me.SuperGridControl1, row, 9, TextBoxXICD10.Text)
        tools.SuperGrid.setCellContent(Me.SuperGridControl1, row, 10, TextBoxXDiagnose.Text)
        tools.SuperGrid.setCellContent(Me.SuperGridControl1, row, 26, TextBoxBehandlungsbegin.Text)
        tools.SuperGrid.setCellContent(Me.SuperGridControl1, row, 3, TextBoxRezeptDatum.Text)
    End Sub

    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click
        Call reloadGrid(0)
    End Sub

    ''' <summary>
    ''' Computes the billing summary. Each unit price is multiplied by the number of attended
    ''' appointments and rounded to two decimals. The flat administration price is added once. Any
    ''' text that fails to parse counts as 0.
    ''' </summary>
    Private Sub taxierung(ByVal PatientIDX As Integer, ByVal VerordnungIDX As Integer, ByVal Eigentuemer As Integer)
        Call ClearTaxierung()

        Dim GesRechnung As Double = 0

        Dim IKLeistungsErbringer As String = sql.user.LoadIKForUser(Eigentuemer)
        Me.TextBoxXIKLeistungserbringer.Text = IKLeistungsErbringer

        Dim LeistungPos1 As Integer
        Dim LeistungPos2 As Integer
        Dim LeistungAnzahlHausbesuche As Integer
        Dim LeistungAnzahlHausbesuche2 As Integer
        Dim LeistungAnzahlGPreisEinzel As Integer
        ' The attended count comes from the __VerordnungIDX field, not from the VerordnungIDX
        ' parameter.
        Dim TerminsumEinzel As Integer = sql.SQL.LoadTermineWahrgenommen(__VerordnungIDX).Length

        Dim PreisPos1 As Double
        Try
            ' Example: unit price 20.5 with 10 attended appointments gives 205.00; an
            ' administration price of 10 then makes the gross total 215.00.
            PreisPos1 = sql.zuzahlung.RoundCorrect(System.Convert.ToDouble(Me.TextBoxEPreis1.Text) * TerminsumEinzel, 2)
        Catch ex As Exception
            PreisPos1 = 0
        End Try
        Dim PreisPos2 As Double
        Try
            PreisPos2 = sql.zuzahlung.RoundCorrect(System.Convert.ToDouble(Me.TextBoxEPreis2.Text) * TerminsumEinzel, 2)
        Catch ex As Exception
            PreisPos2 = 0
        End Try
        Dim PreisHausbesuch As Double
        Try
            PreisHausbesuch = sql.zuzahlung.RoundCorrect(System.Convert.ToDouble(Me.TextBoxEPreisHausbesuch.Text) * TerminsumEinzel, 2)
        Catch ex As Exception
            PreisHausbesuch = 0
        End Try
        Dim PreisHausbesuch2 As Double
        Try
            PreisHausbesuch2 = sql.zuzahlung.RoundCorrect(System.Convert.ToDouble(Me.TextBoxEPreisHausbesuch2.Text) * TerminsumEinzel, 2)
        Catch ex As Exception
            PreisHausbesuch2 = 0
        End Try
        Dim PreisGPreis As Double
        Try
            PreisGPreis = System.Convert.ToDouble(Me.TextBoxGPreisVerwaltung.Text)
        Catch ex As Exception
            PreisGPreis = 0
        End Try

        GesRechnung = PreisPos1 + PreisPos2 + PreisHausbesuch + PreisHausbesuch2 + PreisGPreis
        Me.TextBoxXGesBrutto.Text = tools.tools.ReformatDoubleDE(GesRechnung)
        Dim Zuzahlung As Double
        ' With ZuzahlTermingenau on, a False result from calcZuzahlungVerordnung turns the field
        ' orange and sets the over-limit hint. With the setting off, the same call is made only
        ' for its amount, and the field is always reset to white.
        If (My.Settings.ZuzahlTermingenau) Then
            Dim state As Boolean = sql.zuzahlung.calcZuzahlungVerordnung(PatientIDX, VerordnungIDX, Zuzahlung)
            Me.TextBoxGesZuzahlg.Text = tools.tools.ReformatDoubleDE(Zuzahlung)
            If state Then
                Me.TextBoxGesZuzahlg.BackColor = Color.White
                Call StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
            Else
                Me.TextBoxGesZuzahlg.BackColor = Color.DarkOrange
                Call StaticText.SetHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
            End If
        Else
            sql.zuzahlung.calcZuzahlungVerordnung(PatientIDX, VerordnungIDX, Zuzahlung)
            Me.TextBoxGesZuzahlg.Text = tools.tools.ReformatDoubleDE(Zuzahlung)
            Me.TextBoxGesZuzahlg.BackColor = Color.White
            Call StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
        End If
        ' A position gets a count only when its price is positive, so a position with no price or
        ' no attended appointments leaves its factor field untouched.
        If PreisPos1 > 0 Then
            LeistungPos1 = TerminsumEinzel
        End If
        If PreisPos2 > 0 Then
            LeistungPos2 = TerminsumEinzel
        End If
        If PreisHausbesuch > 0 Then
            LeistungAnzahlHausbesuche = TerminsumEinzel
        End If
        If PreisHausbesuch2 > 0 Then
            LeistungAnzahlHausbesuche2 = TerminsumEinzel
        End If
        Try
            ' Only decides whether the administration line label is shown; the count itself is not
            ' written to any field.
            LeistungAnzahlGPreisEinzel = System.Convert.ToInt32(Me.TextBoxMengeVerwaltung.Text)
        Catch ex As Exception
            LeistungAnzahlGPreisEinzel = 0
        End Try

        If LeistungPos1 > 0 Then
            Me.TextBoxFaktorH1.Text = LeistungPos1.ToString
            Me.TextBoxHeilmittelPos1.Text = Me.TextBoxLeistung1.Text
        End If
        If LeistungPos2 > 0 Then
            Me.TextBoxFaktorH2.Text = LeistungPos2.ToString
            Me.TextBoxHeilmittelPos2.Text = Me.TextBoxLeistung2.Text
        End If
        If LeistungAnzahlHausbesuche > 0 Then
            Me.TextBoxXFaktorHausbesuch1.Text = LeistungAnzahlHausbesuche.ToString
            Me.TextBoxXHausbesuch1.Text = Me.TextBoxLeistungHausbesuch.Text
        End If
        If LeistungAnzahlHausbesuche2 > 0 Then
            Me.TextBoxXfaktorHausbesuch2.Text = LeistungAnzahlHausbesuche2.ToString
            Me.TextBoxXHausbesuch2.Text = Me.TextBoxLeistungHausbesuch2.Text
        End If
        If LeistungAnzahlGPreisEinzel > 0 Then
            Me.TextBoxHeilmittelPos3.Text = Me.TextBoxLeistungVerwaltung.Text
        End If
        Dim Densum As Integer
        Try
            Densum = System.Convert.ToInt32(Me.TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            Densum = 0
        End Try

        Dim km As Integer
        Try
            km = System.Convert.ToInt32(Me.TextBoxEntfernung.Text)
        Catch ex As Exception
            km = 0
        End Try

        Dim schluessel As String = Me.TextBoxFahrtkostenSchluessel.Text

        Me.TextBoxXWegegeld.Text = schluessel
        Me.TextBoxXFaktorWegegeld.Text = Densum.ToString
        Me.TextBoxXKm.Text = km.ToString
        Me.TextBoxXBelegnummer.Text = CStr(__VerordnungIDX)
        ' The prescription ID is concatenated directly into the query text to look up an existing
        ' invoice number.
        Dim joinedSQLStatement As String = "SELECT [RechngsNr] FROM [DALDEMEX].[dbo].[DTAFile] where Verordnung = " & __VerordnungIDX.ToString
        Dim preset As String = sql.SQL.runSelectAtomicSql("Minezo", joinedSQLStatement)
        ' A single-space result is treated as "no invoice found" and replaced by a readable text.
        ' The number is always shown in red.
        If preset = " " Then
            Me.TextBoxXRechnungsnummer.Text = "keine Rechnung vorhanden"
        Else
            Me.TextBoxXRechnungsnummer.Text = preset
        End If
        Me.TextBoxXRechnungsnummer.ForeColor = Color.Red
    End Sub
    ''' <summary>
    ''' Clears only the position, factor, IK and total fields. The travel, house-visit and invoice
    ''' fields are overwritten later in taxierung, or conditionally left as they were.
    ''' </summary>
    Private Sub ClearTaxierung()
        Call Me.TextBoxXIKLeistungserbringer.Clear()
        Call Me.TextBoxHeilmittelPos1.Clear()
        Call Me.TextBoxFaktorH1.Clear()

        Call Me.TextBoxHeilmittelPos2.Clear()
        Call Me.TextBoxFaktorH2.Clear()

        Call Me.TextBoxHeilmittelPos3.Clear()

        Call Me.TextBoxXGesBrutto.Clear()
        Call Me.TextBoxGesZuzahlg.Clear()
    End Sub

    ''' <summary>
    ''' Scans every row, comparing column 0 with the requested ID, and makes the matching cell
    ''' active. The loop does not stop at a match, so with duplicate IDs the last matching row ends
    ''' up active.
    ''' </summary>
    Public Sub presetGrid(ByVal VerordnungIDX As Integer)
        Dim i As Integer = 0
        Dim found As Boolean = False
        For i = 0 To Me.SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim preset As String = CStr(tools.SuperGrid.getCellContent(Me.SuperGridControl1, i, 0))
            Try
                ' A non-numeric value in column 0 makes Convert.ToInt32 throw. That shows an
                ' inconsistency message and stops the scan before the "not found" message can
                ' appear.
                If VerordnungIDX = System.Convert.ToInt32(preset) Then
                    Dim setCell As DevComponents.DotNetBar.SuperGrid.GridCell = Me.SuperGridControl1.GetCell(i, 0)

                    Me.SuperGridControl1.PrimaryGrid.SetActiveCell(setCell)
                    found = True
                End If
            Catch ex As Exception
                UserErr("Der angeforderte Datensatz konnte nicht gefunden werden. Möglicherweise ist die Datenbank inkonsistent!", "Datenbankfehler")
                Exit Sub
            End Try
        Next
        If found = False Then
            UserErr("Der angeforderte Datensatz konnte nicht gefunden werden", "Datenbankfehler")
        End If
    End Sub
    Private Sub SuperGridControl1_RowAdded(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridRowAddedEventArgs) Handles SuperGridControl1.RowAdded
    End Sub

    Private Sub reloadGrid()

    End Sub
    ''' <summary>
    ''' The guard skips activations raised while the grid is being built or reloaded.
    ''' </summary>
    Private Sub SuperGridControl1_RowActivated(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridRowActivatedEventArgs) Handles SuperGridControl1.RowActivated

        If _GridInitialised Then
            ' This holds the active row's index, not a prescription ID; copyGridDataIntoDetail
            ' takes a row index.
            Dim selectedVerordnung As Integer = tools.SuperGrid.getActiveRowIdx(Me.SuperGridControl1)
            Call clearAllTextBoxes()

            Call copyGridDataIntoDetail(selectedVerordnung)
            Call taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
            Me.ToolStripButtonSpeichern1.Enabled = True
            Dim UpperBound As Integer = Me.SuperGridControl1.PrimaryGrid.Rows.Count
            Me.ToolStripLabelGesamt.Text = "von " & UpperBound.ToString
            ' The counter shows a 1-based position, for example "3" next to "von 12" for the third
            ' of twelve rows.
            Me.ToolStripTextBoxCount.Text = (Me.SuperGridControl1.ActiveRow.Index + 1).ToString

        End If

    End Sub
End Class
