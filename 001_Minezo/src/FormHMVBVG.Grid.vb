' Manages the form's main record grid and its detail panel. Rows come from HMVSql into
' SuperGridControl1, and activating a row copies that row into the detail controls through
' clearAllTextBoxes and copyGridDataIntoDetail. The _GridInitialised flag is shared by Load,
' reloadGrid and RowActivated: while it is false, row activations raised during filling are
' ignored. enableEdit and disableEdit lock or unlock the same six input areas together.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports tools.SuperGrid

Partial Public Class FormHMVBVG
    Inherits Office2007Form


    ''' <summary>
    ''' Unlocks exactly the controls that disableEdit locks, so the two methods must be changed
    ''' together.
    ''' </summary>
    Private Sub enableEdit()
        GroupBoxPatientArzt.Enabled = True
        GroupPanelHeilmittel.Enabled = True
        GroupPanelDiagnose.Enabled = True
        ComboBoxExEigentuemer.Enabled = True
        UcPatientSelector1.Enabled = True
        UcArztSelector1.Enabled = True
    End Sub

    Private Sub disableEdit()
        GroupBoxPatientArzt.Enabled = False
        GroupPanelHeilmittel.Enabled = False
        GroupPanelDiagnose.Enabled = False
        ComboBoxExEigentuemer.Enabled = False
        UcPatientSelector1.Enabled = False
        UcArztSelector1.Enabled = False
    End Sub



    ''' <summary>
    ''' The fill exceptions are reported but not rethrown, so the rest of the setup still runs after
    ''' a failed load: buttons are disabled, editing is locked and the grid handlers are attached.
    ''' </summary>
    Private Sub FormHMV13_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try


            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            HMVSql.FillGrid(HMVSql.SelectAll(__HMVTyp), SuperGridControl1)

        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try


        ToolStripButtonSpeichern1.Enabled = False
        _NeueVerordnung = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        disableEdit()
        ' CType throws InvalidCastException if the "Button" or "wahrgenommen" column's EditControl
        ' is not a GridButtonXEditControl. These handlers are added only here, so each column gets
        ' one subscription per form load.
        AddHandler CType(SuperGridControlTermine.PrimaryGrid.Columns("Button").EditControl, GridButtonXEditControl).MouseClick, AddressOf Me.GridButtonEventTerminFestlegen
        AddHandler CType(SuperGridControlTermine.PrimaryGrid.Columns("wahrgenommen").EditControl, GridButtonXEditControl).MouseClick, AddressOf Me.GridButtonEventW

        enableRowCount(SuperGridControlTermine)
        enableRowCount(SuperGridControl1)

        enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        enableAlternate(SuperGridControlTermine, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        ' This is set only after both grids are filled and styled, so RowActivated ignores any
        ' activation raised before this point.
        _GridInitialised = True


    End Sub


    Private Sub FormHMV13_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub


    ''' <summary>
    ''' The flag is cleared around the refill so rows activated while filling don't copy data into
    ''' the detail panel. The first row is shown explicitly afterwards.
    ''' </summary>
    Public Sub reloadGrid(ByVal preset As Integer)
        _GridInitialised = False
        Try
            ' The query runs before Rows.Clear, so if SelectAll throws, the existing rows stay in
            ' the grid.
            Dim VO(,) As String = HMVSql.SelectAll(__HMVTyp)
            Me.BenutzerTableAdapter.Fill(Me.DataSet1.Benutzer)
            SuperGridControl1.PrimaryGrid.Rows.Clear()
            HMVSql.FillGrid(VO, SuperGridControl1)

        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
        _GridInitialised = True
        clearAllTextBoxes()
        If (SuperGridControl1.PrimaryGrid.Rows.Count > 0) Then
            copyGridDataIntoDetail(0)
        End If


    End Sub

    ''' <summary>
    ''' Writes three detail fields back into the active row by fixed column indexes 10, 26 and 3.
    ''' Reordering the grid's columns would put these values in the wrong cells.
    ''' </summary>
    Sub refreshTable()
        Dim row = getActiveRowIdx(SuperGridControl1)
        setCellContent(SuperGridControl1, row, 10, TextBoxDiagnose.Text)
        setCellContent(SuperGridControl1, row, 26, TextBoxBehandlungsbegin.Text)
        setCellContent(SuperGridControl1, row, 3, TextBoxRezeptDatum.Text)
    End Sub

    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click

        reloadGrid(0)


    End Sub

    ''' <summary>
    ''' Does a linear scan of column 0 for the given index. The loop does not stop at a match, so if
    ''' the index occurs twice, the last matching row becomes active. Example: with 5 rows and index
    ''' 7 in row 2, rows 0 to 4 are all checked and row 2 is activated.
    ''' </summary>
    Public Sub presetGrid(ByVal VerordnungIDX As Integer)
        Dim count As Integer = 0
        Dim Found As Boolean = False
        ' On an empty grid maxcount is -1, so the loop is skipped and the "not found" error is
        ' shown.
        Dim maxcount = SuperGridControl1.PrimaryGrid.Rows.Count - 1
        For count = 0 To maxcount
            Dim myidx As String = CStr(getCellContent(SuperGridControl1, count, 0))
            'Variante 1 : We search the idx
            Try
                ' A column-0 value that Convert.ToInt32 cannot parse aborts the whole search with
                ' the inconsistency message.
                If VerordnungIDX = Convert.ToInt32(myidx) Then
                    Dim cell As GridCell = SuperGridControl1.GetCell(count, 0)
                    SuperGridControl1.PrimaryGrid.SetActiveCell(cell)
                    Found = True
                End If
            Catch ex As Exception
                UserErr("Der angeforderte Datensatz konnte nicht gefunden werden. Möglicherweise ist die Datenbank inkonsistent!", "Datenbankfehler")
                Exit Sub
            End Try
        Next
        If Not (Found) Then
            UserErr("Der angeforderte Datensatz konnte nicht gefunden werden", "Datenbankfehler")
        End If

    End Sub

    Private Sub SuperGridControl1_RowAdded(sender As Object, e As Global.DevComponents.DotNetBar.SuperGrid.GridRowAddedEventArgs) Handles SuperGridControl1.RowAdded

    End Sub

    Private Sub reloadGrid()

    End Sub

    ''' <summary>
    ''' Each activation clears the detail panel first and then fills it from the new row. Without
    ''' the clear, fields that the row does not set would keep the previous row's values.
    ''' </summary>
    Private Sub SuperGridControl1_RowActivated(sender As Object, e As Global.DevComponents.DotNetBar.SuperGrid.GridRowActivatedEventArgs) Handles SuperGridControl1.RowActivated
        If (_GridInitialised) Then
            Dim rowidx As Integer = getActiveRowIdx(SuperGridControl1)

            clearAllTextBoxes()
            copyGridDataIntoDetail(rowidx)
            ToolStripButtonSpeichern1.Enabled = True

            Dim countTotal As Integer = SuperGridControl1.PrimaryGrid.Rows.Count
            ' With 12 rows the label reads "von 12".
            ToolStripLabelGesamt.Text = "von " + countTotal.ToString
            ' ActiveRow.Index is 0-based, so the first row shows "1" next to "von 12".
            Dim rowIdx1Based As Integer = SuperGridControl1.ActiveRow.Index + 1
            ToolStripTextBoxCount.Text = rowIdx1Based.ToString
        End If
    End Sub

    ''' <summary>
    ''' Resets every detail input, restores the default report label and button text, and empties
    ''' the appointment grid. Callers rely on this to start from a blank state before copying a row
    ''' in.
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
        TextBoxDiagnose.Text = ""
        TextBoxBehandlungsbegin.Text = ""
        TextBoxXBelegnummer.Text = ""
        TextBoxXRechnungsnummer.Text = ""
        TextBoxArztbericht.Text = ""
        LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
        ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
        createBarcode128("")

        ' The appointment rows belong to the selected record, so they are removed along with the
        ' text fields.
        deleteAllRows(SuperGridControlTermine)
    End Sub

End Class
