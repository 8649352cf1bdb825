''' <summary>
''' Shows the Standorte table in a grid bound to a dataset, fills it when the form opens and writes
''' edits back through an update handler. Cell edits and delete clicks turn the status strip coral
''' with the unsaved-changes text, and cell edits also mark the active row dirty. A successful save,
''' a refresh result from the handler or the refresh button turns the strip green and marks every
''' row clean, reloading the data first where needed. Failed or cancelled saves leave the unsaved
''' state showing.
''' </summary>
Public Class FormStandorte
    Implements ALGEForm

    ''' <summary>
    ''' One handler instance lives as long as the form and serves every save click.
    ''' </summary>
    Private updateManager As New DBUpdateHandlerStandorte

    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Private Sub loadData()
        Try
            ' Fill loads the table from the database; any exception becomes a user message instead
            ' of propagating, so the Load handler still goes on to set column lengths.
            Me.StandorteTableAdapter.Fill(Me.DataSet2.Standorte)

        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try
    End Sub

    Private Sub FormStandorte_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        loadData()
        setTableTextLength()

    End Sub


    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        SetEdit()
    End Sub

    Private Sub StandorteBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles StandorteBindingNavigatorSaveItem.Click
        Dim result As DBUpdateHandlerStandorte.eUpdateResult

        Try
            result = updateManager.UpdateDatabase
        Catch ex As Exception
            ' Exceptions from the update are only logged, together with the executing method name.
            logfile.log("FormStandorte:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try

        If result = DBUpdateHandlerStandorte.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If

        If result = DBUpdateHandlerStandorte.eUpdateResult.Failed Then
            showDataChangeStatus()
        End If

        If result = DBUpdateHandlerStandorte.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If

        If result = DBUpdateHandlerStandorte.eUpdateResult.Refresh Then
            ' On a refresh result the table is reloaded before the status is cleared, so the grid
            ' shows the database state again.
            loadData()
            clearDataChangeStatus()
        End If
    End Sub

    Private Sub ToolStripButtonRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRefresh.Click
        loadData()
        clearDataChangeStatus()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        showDataChangeStatus()
    End Sub

    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub

    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        ' Clearing also resets the per-row dirty marks that setRowDirty sets.
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub setRowDirty()
        Dim idx As Integer

        ' The dirty mark goes on whichever row is active, taken to be the one whose cell just
        ' changed.
        idx = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, idx)
    End Sub

    Public Sub disableEdit() Implements ALGEForm.disableEdit

    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit

    End Sub

    Public Sub SetEdit() Implements ALGEForm.SetEdit

    End Sub

    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength
        ' Limits the Beschreibung column to 50 characters of text; called once after the first
        ' load.
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Beschreibung", 50)
    End Sub
End Class
