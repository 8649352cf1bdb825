''' <summary>
''' Maintains the Krankenkassen records in a SuperGrid bound to KrankenkassenBindingSource, with a
''' lookup table for ComboBoxEx1. On load the form fills both tables and then configures the grid's
''' column lengths and styling. Each data binding pass enables or disables editing depending on
''' whether rows exist. Keystrokes in the detail inputs, entering the combo box, cell edits and
''' deletes turn the status strip to the unsaved colour and mark the active row dirty. Saving
''' validates first, hands the write to the update handler and, depending on its result, clears the
''' marker, keeps it, or reloads.
''' </summary>
Public Class FormKrankenkassen
    Implements ALGEForm

    ''' <summary>
    ''' One handler instance lives as long as the form, and every save click goes through its
    ''' UpdateDatabase.
    ''' </summary>
    Private updateManager As DBUpdateHandlerKassen = New DBUpdateHandlerKassen

    ''' <summary>
    ''' Status texts: this one is shown by clearDataChangeStatus, and the next one by
    ''' showDataChangeStatus.
    ''' </summary>
    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    ''' <summary>
    ''' Lädt alle Daten in das Formular
    ''' </summary>
    Private Sub loadData()
        ' The lookup table is filled before the grid table, so if the first Fill throws, the
        ' second is never attempted. The exception is passed to
        ' Jalnevan.UserMessageDataSetFillException, and the form stays open with whatever was
        ' already loaded.
        Try
            'Tabelle Verguetungssaetze_Fuer in ComboBoxEx1 laden
            Me.Verguetungssaetze_FuerTableAdapter.Fill(Me.MinezoDataSet.Verguetungssaetze_Fuer)
            'Tabelle Krankenkassen in Grid laden
            Me.KrankenkassenTableAdapter.Fill(Me.ERGO32_2014DataSet.Krankenkassen)
        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try

    End Sub

    Private Sub FormKrankenkassen_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Data is loaded before the column lengths and grid styles are applied.
        loadData()
        setTableTextLength()
    End Sub

    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        ' Runs after every rebinding, so a fill that returns no rows locks the editing panels
        ' again.
        SetEdit()
    End Sub

    Public Sub presetGrid(ByVal IK As String)
        ' Find returns -1 when no row has Kassennr equal to IK. For example, if "123456789" is not
        ' in the table, the current position stays where it was.
        Dim position As Integer = Me.KrankenkassenBindingSource.Find("Kassennr", IK)
        If position <> -1 Then Me.KrankenkassenBindingSource.Position = position
    End Sub

    ''' <summary>
    ''' Daten speichern
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub KrankenkassenBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles KrankenkassenBindingNavigatorSaveItem.Click

        Dim result As DBUpdateHandlerKassen.eUpdateResult

        'StrukturSuperValidatorRequired muss Valid(true) sein um zu speicherrn
        If SuperValidatorRequired.Validate() Then
            Try
                result = updateManager.UpdateDatabase
            Catch ex As Exception
                ' Exceptions from the update are only logged with the method name and are not
                ' shown to the user.
                logfile.log("FormKrankenkassen:" + errorCodes.GetExecutingMethodName(ex) + "::", ex.ToString)
            End Try

            ' The checks are independent: OK turns the status green and clears the row markers,
            ' while Failed and Abgebrochen keep the unsaved marker so the user can retry.
            If result = DBUpdateHandlerKassen.eUpdateResult.OK Then
                clearDataChangeStatus()
            End If

            If result = DBUpdateHandlerKassen.eUpdateResult.Failed Then
                showDataChangeStatus()
            End If

            If result = DBUpdateHandlerKassen.eUpdateResult.Abgebrochen Then
                showDataChangeStatus()
            End If

            ' Refresh re-reads both tables from the database before the status is cleared.
            If result = DBUpdateHandlerKassen.eUpdateResult.Refresh Then
                loadData()
                clearDataChangeStatus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Aktualisiert die Daten
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub refreshData()
        ' Reloads and then resets the status to green, whether or not edits were pending before
        ' the call.
        loadData()
        clearDataChangeStatus()
    End Sub

    Private Sub ToolStripButtonRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRefresh.Click

        refreshData()

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Deleting only marks the grid as unsaved; the removal reaches the database on the next
        ' save.
        showDataChangeStatus()
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Focuses the first input so typing starts there, and re-enables the panels, which SetEdit
        ' may have disabled while the grid was empty.
        AnredeTextBoxX.Focus()
        enableEdit()
    End Sub


    ''' <summary>
    ''' Stellt den Grid als unsicher dar und zeigt damit 
    ''' an das die Grid-Daten noch nicht in die Datenbank geschrieben wurden.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub showDataChangeStatus()
        ' Coral stands for unsaved changes, in contrast to the green set by clearDataChangeStatus.
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade

    End Sub
    ''' <summary>
    ''' Stellt den Grid als sicher dar und zeigt damit 
    ''' an das die Grid-Daten in die Datenbank geschrieben wurden.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        ' Also removes the per-row dirty markers set by setRowDirty.
        tools.SuperGrid.setRowsClean(Me.SuperGridControl1)
    End Sub

    ''' <summary>
    ''' Wird aufgerufen wenn eine Änderung an der Datagrid-Zelle durchgeführt wurde
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
    End Sub

    Private Sub AnredeTextBoxX_KeyDown(sender As Object, e As KeyEventArgs) Handles KurzbezTextBoxX.KeyDown, AnredeTextBoxX.KeyDown, ZuhdTextBoxX.KeyDown, KassennrTextBoxX.KeyDown, KassennameTextBoxX.KeyDown, DatenstelleTextBoxX.KeyDown,
        IKKostentrTextBoxX.KeyDown, PfplzTextBoxX.KeyDown, PfnrTextBoxX.KeyDown, PlzTextBoxX.KeyDown, OrtTextBoxX.KeyDown, FaxTextBoxX.KeyDown, TelefonTextBoxX.KeyDown, StrasseTextBoxX.KeyDown,
        FormularTextBoxX.KeyDown, TextbausteinTextBoxX.KeyDown, BerOptIntegerInput.KeyDown, AbrgCodeTextBoxX.KeyDown, SondertarifTextBoxX.KeyDown, TarifbereichTextBoxX.KeyDown, Gueltig_abIntegerInput.KeyDown,
        SelbstSatz_2DoubleInput.KeyDown, SelbstSatzDoubleInput.KeyDown

        ' Any key press counts as a change, including keys that do not alter the text.
        showDataChangeStatus()
        setRowDirty()

    End Sub

    Private Sub ComboBoxExt_Enter(sender As Object, e As EventArgs) Handles ComboBoxEx1.Enter
        ' Simply entering the combo box marks the row as changed, even if no new value is chosen.
        showDataChangeStatus()
        setRowDirty()
    End Sub

    ''' <summary>
    ''' Bei Änderungen wird die Zeilen als "nicht Speicherrn" dargestellt
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setRowDirty()

        ' The dirty marker goes on whichever row is active in the grid when the edit happens.
        Dim rowIdx = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, rowIdx)

    End Sub

    Public Sub disableEdit() Implements ALGEForm.disableEdit
        ' The delete button is not touched here, whereas enableEdit switches it on.
        KrankenkassenBindingNavigatorSaveItem.Enabled = False
        ExpandablePanel1.Enabled = False
        ExpandablePanel2.Enabled = False
        ExpandablePanel3.Enabled = False
    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit
        KrankenkassenBindingNavigatorSaveItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = True
        ExpandablePanel1.Enabled = True
        ExpandablePanel2.Enabled = True
        ExpandablePanel3.Enabled = True
    End Sub


    ''' <summary>
    ''' Entscheidet ob Header-Inputs freigegeben werden sollen
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetEdit() Implements ALGEForm.SetEdit
        'Bei keinen Zeilen sollen die Änderungsfunktion gesperrt werden
        If SuperGridControl1.PrimaryGrid.Rows.Count = 0 Then
            ' An empty grid has no record to edit, so saving and the detail panels are switched
            ' off.
            disableEdit()
        Else
            enableEdit()
        End If

    End Sub

    ''' <summary>
    ''' Setzt die Länge des Textes, der Anzeige-Zeit des Textes
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength

        ' Sets a maximum text length per column name, for example 9 characters for Kassennr and 5
        ' for Plz and Pfplz.
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Anrede", 6)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Kassennr", 9)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Kassenname", 50)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Zuhd", 40)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Pfplz", 5)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Pfnr", 10)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Strasse", 30)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Plz", 5)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Ort", 30)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Telefon", 45)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Fax", 45)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Formular", 2)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Textbaustein", 2)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "IKKostentr", 9)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Tarifbereich", 2)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Sondertarif", 3)
        tools.SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "AbrgCode", 2)

        'Alle Tabellen sollen alternierend sein ?
        If My.Settings.Tabelle_Alternierend Then
            ' Both background colours are set to the same value, so alternate rows get a solid
            ' colour instead of a gradient.
            Me.SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
            Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color1 = My.Settings.Tabelle_Alternierend_Color
            Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color2 = My.Settings.Tabelle_Alternierend_Color
        End If

        'Filtermöglichkeit einschalten
        tools.SuperGrid.enableFiltering(SuperGridControl1)

        'Zeilenreiter bei markierung einer Zeile
        tools.SuperGrid.enableRowCount(SuperGridControl1)

        'Alle Tabellen alternating NON action Color
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

    End Sub

End Class
