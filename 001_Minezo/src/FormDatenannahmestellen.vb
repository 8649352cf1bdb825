''' <summary>
''' Shows the Datenannahmestellen table in a SuperGrid and in bound edit panels, and keeps a status
''' strip that tells whether changes are still unsaved. On load, the table adapter fills the
''' dataset. Then column text limits, optional alternating row colours and filtering are applied.
''' Grid edits, key presses in the bound text boxes and deletes turn the strip coral. A save through
''' the update handler, or a reload, turns it green again and resets the grid's row markers. After
''' every data binding, the edit controls are switched on or off depending on whether the grid holds
''' any rows.
''' </summary>
Public Class FormDatenannahmestellen
    Implements ALGEForm
    Dim updateManager As New DBUpdateHandlerDatenstellen
    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Private Sub loadData()
        Try
            ' A failed fill is reported to the user and swallowed. The dataset then keeps whatever
            ' rows it held before, so the caller carries on as if loading had worked.
            Me.DatenannahmestellenTableAdapter.Fill(Me.Jalnevan32DataSet.Datenannahmestellen)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
    End Sub

    Private Sub FormDatenannahmestellen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadData()

        ' Runs after the first fill, so the limits and styles are applied once the grid has been
        ' bound.
        setTableTextLength()
    End Sub
    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        SetEdit()
    End Sub
    ' Alle Daten neu laden
    Public Sub refreshData()
        loadData()
        ' The reload throws away local edits, so the status and the grid's dirty markers are reset
        ' to match the freshly loaded rows.
        clearDataChangeStatus()
    End Sub
    Private Sub ToolStripButtonRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRefresh.Click
        refreshData()
    End Sub
    Private Sub DatenannahmestellenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatenannahmestellenBindingNavigatorSaveItem.Click

        Dim updateStatus As DBUpdateHandlerDatenstellen.eUpdateResult
        Try
            ' If UpdateDatabase throws, the error is only logged. updateStatus then keeps the
            ' enum's default value, and which branch below runs depends on the member that has
            ' that value.
            updateStatus = updateManager.UpdateDatabase
        Catch ex As Exception
            logfile.log("FormDatenannahmestellen:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try

        ' OK and Refresh end in the green "no changes" state, and Refresh first reloads the table.
        ' Failed and Abgebrochen keep or restore the coral state because the local edits are still
        ' pending.
        If updateStatus = DBUpdateHandlerDatenstellen.eUpdateResult.OK Then
            'Speichern war erfolgreich
            clearDataChangeStatus()
        ElseIf updateStatus = DBUpdateHandlerDatenstellen.eUpdateResult.Failed Then
            'Es ist ein Fehler aufgetreten
            showDataChangeStatus()
        ElseIf updateStatus = DBUpdateHandlerDatenstellen.eUpdateResult.Abgebrochen Then
            'Der Vorgang wurde abgebrochen
            showDataChangeStatus()
        ElseIf updateStatus = DBUpdateHandlerDatenstellen.eUpdateResult.Refresh Then
            'Daten neu laden
            loadData()
            clearDataChangeStatus()
        End If

    End Sub


    ' Damit eine leere Tabelle nicht direkt neu befüllt wird, muss das Control zunächst fokussiert werden
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        IKDatenstelleTextBoxX.Focus()
        ' SetEdit disables the save button and the panels while the grid is empty. They are
        ' enabled here so a first row can be entered and saved.
        enableEdit()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Only the status changes here. The row removal itself is left to the navigator's built-in
        ' delete action.
        showDataChangeStatus()
    End Sub
   
    Public Sub disableEdit() Implements ALGEForm.disableEdit
        DatenannahmestellenBindingNavigatorSaveItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        ExpandablePanel1.Enabled = False
        ExpandablePanel2.Enabled = False
    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit
        DatenannahmestellenBindingNavigatorSaveItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = True
        ExpandablePanel1.Enabled = True
        ExpandablePanel2.Enabled = True
    End Sub

    Public Sub SetEdit() Implements ALGEForm.SetEdit
        ' Called after each data binding. With zero rows, for example after loading an empty
        ' table, saving, deleting and the edit panels are locked.
        If SuperGridControl1.PrimaryGrid.Rows.Count = 0 Then
            disableEdit()
        Else
            enableEdit()
        End If
    End Sub

    'Setzt alle maximalen Textlängen des DatagridViews
    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength  'Alle Spalten Insert
        ' Each column name must match a grid column. The number is the maximum input length, for
        ' example 9 characters for IKDatenstelle and 5 for each postal code field.
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Anrede", 6)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Name_1", 50)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Name_2", 50)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Name_3", 50)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "IKDatenstelle", 9)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "PLZ_Postfach", 5)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Postfachnr", 10)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Strasse", 50)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "PLZ_Ort", 5)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Ort", 50)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Telefon", 15)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Fax", 15)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Institutionsart", 2)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Email", 80)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Ansprechpartner", 50)

        'Tabelle alternierend einfärben
        If My.Settings.Tabelle_Alternierend = True Then
            SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
            ' Color1 and Color2 get the same setting, so the alternate rows get a single flat
            ' colour rather than a gradient.
            SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color1 = My.Settings.Tabelle_Alternierend_Color
            SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color2 = My.Settings.Tabelle_Alternierend_Color
        End If

        'Filtern Aktivieren
        tools.SuperGrid.enableFiltering(SuperGridControl1)

    End Sub

    ' zeigt die Statuszeile mit dem Hinweis auf ungespeicherte Änderungen an
    Private Sub showDataChangeStatus()

        StatusStrip1.BackColor = System.Drawing.Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub
    ' zeigt die Statuszeile mit dem Hinweis auf keine ungespeicherte Änderungen an
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = System.Drawing.Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        ' Clearing the grid's row markers keeps them in step with the green status after a save or
        ' reload.
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
    End Sub


    ''' <summary>
    ''' Every key press counts as a change, including navigation keys that leave the text unchanged.
    ''' </summary>
    Private Sub TextBoxX_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxX13.KeyDown, TextBoxX12.KeyDown, TextBoxX10.KeyDown, TextBoxX9.KeyDown, TextBoxX7.KeyDown, TextBoxX5.KeyDown, TextBoxX3.KeyDown, TextBoxX2.KeyDown, Name_3TextBoxX.KeyDown, Name_2TextBoxX.KeyDown, Name_1TextBoxX.KeyDown, InstitutionsartTextBoxX.KeyDown, IKDatenstelleTextBoxX.KeyDown, AnredeTextBoxX.KeyDown, AnsprechpartnerTextBoxX.KeyDown
        showDataChangeStatus()
        setRowDirty()
    End Sub
    ' Damit kann eine Spaltenzelle bearbeitet werden
    Private Sub setRowDirty()
        ' The bound text boxes edit whatever row is active in the grid, so that row is the one
        ' marked dirty.
        Dim rowIDX As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, rowIDX)
    End Sub
End Class
