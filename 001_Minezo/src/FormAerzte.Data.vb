' Maintains a register of physicians: a typed dataset table is filled through a table adapter and
' shown in a grid through a binding source, where the user can filter, add, copy, delete and save
' records. Saving goes through updateManager.UpdateDatabase, and its result decides whether the
' status strip turns green (clean), stays coral (unsaved) or the table is reloaded. Key presses
' and clicks in the detail controls mark the active grid row dirty and turn the status coral,
' while loads and successful saves clear it. After every data binding, the edit controls are
' enabled only if the grid has rows.
Imports Jalnevan.SQLClass
Imports Jalnevan.tools
Imports import
Imports tools
Imports Jalnevan.tools.ConvertTools


Partial Public Class FormAerzte
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    ''' <summary>
    ''' The table is filled before setTableTextLength configures the grid columns. A fill error is
    ''' reported, but the grid setup still runs, so the form opens even with an empty table.
    ''' </summary>
    Private Sub aerzteForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AerzteverzeichnisTableAdapter.Fill(Me.ERGO32_2014DataSet.Aerzteverzeichnis)
        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try

        Call setTableTextLength()

    End Sub

    ''' <summary>
    ''' Runs after each binding, so save, delete and the detail panels follow whether the grid
    ''' currently has any rows.
    ''' </summary>
    Private Sub SuperGridControl1_DataBindingComplete(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        SetEdit()
    End Sub

    ''' <summary>
    ''' Find searches the satzzaehler column and returns -1 when no row matches. For example, an
    ''' arztIDX of 42 that is not in the table leaves the current position unchanged.
    ''' </summary>
    Public Sub presetGrid(ByVal arztIDX As Integer)
        Dim pos As Integer

        pos = AerzteverzeichnisBindingSource.Find("satzzaehler", arztIDX)
        If pos <> -1 Then AerzteverzeichnisBindingSource.Position = pos

    End Sub

    ''' <summary>
    ''' The change status is cleared even when the fill raised and was only reported.
    ''' </summary>
    Public Sub loadData()
        Try
            Me.AerzteverzeichnisTableAdapter.Fill(Me.ERGO32_2014DataSet.Aerzteverzeichnis)
        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try
        clearDataChangeStatus()
    End Sub

    ''' <summary>
    ''' Maps the update result onto the status display. OK clears it, Failed and Abgebrochen show
    ''' unsaved changes, and Refresh reloads from the database. Any other value leaves the status as
    ''' it was. The result is returned, but neither handler in this form uses it.
    ''' </summary>
    Public Function saveData() As DBUpdateHandlerAerzte.eUpdateResult
        Dim returnValue As DBUpdateHandlerAerzte.eUpdateResult
        Try
            ' An exception here is logged, shown to the user and not rethrown. The Catch in the save
            ' button handler therefore does not see database errors from UpdateDatabase.
            returnValue = updateManager.UpdateDatabase()
        Catch ex As Exception
            logfile.log("FormAerzte:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
            Jalnevan.UserErr(ex.ToString, "Datenbankfehler")
            returnValue = DBUpdateHandlerAerzte.eUpdateResult.Failed
        End Try

        If returnValue = DBUpdateHandlerAerzte.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If

        If returnValue = DBUpdateHandlerAerzte.eUpdateResult.Failed Then
            showDataChangeStatus()
        End If

        If returnValue = DBUpdateHandlerAerzte.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If
        ' loadData already calls clearDataChangeStatus, so the following call repeats the same
        ' green status.
        If returnValue = DBUpdateHandlerAerzte.eUpdateResult.Refresh Then
            loadData()
            clearDataChangeStatus()
        End If
        Return returnValue
    End Function


    Private Sub ToolStripButtonReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonReload.Click
        loadData()
    End Sub

    ''' <summary>
    ''' Saving happens only when both validators pass. A failing validator leaves the data and its
    ''' status untouched.
    ''' </summary>
    Private Sub AerzteverzeichnisBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AerzteverzeichnisBindingNavigatorSaveItem.Click

        If SuperValidator1.Validate Then
            If SuperValidatorRegExLeerzeichen.Validate Then
                Try
                    saveData()
                Catch ex As Exception
                    Jalnevan.UserErr(ex.ToString, "Datenbankfehler")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' enableEdit is called so that a first record can be entered even when an empty grid had
    ''' disabled the save button and panels.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        AnredeTextBoxX.Focus()
        'defaults
        ZahnartztCheckBox.Checked = False
        ZahnartztCheckBox.CheckState = CheckState.Unchecked
        enableEdit()
    End Sub


    ''' <summary>
    ''' Asks for confirmation, then reads the record key from cell 0 of the active grid row. If the
    ''' cell cannot be read or converted to an integer, key 0 is used and looked up like any other
    ''' key. The matching row is marked deleted, written through saveData, and the table is
    ''' reloaded.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        FormTextYesNo.ShowDialog()
        If FormTextYesNo.ButtonResult = FormTextYesNo.EButtonResult.ButtonWeiter Then
            Dim rowToDelete As ERGO32_2014DataSet.AerzteverzeichnisRow
            Dim index As Integer
            Dim content As Object
            If getActiveRowCellContent(SuperGridControl1, 0, content) Then
                Try
                    index = Convert.ToInt32(content)
                Catch ex As Exception
                    index = 0
                End Try
            Else
                index = 0
            End If
            ' FindBysatzzaehler returns Nothing when no row has this key. In that case the user is
            ' told to select a record and nothing is saved.
            rowToDelete = ERGO32_2014DataSet.Aerzteverzeichnis.FindBysatzzaehler(index)
            If Not rowToDelete Is Nothing Then
                rowToDelete.Delete()
            Else
                Jalnevan.UserMessage("Es ist kein Datensatz zum Löschen ausgewählt." & vbCrLf + "Bitte markieren Sie zunächst einen Datensatz in der Tabelle", "Kein Datensatz ausgewählt")
                Exit Sub
            End If
            saveData()
            ' This reload runs only when the dialog was confirmed.
            loadData()
        End If
    End Sub

    ''' <summary>
    ''' Gives each named grid column a text length, such as 9 for IKArzt and BetrNr and 5 for PLZ.
    ''' defaultInit runs last and applies the alternating-row setting and colour from the user
    ''' settings.
    ''' </summary>
    Sub setTableTextLength() Implements ALGEForm.setTableTextLength
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Anrede", 30)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Titel", 30)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Nachname", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Vorname", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "IKArzt", 9)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Strasse", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "PLZ", 5)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Ort", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Telefon", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Fax", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Fachrichtung", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "BetrNr", 9)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Land", 5)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Geschlecht", 10)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Anrede_Brief", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Telefon_gesch", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Telefon_priv", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Mobil_gesch", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Mobil_priv", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Fax_gesch", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Fax_priv", 50)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Email_gesch", 100)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Email_priv", 100)
        SuperGrid.setCollumnTextLength(Me.SuperGridControl1, "Web", 100)

        SuperGrid.defaultInit(Me.SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
    End Sub


    Sub SetEdit() Implements ALGEForm.SetEdit
        ' PrimaryGrid is cast to GridContainer to count its rows. Zero rows disables save, delete
        ' and all three panels.
        If CType(SuperGridControl1.PrimaryGrid, DevComponents.DotNetBar.SuperGrid.GridContainer).Rows.Count = 0 Then
            disableEdit()
        Else
            enableEdit()
        End If

    End Sub

    Sub enableEdit() Implements ALGEForm.enableEdit
        AerzteverzeichnisBindingNavigatorSaveItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = True
        ExpandablePanel1.Enabled = True
        ExpandablePanel2.Enabled = True
        ExpandablePanel3.Enabled = True

    End Sub

    Sub disableEdit() Implements ALGEForm.disableEdit
        AerzteverzeichnisBindingNavigatorSaveItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        ExpandablePanel1.Enabled = False
        ExpandablePanel2.Enabled = False
        ExpandablePanel3.Enabled = False
    End Sub


    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged

        ' Builds a prefix match on the column named in the combo box. For example, "Nachname" and
        ' "Mü" give "Nachname like 'Mü*'".
        Dim filterString As String = ToolStripComboBox1.Text & " like '" & ToolStripTextBox1.Text & "*'"

        ' An expression the binding source rejects throws and turns the box pink instead. Examples
        ' are an apostrophe in the search text or an empty column choice.
        Try
            AerzteverzeichnisBindingSource.Filter = filterString
            ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Window

        Catch ex As Exception
            ToolStripTextBox1.BackColor = Color.Pink
        End Try
    End Sub

    ''' <summary>
    ''' The value is valid only at exactly 9 characters: "123456789" passes, while "12345678" and an
    ''' empty box fail. The characters themselves are not checked.
    ''' </summary>
    Private Sub SuperValidator1_CustomValidatorValidateValue(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.Validator.ValidateValueEventArgs) Handles SuperValidator1.CustomValidatorValidateValue

        If e.ControlToValidate.Text.Length <> 9 Then
            e.IsValid = False
        Else
            e.IsValid = True
        End If

    End Sub
#Region "nothingtodo"

    ''' <summary>
    ''' Coral background plus txtChangesMade marks unsaved edits. saveData uses it for failed and
    ''' aborted updates.
    ''' </summary>
    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = System.Drawing.Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade

    End Sub

    ''' <summary>
    ''' Besides turning the strip green, this resets the grid's dirty-row markers, so it belongs
    ''' after every load or successful save.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = System.Drawing.Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        setRowsClean(Me.SuperGridControl1)

    End Sub

    Private Sub SuperGridControl1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
    End Sub

    ''' <summary>
    ''' One handler serves all the text boxes. Any key, including navigation keys, counts as a
    ''' change and marks the active row dirty.
    ''' </summary>
    Private Sub AnredeTextBoxX_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AnredeTextBoxX.KeyDown, NachnameTextBoxX.KeyDown, IKArztTextBoxX.KeyDown, StraßeTextBoxX.KeyDown, PLZTextBoxX.KeyDown, OrtTextBoxX.KeyDown, FachrichtungTextBoxX.KeyDown, BetrNrTextBoxX.KeyDown, LandTextBoxX.KeyDown, GeschlechtTextBoxX.KeyDown, Anrede_BriefTextBoxX.KeyDown, Telefon_geschTextBoxX.KeyDown, Telefon_privTextBoxX.KeyDown, Mobil_geschTextBoxX.KeyDown, Mobil_privTextBoxX.KeyDown, Fax_geschTextBoxX.KeyDown, Fax_privTextBoxX.KeyDown, Email_geschTextBoxX.KeyDown, Email_privTextBoxX.KeyDown, WebTextBoxX.KeyDown, TitelTextBoxX.KeyDown, VornameTextBoxX.KeyDown, BemerkungRichTextBoxEx.KeyDown
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub ZahnartztCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZahnartztCheckBox.Click
        showDataChangeStatus()
        setRowDirty()

    End Sub

    ''' <summary>
    ''' Merely entering the date picker counts as a change, even if no date is altered.
    ''' </summary>
    Private Sub GeburtsdatumDateTimePicker_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GeburtsdatumDateTimePicker.Enter
        showDataChangeStatus()
        setRowDirty()

    End Sub

    ''' <summary>
    ''' Marks whichever grid row is active at the moment of the key press or click as dirty.
    ''' </summary>
    Private Sub setRowDirty()
        Dim rowIdx As Integer

        rowIdx = tools.SuperGrid.getActiveRowIdx(Me.SuperGridControl1)

        tools.SuperGrid.setRowDirty(Me.SuperGridControl1, rowIdx)
    End Sub

    Private Sub FormAerzte_LocationChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.LocationChanged
        Dim x As Integer
        Dim y As Integer

        x = CType(sender, FormAerzte).Location.X
        y = CType(sender, FormAerzte).Location.Y
    End Sub

#End Region

    ''' <summary>
    ''' The export dialog receives the grid control itself and is shown modally.
    ''' </summary>
    Private Sub ToolStripButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonExport.Click
        Dim exportForm As New FormExport
        exportForm.SetGrid(Me.SuperGridControl1)
        exportForm.ShowDialog()
    End Sub

    Private Sub ToolStripButtonImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonImport.Click
    End Sub

    Private Sub BemerkungRichTextBoxEx_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BemerkungRichTextBoxEx.TextChanged
        Dim currentLength As Integer
        Dim remainingLength As Integer

        ' The remaining count is 500 minus the current length. For example, 120 characters show
        ' "noch 380". Nothing here limits the text, so longer text shows a negative number.
        currentLength = BemerkungRichTextBoxEx.TextLength
        remainingLength = 500 - currentLength
        LabelVerbleibend.Text = "noch " & CStr(remainingLength)
    End Sub

#Region "Copy"

    ''' <summary>
    ''' Duplicates the record whose key is in SatzzaehlerTextBoxX, converted by saveCastToInteger.
    ''' If no row has that key, nothing happens.
    ''' </summary>
    Private Sub copyArzt()

        Dim current_Index As Integer
        Dim newRow As ERGO32_2014DataSet.AerzteverzeichnisRow
        Dim origRow As ERGO32_2014DataSet.AerzteverzeichnisRow
        Dim searchIDX As Integer
        Dim currentText As String
        Dim tmpDataTable As New ERGO32_2014DataSet.AerzteverzeichnisDataTable

        currentText = SatzzaehlerTextBoxX.Text
        searchIDX = saveCastToInteger(currentText)
        origRow = ERGO32_2014DataSet.Aerzteverzeichnis.FindBysatzzaehler(searchIDX)


        If Not origRow Is Nothing Then
            ' The key that NewRow assigns is saved first, because copying ItemArray overwrites
            ' every column, including satzzaehler. Restoring it keeps the primary key distinct
            ' from the original row's.
            newRow = ERGO32_2014DataSet.Aerzteverzeichnis.NewRow
            current_Index = newRow.satzzaehler
            newRow.ItemArray = origRow.ItemArray.ToArray
            newRow.satzzaehler = current_Index
            ' The copy exists only in the dataset until saveData writes it, so the status is
            ' switched to unsaved changes.
            ERGO32_2014DataSet.Aerzteverzeichnis.Rows.Add(newRow)
            showDataChangeStatus()

        End If
    End Sub

#End Region

    ''' <summary>
    ''' Copying only adds the row to the dataset. The save button must still be used to persist it.
    ''' </summary>
    Private Sub ToolStripButtonCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCopy.Click
        copyArzt()

    End Sub


End Class
