' Handles the form's grid and detail behaviour: the main grid is filled with one type of record,
' the active row is copied into the detail fields, and a billing breakdown is computed from those
' fields. Load fills the user table and the grid, locks the edit panels, wires the appointment
' grid's buttons and sets _GridInitialised last. That flag makes RowActivated ignore activations
' that happen while rows are being cleared and refilled. Row activation and reload both follow the
' same order: clear the detail fields, copy a row in, then call taxierung, which reads the fields
' that were just filled.
#Region "Imports"

Imports System.BitConverter
Imports System.Security.Cryptography
Imports TXTextControl
Imports Zen.Barcode
Imports DevComponents
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Data.SqlClient
Imports eDocumentationPrintout
Imports TwainLib
Imports DevComponents.Editors
Imports dataDTAUS

#End Region

Partial Public Class FormHMV13
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Enable disalbe edit"

    ''' <summary>
    ''' enableEdit and disableEdit switch the same five controls; a control added to one must be
    ''' added to the other, or it stays locked or stays editable.
    ''' </summary>
    Private Sub enableEdit()
        Me.GroupBoxPatientArzt.Enabled = True
        Me.GroupPanelVerordnung.Enabled = True
        Me.GroupPanelHeilmittel.Enabled = True
        Me.GroupPanelDiagnose.Enabled = True
        Me.ComboBoxExEigentuemer.Enabled = True
    End Sub

    Private Sub disableEdit()
        Me.GroupBoxPatientArzt.Enabled = False
        Me.GroupPanelVerordnung.Enabled = False
        Me.GroupPanelHeilmittel.Enabled = False
        Me.GroupPanelDiagnose.Enabled = False
        Me.ComboBoxExEigentuemer.Enabled = False
    End Sub

#End Region

#Region "Form load"

    ''' <summary>
    ''' If filling fails, the error is only reported and the rest still runs, so the form opens
    ''' locked with an empty grid. Save and cancel start disabled and no new prescription is
    ''' pending.
    ''' </summary>
    Private Sub FormHMV13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.BenutzerTableAdapter1.Fill(Me.DataSet1.Benutzer)

            HMVSql.FillGrid(HMVSql.SelectAll(__HMVTyp), SuperGridControl1)

        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try

        Me.ToolStripButtonSpeichern1.Enabled = False
        _NeueVerordnung = False
        Me.ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        disableEdit()

        ' The handlers are attached to each column's edit control rather than to individual cells,
        ' so one handler serves the button in every appointment row.
        AddHandler DirectCast(SuperGridControlTermine.PrimaryGrid.Columns("Button").EditControl, GridButtonXEditControl).MouseClick, AddressOf GridButtonEvent
        AddHandler DirectCast(SuperGridControlTermine.PrimaryGrid.Columns("wahrgenommen").EditControl, GridButtonXEditControl).MouseClick, AddressOf GridButtonEventW

        tools.SuperGrid.enableRowCount(SuperGridControlTermine)
        tools.SuperGrid.enableRowCount(SuperGridControl1)
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableAlternate(SuperGridControlTermine, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        ' This is set only after setup is done, so RowActivated does nothing during the initial
        ' fill.
        _GridInitialised = True

    End Sub

#End Region

    Private Sub FormHMV13_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub reloadGrid()
    End Sub

    ''' <summary>
    ''' The detail fields are cleared first so values from the previous row cannot survive into the
    ''' new one. Pricing then runs on the freshly copied fields, and saving is enabled.
    ''' </summary>
    Private Sub SuperGridControl1_RowActivated(sender As Object, e As GridRowActivatedEventArgs) Handles SuperGridControl1.RowActivated
        Dim rowIdx As Integer = 0
        If _GridInitialised Then
            rowIdx = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)

            Me.clearAllTextBoxes()

            copyGridDataIntoDetail(rowIdx)

            ' taxierung reads the price and quantity text boxes filled by copyGridDataIntoDetail,
            ' so it must run after the copy.
            taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
            Me.ToolStripButtonSpeichern1.Enabled = True

            Dim t As Integer = Me.SuperGridControl1.PrimaryGrid.Rows.Count
            ' Shows the row total and the 1-based position of the active row, e.g. row index 4 of
            ' 12 shows "5" and "von 12".
            Me.ToolStripLabelGesamt.Text = "von " & t.ToString

            Dim t2 As Integer = Me.SuperGridControl1.ActiveRow.Index + 1
            Me.ToolStripTextBoxCount.Text = t2.ToString

        End If
    End Sub

#Region "Verordnung speichern"


#End Region

    Private Sub SuperGridControl1_RowAdded(sender As Object, e As GridRowAddedEventArgs) Handles SuperGridControl1.RowAdded
    End Sub

#Region "Felder refresh"
    ''' <summary>
    ''' Writes edited detail values back into the active grid row for display only; nothing is saved
    ''' here. The column positions 8, 9, 10, 26 and 3 must match the column order that
    ''' HMVSql.FillGrid produces.
    ''' </summary>
    Public Sub refreshTable()
        Dim curRow As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)

        tools.SuperGrid.setCellContent(SuperGridControl1, curRow, 8, TextBoxIndikationsschluessel.Text)
        tools.SuperGrid.setCellContent(SuperGridControl1, curRow, 9, TextBoxICD10.Text)
        tools.SuperGrid.setCellContent(SuperGridControl1, curRow, 10, TextBoxDiagnose.Text)
        tools.SuperGrid.setCellContent(SuperGridControl1, curRow, 26, TextBoxBehandlungsbegin.Text)
        tools.SuperGrid.setCellContent(SuperGridControl1, curRow, 3, TextBoxRezeptDatum.Text)
    End Sub
#End Region

    ''' <summary>
    ''' The data is fetched before Rows.Clear, so if SelectAll throws, the grid keeps its old rows.
    ''' After a reload the first row is always shown in the detail fields, whatever was selected
    ''' before. On an empty grid the detail fields stay cleared.
    ''' </summary>
    Private Sub reloadGrid(ByVal preset As Integer)
        Dim data(,) As String
        _GridInitialised = False

        Try
            data = HMVSql.SelectAll(__HMVTyp)

            Me.BenutzerTableAdapter1.Fill(Me.DataSet1.Benutzer)

            Me.SuperGridControl1.PrimaryGrid.Rows.Clear()
            HMVSql.FillGrid(data, SuperGridControl1)

        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
        _GridInitialised = True

        clearAllTextBoxes()
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            copyGridDataIntoDetail(0)
            taxierung(__PatientIDX, __VerordnungIDX, __Eigentuemr)
        End If
    End Sub

    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click
        reloadGrid(0)
    End Sub


    ''' <summary>
    ''' Each treatment and house-visit total is the unit price times the number of attended
    ''' appointments, rounded to 2 places. For example, a unit price of 12.5 with 7 attended
    ''' appointments gives 87.5. Text that does not parse counts as 0, so an empty field adds
    ''' nothing instead of failing.
    ''' </summary>
    Private Sub taxierung(PatientIDX As Integer, VerordnungIDX As Integer, Eigentuemer As Integer)

        ClearTaxierung()

        Dim gpreis As Double = 0.0

        Dim x As Integer

        Dim IK As String = sql.user.LoadIKForUser(Eigentuemer)

        Me.TextBoxXIKLeistungserbringer.Text = IK


        ' The count uses the form field __VerordnungIDX, not the parameter; both callers pass that
        ' same field, so the two agree.
        Dim Termine As Integer = sql.SQL.LoadTermineWahrgenommen(__VerordnungIDX).Length

        Dim Preis1 As Double
        Dim Preis2 As Double
        Dim PreisHB As Double
        Dim PreisHB2 As Double
        Dim Preis3 As Double

        Try
            Preis1 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(Me.TextBoxEPreis1.Text) * Termine, 2)
        Catch ex As Exception
            Preis1 = 0.0
        End Try

        Try
            Preis2 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(Me.TextBoxEPreis2.Text) * Termine, 2)
        Catch ex As Exception
            Preis2 = 0.0
        End Try

        Try
            PreisHB = sql.zuzahlung.RoundCorrect(Convert.ToDouble(Me.TextBoxEPreisHausbesuch.Text) * Termine, 2)
        Catch ex As Exception
            PreisHB = 0.0
        End Try

        Try
            PreisHB2 = sql.zuzahlung.RoundCorrect(Convert.ToDouble(Me.TextBoxEPreisHausbesuch2.Text) * Termine, 2)
        Catch ex As Exception
            PreisHB2 = 0.0
        End Try

        ' The administration price is taken as a total and is not multiplied by the appointment
        ' count.
        Try
            Preis3 = Convert.ToDouble(Me.TextBoxGPreisVerwaltung.Text)

        Catch ex As Exception
            Preis3 = 0.0
        End Try

        gpreis = Preis1 + Preis2 + PreisHB + PreisHB2 + Preis3

        Me.TextBoxXGesBrutto.Text = tools.tools.ReformatDoubleDE(gpreis)

        Dim gd As Double


        ' In appointment-exact mode, the Boolean returned by calcZuzahlungVerordnung decides the
        ' warning: false turns the field orange and adds the hint. In the other mode the return
        ' value is ignored and the warning is always removed.
        If My.Settings.ZuzahlTermingenau Then
            Dim bb As Boolean
            bb = sql.zuzahlung.calcZuzahlungVerordnung(PatientIDX, VerordnungIDX, gd)
            Me.TextBoxGesZuzahlg.Text = tools.tools.ReformatDoubleDE(gd)

            If bb Then
                Me.TextBoxGesZuzahlg.BackColor = Color.White
                Call StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
            Else
                Me.TextBoxGesZuzahlg.BackColor = Color.DarkOrange
                Call StaticText.SetHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
            End If
        Else
            sql.zuzahlung.calcZuzahlungVerordnung(PatientIDX, VerordnungIDX, gd)
            Me.TextBoxGesZuzahlg.Text = tools.tools.ReformatDoubleDE(gd)
            Me.TextBoxGesZuzahlg.BackColor = Color.White
            Call StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
        End If

        Dim tG1 As Integer = 0
        Dim tG2 As Integer = 0
        Dim tG3 As Integer = 0
        Dim tG4 As Integer = 0
        Dim t3 As Integer

        ' A position's count is the attended-appointment count, and it is shown only when that
        ' position's total is positive. A price of 0 or unparsable text leaves the position's
        ' count and service text as they were before.
        If Preis1 > 0 Then
            tG1 = Termine
        End If
        If Preis2 > 0 Then
            tG2 = Termine
        End If
        If PreisHB > 0 Then
            tG3 = Termine
        End If
        If PreisHB2 > 0 Then
            tG4 = Termine
        End If

        ' t3 only decides whether the administration service text is shown; its value is never
        ' displayed.
        Try
            t3 = Convert.ToInt32(Me.TextBoxMengeVerwaltung.Text)
        Catch ex As Exception
            t3 = 0
        End Try

        If tG1 > 0 Then
            Me.TextBoxFaktorH1.Text = tG1.ToString
            Me.TextBoxHeilmittelPos1.Text = Me.TextBoxLeistung1.Text
        End If
        If tG2 > 0 Then
            Me.TextBoxFaktorH2.Text = tG2.ToString
            Me.TextBoxHeilmittelPos2.Text = Me.TextBoxLeistung2.Text
        End If
        If tG3 > 0 Then
            Me.TextBoxXFaktorHausbesuch1.Text = tG3.ToString
            Me.TextBoxXHausbesuch1.Text = Me.TextBoxLeistungHausbesuch.Text
        End If
        If tG4 > 0 Then
            Me.TextBoxXfaktorHausbesuch2.Text = tG4.ToString
            Me.TextBoxXHausbesuch2.Text = Me.TextBoxLeistungHausbesuch2.Text
        End If
        If t3 > 0 Then
            Me.TextBoxHeilmittelPos3.Text = Me.TextBoxLeistungVerwaltung.Text
        End If


        Dim fa As Integer

        Try
            fa = Convert.ToInt32(Me.TextBoxFahrtkostenMenge.Text)
        Catch ex As Exception
            fa = 0
        End Try

        Try

            x = Convert.ToInt32(Me.TextBoxEntfernung.Text)
        Catch ex As Exception
            x = 0
        End Try

        ' The travel-cost key, quantity and distance are copied without a positive check, so
        ' unparsable numbers appear as "0".
        Dim xy As String = Me.TextBoxFahrtkostenSchluessel.Text

        Me.TextBoxXWegegeld.Text = xy
        Me.TextBoxXFaktorWegegeld.Text = fa.ToString
        Me.TextBoxXKm.Text = x.ToString


        'Barcode 302 (Belegnummer)  und Korrespondierende Rechnungsnummer
        Me.TextBoxXBelegnummer.Text = CStr(__VerordnungIDX)

        ' Looks up the invoice number for this prescription in the DTAFile table through the
        ' "Minezo" connection. A result of a single space is shown as no invoice.
        Dim sql1 As String
        sql1 = "SELECT [RechngsNr] FROM [DALDEMEX].[dbo].[DTAFile] where Verordnung = " & __VerordnungIDX.ToString

        Dim o6 As String
        o6 = sql.SQL.runSelectAtomicSql("Minezo", sql1)

        If o6 = " " Then
            Me.TextBoxXRechnungsnummer.Text = "keine Rechnung vorhanden"
        Else
            Me.TextBoxXRechnungsnummer.Text = o6
        End If

        Me.TextBoxXRechnungsnummer.ForeColor = Color.Red

    End Sub

    ''' <summary>
    ''' Clears only the IK, the first three positions and the totals. The house-visit and travel
    ''' fields keep earlier values until taxierung overwrites them.
    ''' </summary>
    Private Sub ClearTaxierung()
        Me.TextBoxXIKLeistungserbringer.Text = ""
        Me.TextBoxHeilmittelPos1.Text = ""
        Me.TextBoxFaktorH1.Text = ""
        Me.TextBoxHeilmittelPos2.Text = ""
        Me.TextBoxFaktorH2.Text = ""
        Me.TextBoxHeilmittelPos3.Text = ""
        Me.TextBoxXGesBrutto.Text = ""
        Me.TextBoxGesZuzahlg.Text = ""
    End Sub

    ''' <summary>
    ''' Scans every row and compares the first column with the requested id. The loop does not stop
    ''' at a match, so with duplicate ids the last matching row becomes active. A non-numeric first
    ''' cell aborts the whole search with the inconsistency message, and no match at all shows the
    ''' not-found message.
    ''' </summary>
    Public Sub presetGrid(ByVal VerordnungIDX As Integer)
        Dim i As Integer = 0
        Dim g As Boolean = False
        For i = 0 To Me.SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim s As String = CType(tools.SuperGrid.getCellContent(Me.SuperGridControl1, i, 0), String)
            Try
                If VerordnungIDX = Convert.ToInt32(s) Then
                    Dim c = Me.SuperGridControl1.GetCell(i, 0)
                    Me.SuperGridControl1.PrimaryGrid.SetActiveCell(c)
                    g = True
                End If
            Catch ex As Exception
                UserErr("Der angeforderte Datensatz konnte nicht gefunden werden. Möglicherweise ist die Datenbank inkonsistent!", "Datenbankfehler")
                Exit Sub
            End Try
        Next

        If Not g Then UserErr("Der angeforderte Datensatz konnte nicht gefunden werden", "Datenbankfehler")

    End Sub

End Class
