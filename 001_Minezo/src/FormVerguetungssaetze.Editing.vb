' Imports rate lists from a CSV file into the database and tracks edit state for this form.
' DataImport asks for a file and for confirmation, reads the header, may rename the eight price
' lists from it, and then has DataImport.read load the rows through the given table adapter. The
' rest of the code follows edits: input events call showDataChangeStatus and setRowDirty together,
' which turns the status strip coral and flags the active grid row. clearDataChangeStatus turns it
' green and cleans all rows again. SetEdit switches the save, delete and panel controls on or off
' according to how many grid rows exist.
Imports import
Partial Public Class FormVerguetungssaetze
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm


#Region "DatenImport"


    ''' <summary>
    ''' tableAdapter and cols are passed unchanged to DataImport.read, which fills the table from
    ''' the file's rows. Answering No to either confirmation, or cancelling the file dialog, leaves
    ''' the database untouched.
    ''' </summary>
    Private Sub DataImport(ByVal tableAdapter As Object, ByVal cols As Integer)
        Dim result As Boolean
        Dim myString As String
        Dim errFormat As eDataImportError
        Dim myDataImport As DataImport

        Dim dlg As New OpenFileDialog
        dlg.Title = "Importdatei auswählen"
        dlg.InitialDirectory = "C:\"

        dlg.Filter = "Listendatei (*csv) |*.csv"
        dlg.FilterIndex = 1
        dlg.RestoreDirectory = True
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            myString = dlg.FileName

            result = Jalnevan.UserMessageYesNo("Wollen Sie die bestehenden Preislisten durch die importierten ersetzen?" + vbCrLf + "Wenn Sie mit 'Nein' antworten wird der Vorgang abgebrochen!", "Überschreiben bestätigen")
            If result = True Then
                myDataImport = New DataImport(myString)
                Dim preislistenNames() As String

                ' readHeader fills preislistenNames from the file's header line, and only the ok
                ' result lets the import go on to the rows. A locked file or a bad format shows an
                ' error and leaves the method before anything is deleted or read.
                errFormat = myDataImport.readHeader(23, preislistenNames)
                If errFormat = eDataImportError.ok Then
                    ' Only entries 3 to 10 of the header are offered as names, so the header must
                    ' hold at least eleven columns.
                    result = Jalnevan.UserMessageYesNo("Solen die folgenden Bezeichnungen für die Preislisten verwendet werden ?: " + vbCrLf +
                                                       preislistenNames(3) + vbCrLf +
                                                       preislistenNames(4) + vbCrLf +
                                                       preislistenNames(5) + vbCrLf +
                                                       preislistenNames(6) + vbCrLf +
                                                       preislistenNames(7) + vbCrLf +
                                                       preislistenNames(8) + vbCrLf +
                                                       preislistenNames(9) + vbCrLf +
                                                       preislistenNames(10) + vbCrLf +
                                                       "Wenn Sie mit 'Nein' antworten werden die bestehenden Bezeichnungen beibehalten!", "Preislisten")
                    ' Each header name is copied into one row of Verguetungssaetze_Fuer. When i is
                    ' 0, header entry 3 goes to Idx 1, and when i is 7, entry 10 goes to Idx 8.
                    ' Each update runs on its own, and doubling single quotes keeps a name such as
                    ' O'Neil inside the SQL string literal.
                    If result Then
                        Dim strSql As String = ""
                        Dim id As Integer = 0
                        For i = 0 To 7
                            id = i + 1
                            strSql = "UPDATE Verguetungssaetze_Fuer" + " SET Txt = '" + Replace(preislistenNames(i + 3), "'", "''") + "' Where (Idx = " + id.ToString + ")"
                            sql.SQL.runUpdateAtomicSql("Minezo", strSql)
                        Next
                    End If
                    ' Reloads the names whether or not they were replaced, so the form shows what
                    ' the table now holds.
                    loadPreislistenNamem()
                ElseIf errFormat = eDataImportError.ErrorFileOpen Then
                    Jalnevan.UserErr("Die Datei konnte nicht geöffnet werden, da sie von einem anderen Programm benutzt wird. " + vbCrLf + "Bitte beenden Sie das andere Programm um die Datei freizugeben!", "Importfehler")
                    Exit Sub
                ElseIf errFormat = eDataImportError.ErrorFileFormat Then
                    Jalnevan.UserErr("Der Datenimport wurde abgebrochen weil die Importdatei ein falsches Format hat!. " + vbCrLf + "Bitte prüfen Sie die Importdatei!", "Importfehler")
                    Exit Sub
                End If

                ' The stored rates are deleted only once every row of the file has passed the checks.
                Dim strSqlCommand As String = "DELETE  FROM [ALGE].[dbo].[Verguetungssaetze_Neu]"

                ' errRow starts at 0 and is the row number reported in both row error messages.
                Dim errRow As Integer = 0
                ' The DELETE is passed as a lambda and not run here, so read decides when the old
                ' rates are removed.
                errFormat = myDataImport.read(tableAdapter, cols, True, errRow, Sub() sql.SQL.runUpdateAtomicSql("Minezo", strSqlCommand))
                If errFormat = eDataImportError.ok Then
                    Jalnevan.UserMessage("Der Datenimport wurde erfolgreich abgeschlossen!", "Hinweis")
                ElseIf errFormat = eDataImportError.ErrorDuplicateRecords Then
                    Jalnevan.UserErr("Der Datenimport wurde abgebrochen weil eine oder mehrere Positionsnummern mehrfach vorhanden sind. " + vbCrLf + "Bitte prüfen Sie die Importdatei!" + vbCrLf + "Fehler in Zeile " + errRow.ToString, "Importfehler")
                ElseIf errFormat = eDataImportError.ErrorFileFormat Then
                    Jalnevan.UserErr("Der Datenimport wurde abgebrochen weil die Importdatei ein falsches Format hat!. " + vbCrLf + "Bitte prüfen Sie die Importdatei!" + vbCrLf + "Fehler in Zeile " + errRow.ToString, "Importfehler")
                End If

            End If
        End If
    End Sub


#End Region

#Region "Generic Form Functions"

    Public Sub disableEdit() Implements ALGEForm.disableEdit
        Verguetungssaetze_NeuBindingNavigatorSaveItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        ExpandablePanel1.Enabled = False
    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit
        Verguetungssaetze_NeuBindingNavigatorSaveItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = True
        ExpandablePanel1.Enabled = True
    End Sub

    ''' <summary>
    ''' With an empty grid there is no row to save or delete, so the edit controls are disabled.
    ''' With any rows present they are enabled.
    ''' </summary>
    Public Sub SetEdit() Implements ALGEForm.SetEdit
        Dim rowCount As Integer = SuperGridControl1.PrimaryGrid.Rows.Count

        If rowCount = 0 Then
            disableEdit()
            Exit Sub
        End If

        enableEdit()

    End Sub

    ''' <summary>
    ''' Caps the text length of the Position, Leistung and Selbstbeteiligung columns at 5, 150 and 1
    ''' characters.
    ''' </summary>
    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Position", 5)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Leistung", 150)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Selbstbeteiligung", 1)

        ' Giving both background colors the same setting gives alternate rows a flat color instead
        ' of a gradient.
        If My.Settings.Tabelle_Alternierend = True Then
            SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
            SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color1 = My.Settings.Tabelle_Alternierend_Color
            SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color2 = My.Settings.Tabelle_Alternierend_Color

        End If
        tools.SuperGrid.enableFiltering(SuperGridControl1)
    End Sub


    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub
    ''' <summary>
    ''' Besides resetting the status strip, this clears the dirty flags on all grid rows, so it
    ''' belongs after a successful save or reload.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

#End Region

#Region "SuperGrid"
    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        ' A change in column index 2 does not mark the form as changed. Changes in every other
        ' column do.
        If e.GridCell.ColumnIndex = 2 Then Exit Sub
        showDataChangeStatus()
    End Sub

#End Region
#Region "ImputControl Callbacks"
    ''' <summary>
    ''' A key press in the duration or position field counts as a change, even when the key does not
    ''' alter the value.
    ''' </summary>
    Private Sub TextBoxX_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DauerNumericUpDown.KeyDown, PositionTextBox.KeyDown
        showDataChangeStatus()
        setRowDirty()
    End Sub

    ''' <summary>
    ''' Merely entering any of these rate inputs marks the active row dirty and shows the changed
    ''' status, before any value is typed.
    ''' </summary>
    Private Sub DoubleIntegerInput_Enter(sender As Object, e As System.EventArgs) Handles AOKDoubleInput.Enter, VDAKDoubleInput.Enter, SonstigeDoubleInput.Enter,
                                                                Sonstige_1DoubleInput.Enter, Sonstige_2DoubleInput.Enter, Sonstige_3DoubleInput.Enter, Privat_1DoubleInput.Enter,
                                                                Privat_2DoubleInput.Enter, VDAK_AltDoubleInput.Enter, Sonstige_Alt_1DoubleInput.Enter, Sonstige_Alt_2DoubleInput.Enter,
                                                                Sonstige_Alt_3DoubleInput.Enter, AOK_AltDoubleInput.Enter, Sonstige_AltDoubleInput.Enter, Privat_1_AltDoubleInput.Enter, Privat_2_AltDoubleInput.Enter
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub CheckBox_Click(sender As Object, e As System.EventArgs)
        showDataChangeStatus()
        setRowDirty()
    End Sub
    ''' <summary>
    ''' As with the rate inputs, focusing one of these combo boxes counts as a change.
    ''' </summary>
    Private Sub ComboBoxEx_Enter(sender As Object, e As System.EventArgs) Handles Zuordnung_HMKComboBoxEx.Enter, ComboBoxEx1.Enter, KategorieComboBoxEx.Enter, SelbstbeteiligungComboBoxEx.Enter
        showDataChangeStatus()
        setRowDirty()
    End Sub
    Private Sub GeburtsdatumDateTimePicker_Enter(sender As Object, e As System.EventArgs)
        showDataChangeStatus()
        setRowDirty()
    End Sub
#End Region
    ''' <summary>
    ''' Marks the grid's active row as dirty, so every input handler above flags the row that is
    ''' currently selected.
    ''' </summary>
    Private Sub setRowDirty()
        Dim idx As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, idx)

    End Sub

End Class
