''' <summary>
''' Shows the Resource table in a SuperGrid and tracks unsaved edits in the status strip. Data is
''' filled from the table adapter on load and on refresh. Cell edits and deletes turn the strip
''' coral, and cell edits also flag the active row dirty. Saving hands the work to the update
''' handler, and its result decides whether the status and row flags are cleared or stay shown.
''' </summary>
Public Class FormResourcen : Implements ALGEForm

    '---------------------------------------------------------- Members
    ' DB Update class
    Private updateManager As New DBUpdateHandlerResourcen

    ' Statustext
    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"


    '------------------------------------------------------------------- Loading
    Private Sub loadData()
        Try
            ' A failed fill is reported to the user instead of propagating, so the form still
            ' opens.
            Me.ResourceTableAdapter.Fill(Me.DataSetResource.Resource)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
    End Sub

    Private Sub FormResourcen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadData()
        ' Column text limits are applied once, after the first fill.
        setTableTextLength()
    End Sub

    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        SetEdit()
    End Sub

    '------------------------------------------------------------------- Update
    Private Sub ResourceBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ResourceBindingNavigatorSaveItem.Click
        ' If UpdateDatabase throws, the exception is only logged and result keeps its default enum
        ' value.
        Dim result As DBUpdateHandlerResourcen.eUpdateResult
        Try
            result = updateManager.UpdateDatabase
        Catch ex As Exception
            logfile.log("FormResourcen:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try
        ' Failed and Abgebrochen both keep the change status shown, since the edits are still
        ' unsaved.
        If (result = DBUpdateHandlerResourcen.eUpdateResult.OK) Then
            clearDataChangeStatus()
        End If
        If (result = DBUpdateHandlerResourcen.eUpdateResult.Failed) Then
            showDataChangeStatus()
        End If
        If (result = DBUpdateHandlerResourcen.eUpdateResult.Abgebrochen) Then
            showDataChangeStatus()
        End If
        ' For Refresh, the data is reloaded before clearing, so the grid shows the database state
        ' when the rows are marked clean.
        If (result = DBUpdateHandlerResourcen.eUpdateResult.Refresh) Then
            loadData()
            clearDataChangeStatus()
        End If
    End Sub

    Private Sub ToolStripButtonRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRefresh.Click
        loadData()
        clearDataChangeStatus()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Only the status changes here, and no row is flagged dirty.
        showDataChangeStatus()
    End Sub

    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub

    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        ' This also resets every row's dirty flag, so call it only after the grid matches the
        ' database.
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub setRowDirty()
        ' The edited cell is assumed to lie in the active row.
        Dim activeIdx As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, activeIdx)
    End Sub

    '------------------------------------------------------------- Edit enable/disable
    Public Sub disableEdit() Implements ALGEForm.disableEdit

    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit

    End Sub

    Public Sub SetEdit() Implements ALGEForm.SetEdit

    End Sub

    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength
        ' Both free-text columns are limited to 200 characters.
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Standort", 200)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Beschreibung", 200)
    End Sub
End Class
