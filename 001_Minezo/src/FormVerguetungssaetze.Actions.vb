' Handles the actions of a form that edits two sets of data. The first is a data-bound list of
' Verguetungssaetze_Neu rows, moved through with the binding navigator and saved through
' updateManager. The second is eight fixed rows (Idx 1 to 8) of Verguetungssaetze_Fuer, each shown
' as a text box, a check box and two date pickers. The load methods read those rows with one
' atomic SELECT per control, and Button1 writes every field back with one UPDATE per field and
' row. Change handlers mark edited controls and set ListenPropertyChanged only once initDone is
' True, and saving clears those marks again.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports tools.tools

Partial Public Class FormVerguetungssaetze
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    ' der Indikator ob im Fenster ein Wert geändert wurde

    Private Sub loadEigenanteil()
        ' Loads the Eig_Anteil flag of rows Idx 1 to 8 into CheckBox1 to CheckBox8, one query per
        ' box. The integer becomes a CheckState value directly, so a stored 1 gives Checked and a
        ' stored 0 gives Unchecked, matching the 1 and 0 that Button1 writes back.
        CheckBox1.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 1)"))
        CheckBox2.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 2)"))
        CheckBox3.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 3)"))
        CheckBox4.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 4)"))
        CheckBox5.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 5)"))
        CheckBox6.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 6)"))
        CheckBox7.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 7)"))
        CheckBox8.CheckState = saveCastToInteger(SQL.runSelectAtomicSql("Minezo", "SELECT Eig_Anteil FROM Verguetungssaetze_Fuer Where (Idx = 8)"))
    End Sub

    ''' <summary>
    ''' Fills the eight valid-from pickers from Gueltig_Ab with one query per row, in the same Idx
    ''' order as the check boxes.
    ''' </summary>
    Private Sub loadGueltigAb()
        ' No stored date shows today, as the picker did parsing the empty date's text ("00:00:00").
        TextBoxGab1.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 1)"), Today)
        TextBoxGab2.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 2)"), Today)
        TextBoxGab3.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 3)"), Today)
        TextBoxGab4.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 4)"), Today)
        TextBoxGab5.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 5)"), Today)
        TextBoxGab6.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 6)"), Today)
        TextBoxGab7.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 7)"), Today)
        TextBoxGab8.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltig_Ab FROM Verguetungssaetze_Fuer Where (Idx = 8)"), Today)
    End Sub

    ''' <summary>
    ''' Mirrors loadGueltigAb for the Gueltib_Bis column and passes Today as the second argument in
    ''' the same way, so a row without a stored end date shows today as well.
    ''' </summary>
    Private Sub loadGueltigBis()
        DateTimePickerBis1.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 1)"), Today)
        DateTimePickerBis2.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 2)"), Today)
        DateTimePickerBis3.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 3)"), Today)
        DateTimePickerBis4.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 4)"), Today)
        DateTimePickerBis5.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 5)"), Today)
        DateTimePickerBis6.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 6)"), Today)
        DateTimePickerBis7.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 7)"), Today)
        DateTimePickerBis8.Value = saveCastToDateTime(SQL.runSelectAtomicSql("Minezo", "SELECT Gueltib_Bis FROM Verguetungssaetze_Fuer Where (Idx = 8)"), Today)
    End Sub

    ''' <summary>
    ''' Moves the bound list to the row whose Position column equals pos, so callers can open the
    ''' form on a given entry.
    ''' </summary>
    Public Sub presetGrid(ByVal pos As String)
        ' BindingSource.Find returns -1 when no row matches, for example when pos names an entry
        ' that has been deleted.
        Dim p As Integer = Verguetungssaetze_NeuBindingSource.Find("Position", pos)
        ' When nothing matches, the current row stays where it was instead of jumping to the first
        ' row.
        If p <> -1 Then Verguetungssaetze_NeuBindingSource.Position = p
    End Sub

    ''' <summary>
    ''' Saves the bound list through updateManager and then picks the change status to show from the
    ''' result.
    ''' </summary>
    Private Sub Verguetungssaetze_NeuBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Verguetungssaetze_NeuBindingNavigatorSaveItem.Click
        Dim retVal As DBUpdateHandlerVSaetze.eUpdateResult
        Try
            ' When UpdateDatabase throws, the exception is only logged and retVal keeps the enum's
            ' zero value, so the checks below still run against that value.
            retVal = updateManager.UpdateDatabase()
        Catch ex As Exception
            logfile.log("FormVerguetungssaetze:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try
        ' With OK, every change has been written, so the form's changed marking is removed.
        If retVal = DBUpdateHandlerVSaetze.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If
        ' Failed and Abgebrochen both keep the changed marking on screen, so the user can see that
        ' the edits are still unsaved.
        If retVal = DBUpdateHandlerVSaetze.eUpdateResult.Failed Then
            showDataChangeStatus()
        End If
        If retVal = DBUpdateHandlerVSaetze.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If
        ' With Refresh, the data is reloaded first and the marking is cleared only afterwards, so
        ' the status describes the freshly loaded rows.
        If retVal = DBUpdateHandlerVSaetze.eUpdateResult.Refresh Then
            loadData()
            clearDataChangeStatus()
        End If
    End Sub

    ''' <summary>
    ''' The navigator's delete button removes the current row only from the bound list. This handler
    ''' just shows the changed status, because the deletion reaches the database only with the next
    ''' save.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        showDataChangeStatus()
    End Sub

    ''' <summary>
    ''' The navigator has already appended the new row at this point. Focusing PositionTextBox and
    ''' enabling editing lets the user type the new row's Position straight away.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        PositionTextBox.Focus()
        enableEdit()
    End Sub

    ''' <summary>
    ''' ShowDialog blocks until the category dialog closes, so the reload below already sees any
    ''' categories added or changed there.
    ''' </summary>
    Private Sub ToolStripButtonKategorieEinrichten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonKategorieEinrichten.Click
        FormKategorieEinrichten.ShowDialog()
        ' The combo box is invalidated after the reload so it is repainted with the new category
        ' list.
        Me.loadData()
        Me.KategorieComboBoxEx.Invalidate()
    End Sub


    ''' <summary>
    ''' Runs the import into the Verguetungssaetze_Neu table and then refills the bound table so the
    ''' grid shows the imported rows.
    ''' </summary>
    Private Sub ToolStripButtonDataImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDataImport.Click
        ' Both the adapter and the number 23 are passed straight to DataImport, which uses them.
        Me.DataImport(Me.Verguetungssaetze_NeuTableAdapter, 23)
        Try
            ' The refill and the move to the last row each sit in their own Try, so a failed Fill
            ' is logged and the move is still attempted.
            Me.Verguetungssaetze_NeuTableAdapter.Fill(Me.ERGO32_2014DataSet.Verguetungssaetze_Neu)
        Catch ex As Exception
            logfile.log(Me.ToString, ex.ToString)
        End Try
        Try
            Me.Verguetungssaetze_NeuBindingSource.MoveLast()
        Catch ex As Exception
            logfile.log(Me.ToString, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Refresh re-runs the form's full init rather than only reloading the data.
    ''' </summary>
    Private Sub ToolStripButtonRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRefresh.Click
        Me.init()
    End Sub


    ''' <summary>
    ''' Writes the text, the Eig_Anteil flag and both dates of each of the eight fixed rows, one
    ''' UPDATE per field and row, and then removes the change marks from the controls.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Single quotes are doubled so that text such as "Meier's" stays inside the SQL string
        ' literal and is stored as typed.
        Dim s As String = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg1.Text, "'", "''") & "' Where (Idx = 1)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg1, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg2.Text, "'", "''") & "' Where (Idx = 2)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg2, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg3.Text, "'", "''") & "' Where (Idx = 3)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg3, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg4.Text, "'", "''") & "' Where (Idx = 4)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg4, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg5.Text, "'", "''") & "' Where (Idx = 5)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg5, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg6.Text, "'", "''") & "' Where (Idx = 6)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg6, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg7.Text, "'", "''") & "' Where (Idx = 7)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg7, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Txt = '" & Replace(TextBoxVerg8.Text, "'", "''") & "' Where (Idx = 8)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxVerg8, Drawing.Color.White)

        ' Writes 1 for a checked box and 0 otherwise, the values that loadEigenanteil turns back
        ' into Checked and Unchecked.
        If CheckBox1.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 1)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 1)")
        End If
        If CheckBox2.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 2)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 2)")
        End If
        If CheckBox3.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 3)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 3)")
        End If
        If CheckBox4.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 4)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 4)")
        End If
        If CheckBox5.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 5)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 5)")
        End If
        If CheckBox6.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 6)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 6)")
        End If
        If CheckBox7.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 7)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 7)")
        End If
        If CheckBox8.Checked = True Then
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 1 Where (Idx = 8)")
        Else
            SQL.runUpdateAtomicSql("Minezo", "UPDATE Verguetungssaetze_Fuer SET Eig_Anteil = 0 Where (Idx = 8)")
        End If
        ' Check boxes are reset with the same colour helper as the text boxes, because
        ' TextBox_TextChanged marks both kinds of control the same way.
        setTextBoxColor(CheckBox1, Drawing.Color.White)
        setTextBoxColor(CheckBox2, Drawing.Color.White)
        setTextBoxColor(CheckBox3, Drawing.Color.White)
        setTextBoxColor(CheckBox4, Drawing.Color.White)
        setTextBoxColor(CheckBox5, Drawing.Color.White)
        setTextBoxColor(CheckBox6, Drawing.Color.White)
        setTextBoxColor(CheckBox7, Drawing.Color.White)
        setTextBoxColor(CheckBox8, Drawing.Color.White)

        ' The date is sent as dd.MM.yyyy and read with CONVERT style 104, the dotted German
        ' day-month-year style, so 5 March 2024 travels as "05.03.2024" and is read the same way
        ' whatever the server's language. Only the date part is kept, so the stored time is
        ' midnight.
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab1.Value.ToString("dd.MM.yyyy") & "', 104) " & " Where (Idx = 1)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab1, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab2.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 2)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab2, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab3.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 3)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab3, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab4.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 4)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab4, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab5.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 5)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab5, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab6.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 6)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab6, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab7.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 7)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab7, Drawing.Color.White)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltig_Ab = CONVERT(DATETIME,'" & TextBoxGab8.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 8)"
        SQL.runUpdateAtomicSql("Minezo", s)
        setTextBoxColor(TextBoxGab8, Drawing.Color.White)
        ' The valid-from pickers are marked through HighlighterListChanged by
        ' DateTimePicker9_ValueChanged, so that mark is cleared here in addition to the colour
        ' reset.
        HighlighterListChanged.SetHighlightColor(TextBoxGab1, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab2, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab3, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab4, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab5, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab6, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab7, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(TextBoxGab8, DevComponents.DotNetBar.Validator.eHighlightColor.None)

        ' The valid-to dates use the same CONVERT style 104 round trip as the valid-from dates.
        ' These pickers get no colour reset, because their only change mark is the highlight.
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis1.Value.ToString("dd.MM.yyyy") & "', 104) " & "  Where (Idx = 1)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis2.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 2)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis3.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 3)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis4.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 4)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis5.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 5)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis6.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 6)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis7.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 7)"
        SQL.runUpdateAtomicSql("Minezo", s)
        s = "UPDATE Verguetungssaetze_Fuer SET Gueltib_Bis = CONVERT(DATETIME,'" & DateTimePickerBis8.Value.ToString("dd.MM.yyyy") & "', 104) Where (Idx = 8)"
        SQL.runUpdateAtomicSql("Minezo", s)

        ' Clears the orange highlight that DateTimePicker9_ValueChanged sets on each valid-to
        ' picker.
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis1, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis2, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis3, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis4, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis5, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis6, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis7, DevComponents.DotNetBar.Validator.eHighlightColor.None)
        HighlighterListChanged.SetHighlightColor(DateTimePickerBis8, DevComponents.DotNetBar.Validator.eHighlightColor.None)

    End Sub

    ''' <summary>
    ''' Handles value changes of all sixteen date pickers, both valid-from and valid-to for Idx 1 to
    ''' 8.
    ''' </summary>
    Private Sub DateTimePicker9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePickerBis1.ValueChanged, TextBoxGab1.ValueChanged, DateTimePickerBis2.ValueChanged, TextBoxGab2.ValueChanged, DateTimePickerBis3.ValueChanged, TextBoxGab3.ValueChanged, DateTimePickerBis4.ValueChanged, TextBoxGab4.ValueChanged, DateTimePickerBis7.ValueChanged, TextBoxGab7.ValueChanged, DateTimePickerBis8.ValueChanged, TextBoxGab8.ValueChanged, DateTimePickerBis5.ValueChanged, TextBoxGab5.ValueChanged, DateTimePickerBis6.ValueChanged, TextBoxGab6.ValueChanged
        ' The load methods assign picker values and so raise this event too. Only while initDone
        ' is True does a change count as an edit and get highlighted.
        If initDone Then
            HighlighterListChanged.SetHighlightColor(sender, DevComponents.DotNetBar.Validator.eHighlightColor.Orange)
            ListenPropertyChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Handles text changes of the eight text boxes and state changes of the eight check boxes. It
    ''' marks the control light yellow, the colour Button1 resets to white after saving.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxVerg1.TextChanged, TextBoxVerg2.TextChanged, TextBoxVerg3.TextChanged, TextBoxVerg4.TextChanged, TextBoxVerg5.TextChanged, TextBoxVerg6.TextChanged, TextBoxVerg7.TextChanged, TextBoxVerg8.TextChanged, CheckBox1.CheckedChanged, CheckBox2.CheckedChanged, CheckBox3.CheckedChanged, CheckBox4.CheckedChanged, CheckBox5.CheckedChanged, CheckBox6.CheckedChanged, CheckBox7.CheckedChanged, CheckBox8.CheckedChanged
        If initDone Then
            setTextBoxColor(sender, Drawing.Color.LightYellow)
            ListenPropertyChanged = True
        End If
    End Sub

    ''' <summary>
    ''' Looks up a category name by id in a two-dimensional result k, where column 0 of each record
    ''' holds the id and column 1 holds the name.
    ''' </summary>
    Private Function getKategorieName(ByVal k As String(,), ByVal id As String) As String
        Dim i As Integer = 0
        For i = 0 To SQL.getAnzahlDatensaetze(k) - 1
            Dim d() As String = SQL.getDatensatz(k, i)
            ' The ids are compared as strings, so "07" does not match "7". When an id appears
            ' twice, the first record wins.
            If d(0) = id Then
                Return d(1)
            End If
        Next
        ' Returned when k has no records or no record matches id.
        Return "keine Kategorie!"
    End Function


End Class
