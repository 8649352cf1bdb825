' Searches prescription records in the ALGE database by patient, therapist and doctor name and by
' date ranges, shows them in a SuperGrid, and lets the user set or clear the archived status bit
' of each record. ButtonXStart_Click builds the SQL from the base query in sqlCommand plus the
' checked filters, fills the grid and then resets the change state. Editing a cell marks the form
' as changed and flags the active row as dirty. ToolStripButtonSave_Click writes the archive flag
' of every dirty row and resets the state again. The unsavedChanges field is checked on closing,
' so pending edits make the form ask the user first.
Imports DevComponents.DotNetBar.SuperGrid
Public Class Form1

    ''' <summary>
    ''' The XML literal becomes the text of the base query. It has no WHERE clause, so the search
    ''' handler appends one. It returns 39 columns in a fixed order, and the grid code reads them by
    ''' position: 0 IDX, 3 Rezept_Datum, 10 Diagnose, 15 Befund, 32 and 33 the patient's surname and
    ''' first name, 35 Benutzer.Vorname, 37 the doctor's surname and 38 Status. Adding or removing a
    ''' column shifts these indexes and changes the count passed to runSelectMultiColSql.
    ''' </summary>
    Dim sqlCommand As String = <sql>
                                   SELECT 
                                    -- aus Verordnungen
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].IDX,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Patient,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Arzt,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Rezept_Datum,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Rezept_Link,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Soziale_Einrichtung,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Arztbericht,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Arztbericht_Link,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Indikationsschluessel,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].ICD,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Diagnose,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Anzahl,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Hausbesuch,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Entfernung,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Erstverordnung,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Befund,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Behandl_1_Schl,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Behandl_2_Schl,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Hausbesuch_Schl,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].freigegeben,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].abgerechnet,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].selbstzahler,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].auserhalbRegelfall,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Gruppentherapie,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Unfall,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].BVG,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Behandlungsbegin,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].HMVTyp,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Eigentuemer,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Zuzahlungsbefreit,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].IKUnfallverstraeger,
                                    [ALGE].[dbo].[Behandlungen_ERGO_64].Bemerkung,
                                    -- aus Patienten
                                    [ALGE].[dbo].[Patienten].Nachname,
                                    [ALGE].[dbo].[Patienten].Vorname,
                                    [ALGE].[dbo].[Patienten].Therapeut as Therapeut,
									
                                    -- aus Benutzer
                                    [ALGE].[dbo].[Benutzer].Vorname,
									[ALGE].[dbo].[Benutzer].Vorname as Eigentuemer,

									-- aus Arzt
									[ALGE].[dbo].[Aerzteverzeichnis].Nachname as Arzt,

                                    [ALGE].[dbo].[Behandlungen_ERGO_64].[Status]

                                    FROM [ALGE].[dbo].[Behandlungen_ERGO_64] 
                                    Left JOIN [ALGE].[dbo].[Patienten] ON [ALGE].[dbo].[Behandlungen_ERGO_64].Patient = [ALGE].[dbo].[Patienten].Satz_Nr 
									Left Join [ALGE].[dbo].[Aerzteverzeichnis] on [ALGE].[dbo].[Behandlungen_ERGO_64].Arzt = [ALGE].[dbo].[Aerzteverzeichnis].satzzaehler 
                                    LEFT JOIN [ALGE].[dbo].[Benutzer]  ON Therapeut = [ALGE].[dbo].[Benutzer].lfdnr
									
                               </sql>

    ' --------------------------------------------
    Private Sub ButtonXStart_Click(sender As Object, e As EventArgs) Handles ButtonXStart.Click
        Dim NameFiltertext As String
        Dim NameVornameFiltertext As String
        Dim ArztNamenFiltertext As String
        Dim ThearapeutNamenFiltertext As String
        NameFiltertext = TextBoxXPatientName.Text
        NameVornameFiltertext = TextBoxXPatientVorname.Text
        ArztNamenFiltertext = TextBoxXArztNachname.Text
        ThearapeutNamenFiltertext = TextBoxXTherapeutName.Text
        ' A user's * wildcard becomes SQL's %, so Mü* matches every surname starting with Mü. Text
        ' without a * makes LIKE require an exact match.
        NameFiltertext = NameFiltertext.Replace("*", "%")
        NameVornameFiltertext = NameVornameFiltertext.Replace("*", "%")
        ArztNamenFiltertext = ArztNamenFiltertext.Replace("*", "%")
        ThearapeutNamenFiltertext = ThearapeutNamenFiltertext.Replace("*", "%")
        ' Single quotes are doubled because each value is placed inside a quoted SQL literal, so
        ' O'Neil becomes O''Neil.
        NameFiltertext = NameFiltertext.Replace("'", "''")
        NameVornameFiltertext = NameVornameFiltertext.Replace("'", "''")
        ArztNamenFiltertext = ArztNamenFiltertext.Replace("'", "''")
        ThearapeutNamenFiltertext = ThearapeutNamenFiltertext.Replace("'", "''")
        Dim sqlText As String
        Dim allText As String(,)
        Dim allTextCountB4 As Integer
        ' With 1=1 in place, every optional filter can begin with and, whichever filters are
        ' checked. If none are checked, every row of the joined query is returned.
        sqlText = sqlCommand & " where 1=1 "
        ' A filter with an unchecked box adds no condition, even when its text box holds text.
        If CheckBoxX1PatientName.Checked = True Then
            sqlText = sqlText & " and [ALGE].[dbo].[Patienten].Nachname Like '" + NameFiltertext + "'"
        End If
        If CheckBoxXPatientVorname.Checked = True Then
            sqlText = sqlText & " and [ALGE].[dbo].[Patienten].Vorname Like '" + NameVornameFiltertext + "'"
        End If
        If CheckBoxXTherapeut.Checked = True Then
            ' The therapist filter compares the first name from Benutzer, which is reached through
            ' the patient's Therapeut. The same value is shown in the grid's therapist column.
            sqlText = sqlText & " and  [ALGE].[dbo].[Benutzer].Vorname Like '" + ThearapeutNamenFiltertext + "'"
        End If
        If CheckBoxXArzt.Checked = True Then
            sqlText = sqlText & " and  [ALGE].[dbo].[Aerzteverzeichnis].Nachname Like '" + ArztNamenFiltertext + "'"
        End If

        If CheckBoxXBehandlung_Von.Checked = True Then
            ' If the validator rejects the date, this bound is left out and the search still runs
            ' with the other filters.
            If SuperValidatorBehandlung_Von.Validate() Then
                Dim datum As Date
                datum = DateTimeInputBehandlung_Von.Value
                ' The dd.MM.yyyy format must match style 104 in CONVERT. The time part is dropped,
                ' so each bound is midnight of a day. The Behandlungsbegin upper bound is midnight
                ' of the day after the chosen one, so 05.03.2020 includes 05.03.2020 14:00.
                sqlText = sqlText & " and  [ALGE].[dbo].[Behandlungen_ERGO_64].Behandlungsbegin >= CONVERT(DATETIME,'" +
                        datum.ToString("dd.MM.yyyy") + "', 104) "
            End If
        End If
        If CheckBoxXBehandlung_Bis.Checked = True Then
            If SuperValidatorBehandlung_Bis.Validate() Then
                Dim datum As Date
                datum = DateTimeInputBehandlung_Bis.Value
                sqlText = sqlText & " and  [ALGE].[dbo].[Behandlungen_ERGO_64].Behandlungsbegin < CONVERT(DATETIME,'" +
                        datum.Date.AddDays(1).ToString("dd.MM.yyyy") + "', 104) "
            End If
        End If
        If CheckBoxXRezeptdatum_Von.Checked = True Then
            If SuperValidatorRezeptVon.Validate() Then
                Dim datum As Date
                datum = DateTimeInputRezeptdatum_Von.Value
                sqlText = sqlText & " and  [ALGE].[dbo].[Behandlungen_ERGO_64].Rezept_Datum >= CONVERT(DATETIME,'" +
                        datum.ToString("dd.MM.yyyy") + "', 104) "
            End If
        End If
        If CheckBoxXRezeptdatum_Bis.Checked = True Then
            If SuperValidatorRezeptBis.Validate() Then
                Dim datum As Date
                datum = DateTimeInputRezeptdatum_Bis.Value
                ' Unlike the treatment range, this upper bound is midnight of the chosen day
                ' itself, compared with <=. A Rezept_Datum of 05.03.2020 00:00 is included, but
                ' 05.03.2020 10:00 is not.
                sqlText = sqlText & " and  [ALGE].[dbo].[Behandlungen_ERGO_64].Rezept_Datum <= CONVERT(DATETIME,'" +
                        datum.ToString("dd.MM.yyyy") + "', 104) "
            End If
        End If

        ' The 39 must equal the number of selected columns. The result is read back only through
        ' getAnzahlDatensaetze and getDatensatz.
        allText = sql.SQL.runSelectMultiColSql("Minezo", sqlText, 39)
        allTextCountB4 = CInt(sql.SQL.getAnzahlDatensaetze(allText))
        LabelFound.Text = "Anzahl gefunden: " & allTextCountB4.ToString

        ' grid löschen
        SuperGridControl1.PrimaryGrid.Rows.Clear()
        For i As Object = 0 To sql.SQL.getAnzahlDatensaetze(allText) - 1 Step 1
            Dim DBDatensatz() As String = sql.SQL.getDatensatz(allText, i)
            ' Each new row starts with nine empty cells, one for each grid column from 0 to 8,
            ' which setCellContent then fills by index.
            SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow("", "", "", "", "", "", "", "", ""))
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 0, DBDatensatz(0)) '   "Rezept Nr."
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 1, DBDatensatz(32)) 'Name
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 2, DBDatensatz(33)) ' "Vorname"
            ' Keeps the first 10 characters, the date part. A value shorter than 10 characters
            ' is shown as it is.
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 3, Strings.Left(DBDatensatz(3), 10)) ' "Verordnungsdatum"
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 4, DBDatensatz(10)) '"Diagnose"
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 5, DBDatensatz(15)) '"Befund"
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 6, DBDatensatz(35)) '"Therapeut"
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 7, DBDatensatz(37)) ' "Arzt"
            ' Column 8 gets True when the archived bit is set in the Status value at index 38. Its
            ' custom editor then shows either archiviert or aktiv.
            If Minezo.HMVStatus.getBit(Minezo.HMVStatus.eStatusBit.status_archiviert, DBDatensatz(38)) Then
                tools.SuperGrid.setCellContent(SuperGridControl1, i, 8, True)
            Else
                tools.SuperGrid.setCellContent(SuperGridControl1, i, 8, False)
            End If
        Next
        ' Because the state is reset after loading, only edits made after this search are flagged
        ' for Save.
        clearDataChangeStatus()
    End Sub

    ' -------------------------------------------
    Private Sub initSuperGrid(ByVal grid As SuperGridControl)
        tools.SuperGrid.enableFiltering(grid)
        tools.SuperGrid.enableSorting(grid)
        tools.SuperGrid.defaultInit(grid, False, Color.Aqua)
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim G As GridPanel
        G = SuperGridControl1.PrimaryGrid

        ' The change state starts clean, so closing the form before any edit does not prompt the
        ' user.
        clearDataChangeStatus()

        initSuperGrid(SuperGridControl1)
        G = SuperGridControl1.PrimaryGrid
        Dim Col As GridColumn = G.Columns(8)
        ' Column 8 must already exist in the grid. Its cells are edited with the custom checkbox,
        ' which labels and colours the archive state.
        Col.EditorType = GetType(MyGridCheckBoxControlArchivieren)
    End Sub

    ''' <summary>
    ''' Checkbox editor for the archive column that shows a text label and colours the cell
    ''' according to its value.
    ''' </summary>
    Private Class MyGridCheckBoxControlArchivieren
        Inherits GridCheckBoxXEditControl

        Public Sub New()
            ' Set TextVisible to True so the Action text is shown next to checkbox
            Me.TextVisible = True
        End Sub

        ''' <summary>
        ''' Initialize the control for the cell being edited and synchronize the text with cell value
        ''' </summary>
        Public Overrides Sub InitializeContext(cell As DevComponents.DotNetBar.SuperGrid.GridCell, style As DevComponents.DotNetBar.SuperGrid.Style.CellVisualStyle)
            ' The base call binds the editor to the cell first, and then the label and colours are
            ' set from the cell's current value. True gives green with the label archiviert;
            ' anything else gives red text on coral with the label aktiv.
            MyBase.InitializeContext(cell, style)
            If (cell.Value = True) Then
                Me.Text = "archiviert"
                cell.CellStyles.Default.TextColor = Color.Green
                cell.CellStyles.Default.Background.Color1 = Color.Green
                cell.CellStyles.Default.Background.Color2 = Color.Green
            Else
                Me.Text = "aktiv"
                cell.CellStyles.Default.TextColor = Color.Red
                cell.CellStyles.Default.Background.Color1 = Color.Coral
                cell.CellStyles.Default.Background.Color2 = Color.Coral
            End If
        End Sub

        ' MyGridCheckBoxControlArchivieren
        Private Sub InitializeComponent()
            Me.SuspendLayout()
            Me.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
            Me.ResumeLayout(False)

        End Sub
    End Class


    ''' <summary>
    ''' Called on every cell change. The flag set here is the one FormClosing checks.
    ''' </summary>
    Private Sub showDataChangeStatus()
        unsavedChanges = True
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub
    ''' <summary>
    ''' Also clears the dirty flag of each row through the tools helper, so the next Save writes
    ''' only rows edited after this call.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        unsavedChanges = False
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    ''' <summary>
    ''' Both the form-wide flag and the per-row flag are needed. The first drives the closing
    ''' prompt, and the second decides which rows Save writes.
    ''' </summary>
    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
        setRowDirty
    End Sub
    Private Sub setRowDirty()
        ' The active row is taken to be the row whose cell changed, because the event arguments
        ' are not used here.
        Dim idx As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1,idx )
    End Sub
    '-------------------------------------------------------------------
    Dim unsavedChanges As Boolean = False
    ''' <summary>
    ''' Status bar texts for the two states, set by showDataChangeStatus and clearDataChangeStatus.
    ''' </summary>
    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"


    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If unsavedChanges Then
            ' Closing goes on only if the user answers yes. A no cancels the close and keeps the
            ' edits in the grid.
            If Minezo.Jalnevan.UserMessageYesNo("Es sind ungespeicherte Änderungen vorhanden !" & vbCrLf & "Wollen Sie das Formular trotzdem verlassen ?", "Hinweis") = False Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns a cell's check state into 1 or 0 for setHMVStatus. A missing cell gives 0, and so does
    ''' a value whose comparison with True throws, so an unreadable cell counts as not archived.
    ''' </summary>
    Public Function getBooleanCellValue(cell As DevComponents.DotNetBar.SuperGrid.GridCell) As Integer
        If cell Is Nothing = False Then
            Try
                If cell.Value = True Then ' archiviert
                    Return 1
                Else
                    Return 0
                End If
            Catch ex As Exception
                Return 0
            End Try
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Looks up the column by its name to get its index, then hands the cell to the cell overload.
    ''' </summary>
    Public Function getBooleanCellValue(grid As SuperGridControl, row As Integer, collumn As String) As Integer
        Dim gridCol = grid.PrimaryGrid.GridPanel.Columns(collumn)
        Dim gridCell As GridCell = grid.GetCell(row, gridCol.ColumnIndex)
        Return getBooleanCellValue(gridCell)
    End Function
    ''' <summary>
    ''' Index-based overload, used by Save with column 8.
    ''' </summary>
    Public Function getBooleanCellValue(grid As SuperGridControl, row As Integer, collumn As Integer) As Integer

        Dim gridCell As GridCell = grid.GetCell(row, collumn)
        Return getBooleanCellValue(gridCell)
    End Function

    Private Sub ToolStripButtonSave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSave.Click

        Dim i As Integer
        ' Grid-Row durchlaufen
        For i = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1 Step 1
            Dim row As GridRow
            row = tools.SuperGrid.getRow(SuperGridControl1, i)

            ' Only rows flagged as dirty are written, with one status call per row.
            If row.RowDirty Then
                Dim rezeptNr As Integer
                Dim statusArchiviert As Integer
                ' saveCastToInteger turns the IDX text displayed in column 0 back into the record
                ' number whose status is updated.
                rezeptNr = tools.tools.saveCastToInteger(CStr(tools.SuperGrid.getCellContent(SuperGridControl1, i, 0)))
                statusArchiviert = getBooleanCellValue(SuperGridControl1, i, 8)
                ' Passes the 1 or 0 read from column 8 as the archive bit value for record
                ' rezeptNr.
                Minezo.HMVStatus.setHMVStatus(rezeptNr, Minezo.HMVStatus.eStatusBit.status_archiviert, statusArchiviert)
            End If
        Next
        ' Once every dirty row has been written, the state is cleared, so the closing prompt stays
        ' away until the next edit.
        clearDataChangeStatus()
    End Sub
End Class
