''' <summary>
''' Windows form for maintaining SMTP profile records shown in a grid, with a status strip that
''' signals unsaved changes. Loading fills the user and profile tables. After each grid binding, a
''' user name column is filled by looking up every row's user id in a query result, and the edit
''' controls are switched on only when rows exist. Key presses in the detail fields and entering the
''' user combo box mark the active row dirty and turn the status coral. Saving hands off to the
''' update handler, and its result decides whether the status is cleared, kept or preceded by a
''' reload.
''' </summary>
Public Class FormSMTP
    Implements ALGEForm

    ''' <summary>
    ''' Handler whose UpdateDatabase result drives the status display after saving.
    ''' </summary>
    Dim updateManager As New DBUpdateHandlerSMTP
    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Private Sub loadData()
        Try
            ' If this fill throws, the profile fill below is skipped and only the error message is
            ' shown.
            Me.BenutzerTableAdapter.Fill(Me.Jalnevan32DataSet.Benutzer)

            Me.SmtpProfileTableAdapter.Fill(Me.SMTPDataSet.smtpProfile)
        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try

    End Sub

    Private Sub FormSMTP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadData()
        setTableTextLength()
    End Sub


    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        setUsernameGrid()
        SetEdit()
    End Sub

    Private Sub SmtpProfileBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles SmtpProfileBindingNavigatorSaveItem.Click
        Dim res As DBUpdateHandlerSMTP.eUpdateResult
        Try
            ' If UpdateDatabase throws, res keeps the enum default of zero, so the zero check
            ' below keeps the unsaved status visible.
            res = Me.updateManager.UpdateDatabase
        Catch ex As Exception
            logfile.log("FormSMTP:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try

        If res = DBUpdateHandlerSMTP.eUpdateResult.OK Then clearDataChangeStatus()
        If res = 0 Then showDataChangeStatus()
        If res = DBUpdateHandlerSMTP.eUpdateResult.Abgebrochen Then showDataChangeStatus()
        If res = DBUpdateHandlerSMTP.eUpdateResult.Refresh Then
            ' Both tables are reloaded before the status is cleared, so the grid shows the
            ' database state that matches the green status.
            loadData()
            clearDataChangeStatus()
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Focusing the combo box raises its Enter handler, which marks the active row dirty and
        ' shows the unsaved status.
        User_IDXComboBoxEx.Focus()
        enableEdit()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        showDataChangeStatus()
    End Sub

    ''' <summary>
    ''' Scans the rows of k in order, comparing column 0 with id and returning column 1 of the first
    ''' match. For example, rows (1, Anna) and (2, Ben) with id "2" give "Ben". No match, or an
    ''' empty array, gives the fixed text instead.
    ''' </summary>
    Private Function getUserName(ByVal k As String(,), ByVal id As String) As String
        Dim i As Integer = 0

        For i = 0 To sql.SQL.getAnzahlDatensaetze(k) - 1
            Dim feldInhalt = sql.SQL.getDatensatz(k, i)
            If feldInhalt(0) = id Then
                getUserName = feldInhalt(1)
                Exit Function
            End If
        Next
        getUserName = "keine Benutzer!"
    End Function

    Private Sub setUsernameGrid()
        Dim Soll(,) As String
        ' Runs once per binding, not once per row, and returns two columns, lfdnr and Vorname, as
        ' getUserName expects.
        Soll = sql.SQL.runSelectMultiColSql("Minezo", "SELECT [lfdnr] ,[Vorname] FROM [ALGE].[dbo].[Benutzer]", 2)

        For i = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim M As String = tools.SuperGrid.getCellContent(SuperGridControl1, i, "User_IDX")
            Dim Zw As String = getUserName(Soll, M)
            tools.SuperGrid.setCellContent(SuperGridControl1, i, "fuerBenutzer", Zw)
        Next
    End Sub

    Public Sub disableEdit() Implements ALGEForm.disableEdit
        SmtpProfileBindingNavigatorSaveItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        ExpandablePanel1.Enabled = False
    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit
        SmtpProfileBindingNavigatorSaveItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = True
        ExpandablePanel1.Enabled = True
    End Sub

    Public Sub SetEdit() Implements ALGEForm.SetEdit
        ' With no rows, the save button, the delete button and the detail panel are all disabled.
        If SuperGridControl1.PrimaryGrid.Rows.Count = 0 Then
            disableEdit()
        Else
            enableEdit()
        End If
    End Sub

    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength
    End Sub


    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub


    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        ' Also marks the grid rows clean, so the visual and row states agree.
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        ' Edits in the column at index 2 leave the status unchanged.
        If Not e.GridCell.ColumnIndex = 2 Then
            showDataChangeStatus()
        End If
    End Sub

    Private Sub User_IDXComboBoxEx_Enter(sender As Object, e As EventArgs) Handles User_IDXComboBoxEx.Enter
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub AnredeTextBoxX_KeyDown(sender As Object, e As KeyEventArgs) Handles UserNameTextBoxX.KeyDown, PasswortTextBoxX.KeyDown, HostTextBoxX.KeyDown, AbsenderTextBoxX.KeyDown, PortTextBoxX.KeyDown
        showDataChangeStatus()
        setRowDirty()
    End Sub


    Private Sub setRowDirty()
        ' Only the currently active grid row is flagged, not the row being typed into elsewhere.
        Dim zeile = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, zeile)
    End Sub

End Class
