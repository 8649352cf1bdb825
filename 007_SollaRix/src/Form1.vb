' Presents a grid of prescriptions read from the "Minezo" database and lets the user track their
' billing progress, then write the edits back. On load the form makes sure table
' P1_CYVABEX_Abrechnung exists, fills the grid, and only then wires the month and payout combo
' boxes and the three checkbox columns, so the load itself runs before these handlers are
' attached. Checking a box by mouse stamps the matching month and year cells, and choosing a
' payout state colours its cell. Every cell change marks the active row dirty and turns the status
' bar coral. Saving writes only dirty rows and resets that state, which the closing handler also
' reads.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Controls

Public Class Form1

    ''' <summary>
    ''' The three payout states; the save handler compares against these same constants to decide
    ''' whether to call SetAbgerechnet.
    ''' </summary>
    Private Const A_VOLL As String = "voll"
    Private Const A_TEIL As String = "teilweise"
    Private Const A_ABGESETZT As String = "abgesetzt"


    ''' <summary>
    ''' Fills the Ausbezahlt editor with the three states and hooks the colouring handler; the grid
    ''' shares this one edit control across the column's cells, so the handler finds the edited cell
    ''' through EditorCell.
    ''' </summary>
    Private Sub ausbezahltComboInit(ByRef monthCombo As GridComboBoxExEditControl)
        monthCombo.Items.Add(A_VOLL)
        monthCombo.Items.Add(A_TEIL)
        monthCombo.Items.Add(A_ABGESETZT)

        AddHandler monthCombo.SelectedValueChanged, AddressOf ComboAusbezahltChanged

    End Sub

    ''' <summary>
    ''' Any value other than the three constants, such as an empty cell, leaves the background as it
    ''' was. Color1 and Color2 are both set so the background is one solid colour rather than a
    ''' blend.
    ''' </summary>
    Private Sub ComboAusbezahltChanged(ByVal sender As Object, ByVal e As EventArgs)

        Dim content As String = CStr(CType(sender, GridComboBoxExEditControl).EditorCell.Value)
        Dim cell As GridCell = CType(sender, GridComboBoxExEditControl).EditorCell
        Select Case content
            Case A_VOLL
                cell.CellStyles.Default.Background.Color1 = Color.Green

                cell.CellStyles.Default.Background.Color2 = Color.Green

            Case A_TEIL
                cell.CellStyles.Default.Background.Color1 = Color.Yellow

                cell.CellStyles.Default.Background.Color2 = Color.Yellow

            Case A_ABGESETZT
                cell.CellStyles.Default.Background.Color1 = Color.Red

                cell.CellStyles.Default.Background.Color2 = Color.Red
        End Select

    End Sub

    ''' <summary>
    ''' The leading empty entry lets a month be cleared and matches the "" the checkbox handlers
    ''' write when a box is unchecked.
    ''' </summary>
    Private Sub monthComboInit(ByRef monthCombo As GridComboBoxExEditControl)
        monthCombo.Items.Add("")
        monthCombo.Items.Add("Januar")
        monthCombo.Items.Add("Februar")
        monthCombo.Items.Add("März")
        monthCombo.Items.Add("April")
        monthCombo.Items.Add("Mai")
        monthCombo.Items.Add("Juni")
        monthCombo.Items.Add("Juli")
        monthCombo.Items.Add("August")
        monthCombo.Items.Add("September")
        monthCombo.Items.Add("Oktober")
        monthCombo.Items.Add("November")
        monthCombo.Items.Add("Dezember")
    End Sub

    ''' <summary>
    ''' The three checkbox columns each get their own handler, differing only in which month and
    ''' year cells they write.
    ''' </summary>
    Private Sub initCheckBoxes()
        Dim c As GridPanel = SuperGridControl1.PrimaryGrid
        Dim col As GridColumn
        col = c.Columns("Rechenzentrum")
        ' Relies on late binding to turn the column's EditControl into a checkbox control; a
        ' column with another editor type would fail here.
        Dim checkBox As GridCheckBoxXEditControl = col.EditControl

        ' connect event
        AddHandler checkBox.CheckedChangedEx, AddressOf CheckBoxVersendet_Click

        col = c.Columns("Ruecklaufer")
        checkBox = col.EditControl

        ' connect event
        AddHandler checkBox.CheckedChangedEx, AddressOf CheckBoxRueck_Click

        col = c.Columns("Rechenzentrum_1")
        checkBox = col.EditControl

        ' connect event
        AddHandler checkBox.CheckedChangedEx, AddressOf CheckBoxErneut_Click

    End Sub

    ''' <summary>
    ''' The three month columns share one item list, while Ausbezahlt gets the payout states and its
    ''' colour handler.
    ''' </summary>
    Private Sub initComboBoxes()
        Dim c As GridPanel = SuperGridControl1.PrimaryGrid
        Dim col As GridColumn
        col = c.Columns("Monat")
        Dim monthCombo As GridComboBoxExEditControl = col.EditControl

        monthComboInit(monthCombo)
        col = c.Columns("Ruecklaufer_Monat")
        monthCombo = col.EditControl

        monthComboInit(monthCombo)
        col = c.Columns("Rechenzentrum_1_Monat")
        monthCombo = col.EditControl

        monthComboInit(monthCombo)
        col = c.Columns("Ausbezahlt")
        monthCombo = col.EditControl

        ausbezahltComboInit(monthCombo)


    End Sub

    ''' <summary>
    ''' Only a change made with the mouse stamps or clears the dates, so keyboard or code-driven
    ''' changes leave the month and year cells untouched.
    ''' </summary>
    Private Sub CheckBoxErneut_Click(sender As Object, e As EventArgs)
        If DirectCast(e, DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs).EventSource = DevComponents.DotNetBar.eEventSource.Mouse Then
            ' The edit control is assumed to sit two parent levels below the SuperGridControl; the
            ' cell written is in the grid's active row, not necessarily the row the event came
            ' from.
            Dim activeRow As GridContainer = DirectCast(CType(sender, Control).Parent.Parent, SuperGridControl).ActiveRow
            ' Checked fills the month and year from helper; unchecked blanks both, which the save
            ' handler then writes as an empty month.
            If DirectCast(e, DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs).NewChecked.CheckState = CheckState.Checked Then

                DirectCast(activeRow, GridRow).Cells("Rechenzentrum_1_Monat").Value = helper.getMonth(helper.getMonth())
                DirectCast(activeRow, GridRow).Cells("Rechenzentrum_1_Jahr").Value = helper.getYear().ToString

            Else
                DirectCast(activeRow, GridRow).Cells("Rechenzentrum_1_Monat").Value = ""
                DirectCast(activeRow, GridRow).Cells("Rechenzentrum_1_Jahr").Value = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBoxErneut_Click, applied to the Ruecklaufer month and year cells.
    ''' </summary>
    Private Sub CheckBoxRueck_Click(sender As Object, e As EventArgs)
        If DirectCast(e, DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs).EventSource = DevComponents.DotNetBar.eEventSource.Mouse Then
            Dim activeRow As GridContainer = DirectCast(CType(sender, Control).Parent.Parent, SuperGridControl).ActiveRow
            If DirectCast(e, DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs).NewChecked.CheckState = CheckState.Checked Then
                DirectCast(activeRow, GridRow).Cells("Ruecklaufer_Monat").Value = helper.getMonth(helper.getMonth())
                DirectCast(activeRow, GridRow).Cells("Ruecklaufer_Jahr").Value = helper.getYear().ToString
            Else
                DirectCast(activeRow, GridRow).Cells("Ruecklaufer_Monat").Value = ""
                DirectCast(activeRow, GridRow).Cells("Ruecklaufer_Jahr").Value = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern again, driven by the Rechenzentrum checkbox and writing the plain Monat and
    ''' Jahr cells.
    ''' </summary>
    Private Sub CheckBoxVersendet_Click(sender As Object, e As EventArgs)
        If DirectCast(e, DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs).EventSource = DevComponents.DotNetBar.eEventSource.Mouse Then
            Dim activeRow As GridContainer = DirectCast(CType(sender, Control).Parent.Parent, SuperGridControl).ActiveRow
            If DirectCast(e, DevComponents.DotNetBar.Controls.CheckBoxXChangeEventArgs).NewChecked.CheckState = CheckState.Checked Then
                DirectCast(activeRow, GridRow).Cells("Monat").Value = helper.getMonth(helper.getMonth())
                DirectCast(activeRow, GridRow).Cells("Jahr").Value = helper.getYear().ToString
            Else
                DirectCast(activeRow, GridRow).Cells("Monat").Value = ""
                DirectCast(activeRow, GridRow).Cells("Jahr").Value = ""
            End If

        End If
    End Sub

    Private Sub initSuperGrid(grid As SuperGridControl)

        tools.SuperGrid.enableFiltering(grid)
        tools.SuperGrid.enableSorting(grid)
        tools.SuperGrid.defaultInit(grid, False, Color.Aqua)
    End Sub

    ''' <summary>
    ''' Builds one grid row per prescription record and fills it from three queries: the main
    ''' record, its Kasse, and its billing row.
    ''' </summary>
    Private Sub loadData()
        Dim data As String(,)

        ' Requests 38 columns; the fields read below (indexes 0, 1, 3, 34, 35, 37) all fall inside
        ' that width.
        data = sql.SQL.runSelectMultiColSql("Minezo", sqlCode.sqlCommand, 38)

        ' A result with no records gives -1 here, so the loop body never runs.
        Dim anzahl As Integer = (sql.SQL.getAnzahlDatensaetze(data) - 1)
        Dim index As Integer
        For index = 0 To anzahl
            Dim datz1 As String() = sql.SQL.getDatensatz(data, index)

            Dim kasse As String(,) = sql.SQL.runSelectMultiColSql("Minezo", sqlCode.sqlSelectKasse & datz1(1), 2)

            ' Cells are later addressed by loop index, so this relies on the grid being empty
            ' beforehand, as ToolStripButton1_Click ensures by clearing it first.
            SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow("", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", ""))

            tools.SuperGrid.setCellContent(SuperGridControl1, index, "Verordng_Nr", datz1(0))
            Dim datum As String = tools.tools.saveCastToDateString(datz1(3))
            tools.SuperGrid.setCellContent(SuperGridControl1, index, "Datum", datum)
            tools.SuperGrid.setCellContent(SuperGridControl1, index, "Name", datz1(34) & "," & datz1(35))
            ' Any exception while reading kasse(1, 0), for example when the lookup returned
            ' nothing, shows a placeholder instead of aborting the load.
            Try
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Kasse", kasse(1, 0))
            Catch ex As Exception
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Kasse", "keine Kasse gefunden!")

            End Try
            tools.SuperGrid.setCellContent(SuperGridControl1, index, "Eigentuemer", datz1(37))
            Dim ADataSQL As String = sqlCode.aDataSQL & datz1(0)

            Dim ADataArr As String(,) = sql.SQL.runSelectMultiColSql("Minezo", ADataSQL, 14)

            ' No billing row yet: one is inserted with only the prescription key, and the billing
            ' cells of this grid row stay blank, IDX included.
            If (ADataArr(0, 0) Is Nothing) Then
                Dim insertSql As String = "INSERT INTO [dbo].[P1_CYVABEX_Abrechnung] ([Verordnung_IDX])         
                                            VALUES
                                            (" & datz1(0) & ")"
                sql.SQL.runUpdateAtomicSql("Minezo", insertSql)
            Else
                Dim ADataArray As String() = sql.SQL.getDatensatz(ADataArr, 0)
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "abgeschlossen", ADataArray(2))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Rechenzentrum", ADataArray(3))
                ' A stored year of "0" is blanked before it is copied to the grid. Columns 4/5,
                ' 7/8 and 10/11 hold the year and month pairs for the three checkbox stages.
                If (ADataArray(4) = "0") Then ADataArray(4) = ""
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Monat", ADataArray(5))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Jahr", ADataArray(4))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Ruecklaufer", ADataArray(6))
                If (ADataArray(7) = "0") Then ADataArray(7) = ""
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Ruecklaufer_Monat", ADataArray(8))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Ruecklaufer_Jahr", ADataArray(7))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Rechenzentrum_1", ADataArray(9))
                If (ADataArray(10) = "0") Then ADataArray(10) = ""
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Rechenzentrum_1_Monat", ADataArray(11))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Rechenzentrum_1_Jahr", ADataArray(10))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Ausbezahlt", ADataArray(12))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "Bemerkung", ADataArray(13))
                tools.SuperGrid.setCellContent(SuperGridControl1, index, "IDX", ADataArray(1))

            End If

        Next
        ' Resets the status bar and row dirty flags raised while filling, so freshly loaded values
        ' do not count as unsaved edits.
        clearDataChangeStatus()

    End Sub
    ''' <summary>
    ''' Turns any exception from the create statement into False, so the caller can report it
    ''' instead of crashing.
    ''' </summary>
    Private Function createTable() As Boolean
        Dim table As Boolean = False

        Try
            sql.SQL.runUpdateAtomicSql("Minezo", sqlCode.CreateTable_P1)
            table = True
        Catch ex As Exception
            table = False
        End Try
        Return table
    End Function

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim query As String = "SELECT 1 FROM sys.tables WHERE name = 'P1_CYVABEX_Abrechnung'"
        Dim tableExists As String = sql.SQL.runSelectAtomicSql("Minezo", query)
        ' The table is created both when the query yields Nothing and when it yields something
        ' other than "1"; only "1" skips creation.
        If (Not tableExists Is Nothing) Then

            If (Not tableExists = "1") Then
                If (Not createTable()) Then
                    Minezo.Jalnevan.UserErr("Die Tabelle konnte nicht erstellt werden", "Datenbankfehler")
                    Me.Close()
                End If
            End If
        Else
            If (Not createTable()) Then
                Minezo.Jalnevan.UserErr("Die Tabelle konnte nicht erstellt werden", "Datenbankfehler")
                Me.Close()

            End If

        End If

        ' Data is loaded before the combo and checkbox handlers are attached, so the filling does
        ' not trigger the colouring or date stamping.
        loadData()
        initComboBoxes()
        initCheckBoxes()
        initSuperGrid(SuperGridControl1)
    End Sub

    ''' <summary>
    ''' Walks every grid row but sends an UPDATE only for rows flagged dirty, matching each one by
    ''' its Verordnung_IDX.
    ''' </summary>
    Private Sub ToolStripButtonSave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSave.Click
        For index As Integer = 0 To (SuperGridControl1.PrimaryGrid.Rows.Count - 1)

            Dim row As GridRow = tools.SuperGrid.getRow(SuperGridControl1, index)

            If (row.RowDirty = True) Then

                ' IDX comes from the billing row loaded into the grid and selects which database
                ' row the UPDATE touches.
                Dim idx As Integer = tools.tools.saveCastToInteger(tools.SuperGrid.getCellContent(SuperGridControl1, index, "IDX"))
                Dim abgeschlossen As Integer = helper.getBooleanCellValue(SuperGridControl1, index, "abgeschlossen")
                Dim rechenzentrum As Integer = helper.getBooleanCellValue(SuperGridControl1, index, "Rechenzentrum")
                Dim monat As String = tools.SuperGrid.getCellContent(SuperGridControl1, index, "Monat")
                Dim jahr As Integer = tools.tools.saveCastToInteger(tools.SuperGrid.getCellContent(SuperGridControl1, index, "Jahr"))
                Dim ruecklaufer As Integer = helper.getBooleanCellValue(SuperGridControl1, index, "Ruecklaufer")
                Dim ruecklauferMonat As String = tools.SuperGrid.getCellContent(SuperGridControl1, index, "Ruecklaufer_Monat")
                Dim ruecklauferJahr As Integer = tools.tools.saveCastToInteger(tools.SuperGrid.getCellContent(SuperGridControl1, index, "Ruecklaufer_Jahr"))
                Dim versendet1 As Integer = helper.getBooleanCellValue(SuperGridControl1, index, "Rechenzentrum_1")
                Dim monatVersendet1 As String = tools.SuperGrid.getCellContent(SuperGridControl1, index, "Rechenzentrum_1_Monat")
                Dim jahrVersendet1 As Integer = tools.tools.saveCastToInteger(tools.SuperGrid.getCellContent(SuperGridControl1, index, "Rechenzentrum_1_Jahr"))
                Dim ausbezahlt As String = tools.SuperGrid.getCellContent(SuperGridControl1, index, "Ausbezahlt")
                Dim bemerkung As String = tools.SuperGrid.getCellContent(SuperGridControl1, index, "Bemerkung")

                ' Numbers and checkbox values are inserted as plain numbers. Text fields are
                ' quoted with each single quote doubled, so a remark like O'Neil is stored as
                ' typed.
                Dim updateSql As String = "UPDATE [dbo].[P1_CYVABEX_Abrechnung] SET 
                                          Fertig_Behandelt = " & abgeschlossen.ToString & ", Versendet = " & rechenzentrum.ToString &
                    ", Abrechng_Jahr =" & jahr.ToString & ",Abrechng_Monat = '" & Replace(monat, "'", "''") &
                    "',Ruecklaufer = " & ruecklaufer.ToString & ",Rueck_Jahr = " & ruecklauferJahr.ToString &
                    ",Rueck_Monat = '" & Replace(ruecklauferMonat, "'", "''") & "',Erneut_Versendet = " & versendet1.ToString &
                    ",Erneut_Versendet_Jahr = " & jahrVersendet1.ToString & ",Erneut_Versendet_Monat = '" & Replace(monatVersendet1, "'", "''") &
                    "',Ausbezahlt = '" & Replace(ausbezahlt, "'", "''") & "',Kommentar = '" & Replace(bemerkung, "'", "''") &
                    "' WHERE Verordnung_IDX = " & idx.ToString

                sql.SQL.runUpdateAtomicSql("Minezo", updateSql)
                ' Only a row set to one of the three payout states is marked as billed; an empty
                ' or other value skips this call.
                If ausbezahlt = A_ABGESETZT Or ausbezahlt = A_VOLL Or ausbezahlt = A_TEIL Then
                    sql.verordnung.SetAbgerechnet(idx.ToString)
                End If
            End If
        Next
        ' After all dirty rows are written, the status and every row's dirty flag are reset
        ' together.
        clearDataChangeStatus()

    End Sub
    ''' <summary>
    ''' Set by showDataChangeStatus, cleared by clearDataChangeStatus, and read in Form1_FormClosing
    ''' to decide whether to ask before closing.
    ''' </summary>
    Private unsavedChanges As Boolean = False

    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Private Sub showDataChangeStatus()
        unsavedChanges = True
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub
    ''' <summary>
    ''' Also cleans every row, so it is called only after the grid matches the database: after a
    ''' load and after a save.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        unsavedChanges = False
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    ''' <summary>
    ''' Any cell change marks the active row dirty, on the premise that the edited cell belongs to
    ''' the active row.
    ''' </summary>
    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
        setRowDirty()

    End Sub

    Private Sub setRowDirty()
        Dim activeRow As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, activeRow)
    End Sub

    ''' <summary>
    ''' If the user answers no, the close is cancelled and the unsaved edits remain in the grid.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If unsavedChanges = True Then
            If (Not Minezo.Jalnevan.UserMessageYesNo("Es sind ungespeicherte Änderungen vorhanden !" & vbCrLf & "Wollen Sie das Formular trotzdem verlassen ?", "Hinweis")) Then

                e.Cancel = True

            End If

        End If
    End Sub

    ''' <summary>
    ''' Reloads without asking, so unsaved edits are discarded. Only rows are cleared, so the column
    ''' editors keep the items and handlers added at load.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        SuperGridControl1.PrimaryGrid.Rows.Clear()
        loadData()
    End Sub
End Class
