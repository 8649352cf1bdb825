Imports DevComponents.DotNetBar.WinForms
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar

Partial Public Class FormUser
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    ''' <summary>
    ''' Fills the lookup tables and the user table. It runs on Load, on a Refresh result in SaveData
    ''' and from the reload button; the last two clear the change marks after it.
    ''' </summary>
    Private Sub loadData()

        vAnzeige(0) = New cAnzeige(0, "Nein")
        vAnzeige(1) = New cAnzeige(1, "Ja")

        ' All four fills share one Try, so if one throws, the fills after it are skipped for this
        ' call and their tables keep their old rows; the exception goes to
        ' UserMessageDataSetFillException and is not rethrown.
        Try
            Me.VBenTypTableAdapter.Fill(Me.DataSetBenTyp.VBenTyp)
            Me.VTarifbereichTableAdapter.Fill(Me.DataSetTarifbereich.VTarifbereich)
            Me.VLEGruppeTableAdapter.Fill(Me.DataSetLEGruppe.VLEGruppe)
            Me.BenutzerTableAdapter.Fill(Me.Jalnevan32DataSet.Benutzer)
        Catch ex As Exception
            Jalnevan.UserMessageDataSetFillException(ex)
        End Try

    End Sub
    Private Sub FormUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This Fill is outside loadData's Try, so an exception here ends Load before any of the
        ' setup below runs.
        Me.VComboAnzeigeTableAdapter.Fill(Me.DataSetComboItems.vComboAnzeige)

        Me.VComboAnzeigeTableAdapter.Fill(Me.DataSetComboItems.vComboAnzeige)

        loadData()

        setTableTextLength()

        ' The colour names are added in this fixed order, so each keeps the same position in the
        ' list in every run.
        KalenderfarbeComboBoxEx.Items.Add("keine")
        KalenderfarbeComboBoxEx.Items.Add("Automatisch")
        KalenderfarbeComboBoxEx.Items.Add("Blau")
        KalenderfarbeComboBoxEx.Items.Add("Dunkelgrün")
        KalenderfarbeComboBoxEx.Items.Add("Pfirsich")
        KalenderfarbeComboBoxEx.Items.Add("Stahlgrau")
        KalenderfarbeComboBoxEx.Items.Add("Grün")
        KalenderfarbeComboBoxEx.Items.Add("Kastanie")
        KalenderfarbeComboBoxEx.Items.Add("Olivgrün")
        KalenderfarbeComboBoxEx.Items.Add("Purpur")
        KalenderfarbeComboBoxEx.Items.Add("Rot")
        KalenderfarbeComboBoxEx.Items.Add("Stahlblau")
        KalenderfarbeComboBoxEx.Items.Add("Aquamarin")
        KalenderfarbeComboBoxEx.Items.Add("Gelb")
    End Sub
#Region "supergid-eventhandler"

    ''' <summary>
    ''' Each time the grid finishes binding, the edit panels are switched to match whether any user
    ''' rows exist.
    ''' </summary>
    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        SetEdit()
    End Sub
#End Region

#Region "presetGrid"

    ''' <summary>
    ''' Selects the user whose lfdnr equals userIDX; Find returns -1 when no row matches, and then
    ''' the current row stays selected.
    ''' </summary>
    Public Sub presetGrid(userIDX As Integer)
        Dim pos As Integer
        pos = BenutzerBindingSource.Find("lfdnr", userIDX)
        If pos <> -1 Then
            BenutzerBindingSource.Position = pos
        End If
    End Sub

#End Region

#Region "dbupdate"
    ''' <summary>
    ''' If UpdateDatabase throws, the exception is only logged and result keeps the enum's default
    ''' value, which then runs through the same checks. Failed and Abgebrochen keep the change marks
    ''' so unsaved edits stay visible; Refresh reloads before clearing the marks so they match the
    ''' reloaded rows.
    ''' </summary>
    Public Function SaveData() As DBUpdateHandlerUser.eUpdateResult
        Dim result As DBUpdateHandlerUser.eUpdateResult
        Try
            result = updateManager.UpdateDatabase()
        Catch ex As Exception
            logfile.log("FormUser:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try
        If result = DBUpdateHandlerUser.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If

        If result = DBUpdateHandlerUser.eUpdateResult.Failed Then
            showDataChangeStatus()
        End If

        If result = DBUpdateHandlerUser.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If

        If result = DBUpdateHandlerUser.eUpdateResult.Refresh Then
            loadData()
            clearDataChangeStatus()
        End If

        Return result
    End Function
#End Region

#Region "eh-dbavigation"
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

    End Sub

    ''' <summary>
    ''' Runs only when SuperValidator1 accepts the inputs. A non-empty first password must equal the
    ''' second, and then its hash goes into the bound hash field; a mismatch returns before anything
    ''' is saved. An empty first password saves with the hash field unchanged, whatever the second
    ''' box holds.
    ''' </summary>
    Private Sub BenutzerBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BenutzerBindingNavigatorSaveItem.Click
        If SuperValidator1.Validate Then

            'korrekte PW eingabe prüfen
            If TextBoxPW1.Text <> "" Then
                If TextBoxPW1.Text = TextBoxPW2.Text Then
                    ' PW1md5 is recomputed on every change of TextBoxPW1, so it is the hash of the
                    ' text just compared.
                    PwdMd5TextBoxX.Text = PW1md5
                Else
                    Jalnevan.UserMessage("Passwörter stimmen nicht überein", "Fehler")
                    Return
                End If
            Else
                Jalnevan.UserMessage("Es wurde kein Passwort angegeben. Das alte Passwort wird beibehalten!", "Hinweis")
            End If

            ' The rights string must be built before SaveData, because it is written into the
            ' bound Berechtigungen text box that is saved with the row.
            setRights()
            ' The result is not checked here, so the password boxes are cleared and adding is
            ' enabled again even when the save failed or was cancelled. Clearing TextBoxPW1 also
            ' fires its TextChanged handler, which recomputes PW1 and PW1md5 for the empty text.
            SaveData()

            'Passwort zurücksetzen
            TextBoxPW1.Text = ""
            TextBoxPW2.Text = ""

            ' edit enabling
            BindingNavigatorAddNewItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Moves focus to the user type, opens the edit panels and disables this button, which only a
    ''' save or a reload enables again.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ComboBoxBenutzertyp.Focus()
        enableEdit()
        BindingNavigatorAddNewItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Reloads all tables and then marks every row in both grids clean, so edits not yet saved lose
    ''' their change marks.
    ''' </summary>
    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click
        loadData()
        clearDataChangeStatus()
        BindingNavigatorAddNewItem.Enabled = True
    End Sub

#End Region

#Region "editable-handling"
    Public Sub disableEdit() Implements ALGEForm.disableEdit
        ExpandablePanel1.Enabled = False
        ExpandablePanel2.Enabled = False
        ExpandablePanel3.Enabled = False
    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit
        ExpandablePanel1.Enabled = True
        ExpandablePanel2.Enabled = True
        ExpandablePanel3.Enabled = True
    End Sub
    Public Sub SetEdit() Implements ALGEForm.SetEdit
        'check number of rows in grid und setzt den edit-status entsprechend
        'edit ist nur möglich, wenn datensätze existieren
        If SuperGridControl1.PrimaryGrid.Rows.Count = 0 Then
            disableEdit()
        Else
            enableEdit()
        End If

    End Sub


#End Region

    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength

        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "BerTyp", 20)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "BerName1", 100)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "BerName2", 100)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "BerIK", 9)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Vorname", 25)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Strasse", 30)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "PLZ", 5)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Ort", 30)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Telefon", 45)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Schluessel", 2)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Bemerkung", 30)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Passwort", 20)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Berechtigungen", 30) 'die dürften so viele sein, die schöpfen wir nicht aus
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Firmenname1", 30)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Firmenname2", 30)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Firmenname3", 30)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Befreiung", 1)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "Servicedate", 6)
        tools.SuperGrid.setCollumnTextLength(SuperGridControl1, "PwdMd5", 32)

        ' Column 1 of the Skonto grid must use a DoubleInput editor, otherwise CType throws
        ' InvalidCastException; its values are kept from 0 to 100 in steps of 0.01.
        With CType(SuperGridControlSkonto.PrimaryGrid.Columns(1).EditControl, DevComponents.Editors.DoubleInput)
            .Increment = 0.01
            .MinValue = 0
            .MaxValue = 100
        End With

        tools.SuperGrid.enableFiltering(SuperGridControl1)
        tools.SuperGrid.enableRowCount(SuperGridControl1)
        tools.SuperGrid.enableRowCount(SuperGridControlSkonto)
        tools.SuperGrid.enableAlternate(Me.SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        tools.SuperGrid.enableAlternate(Me.SuperGridControlSkonto, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)


    End Sub

#Region "checkboxes"
    ''' <summary>
    ''' Builds the eight-character rights string, one "0" or "1" per check box. Each box sets index
    ''' 7 minus its offset, so CanCangeOtherTermine is the first character and CanChangeUser the
    ''' last. With only CanViewUser (index 3) and CanChangeUser (index 7) checked the result is
    ''' "00010001".
    ''' </summary>
    Private Sub setRights()
        Dim feldarray(7) As Char
        For erg = 0 To 7
            feldarray(erg) = "0"c
        Next
        Dim bitstelle As Integer = 7 ' usershigher, settingshigher, verordnunghigher, userschange, settingschange, verordnungchange
        If CheckBoxCanViewVerordnungen.Checked = True Then feldarray(bitstelle - 6) = "1"c
        If CheckBoxXCanViewStammdat.Checked = True Then feldarray(bitstelle - 5) = "1"c
        If CheckBoxCanViewUser.Checked = True Then feldarray(bitstelle - 4) = "1"c
        If CheckBoxXCanChangeUser.Checked = True Then feldarray(bitstelle - 0) = "1"c
        If CheckBoxXCanChangeStammdat.Checked = True Then feldarray(bitstelle - 1) = "1"c
        If CheckBoxXCanChangeVerordnung.Checked = True Then feldarray(bitstelle - 2) = "1"c
        If CheckBoxXCanChangeAppSettings.Checked = True Then feldarray(bitstelle - 3) = "1"c
        If CheckBoxCanCangeOtherTermine.Checked = True Then feldarray(bitstelle - 7) = "1"c
        BerechtigungenTextBoxX.Text = Convert.ToString(New String(feldarray))

    End Sub

#End Region

#Region "databindingerror"
    ''' <summary>
    ''' Shows the rights and Skonto entries of the user whose lfdnr is in LfdnrTextBox. Empty text
    ''' returns at once, and if no row has that key the check boxes and Skonto grid keep their
    ''' previous contents.
    ''' </summary>
    Private Sub dataRowChanged()
        Dim berecht As String
        Dim skonto As String

        If String.IsNullOrEmpty(Me.LfdnrTextBox.Text) Then Return
        ' CShort needs the text to be a whole number from -32768 to 32767; other text throws here,
        ' outside both Try blocks.
        Dim currentUserrow As Jalnevan32DataSet.BenutzerRow = Jalnevan32DataSet.Benutzer.FindBylfdnr(CShort(Me.LfdnrTextBox.Text))
        If Not (currentUserrow Is Nothing) Then

            ' Any exception while reading the column gives an empty rights string, just as a
            ' Nothing value does.
            Try
                'Der erste Aufruf in der lade-Transaktion provoziert einen NullReferenceException in einem Tagesproz. Thread. Liegt vermutlich daran, dass der Datensatz nicht ganz geladen ist.
                If currentUserrow.Berechtigungen IsNot Nothing Then
                    berecht = currentUserrow.Berechtigungen
                Else
                    berecht = ""
                End If
            Catch ex As Exception
                berecht = ""
            End Try

            ' Same handling for the Skonto string; an empty string leaves the Skonto grid with no
            ' rows.
            Try
                If currentUserrow.skonto IsNot Nothing Then
                    skonto = currentUserrow.skonto
                Else
                    skonto = ""
                End If
            Catch ex As Exception
                skonto = ""
            End Try

            ' Each check box is set from the rights string read above, so moving to another row
            ' shows that user's stored rights.
            CheckBoxXCanChangeUser.Checked = checkRights.hasRight(berecht, checkRights.CanChangeUser)
            CheckBoxXCanChangeStammdat.Checked = checkRights.hasRight(berecht, checkRights.CanChangeStammDat)
            CheckBoxXCanChangeVerordnung.Checked = checkRights.hasRight(berecht, checkRights.CanChangeVerordnungen)
            CheckBoxXCanChangeAppSettings.Checked = checkRights.hasRight(berecht, checkRights.CanChangeAppSettings)

            CheckBoxCanViewUser.Checked = checkRights.hasRight(berecht, checkRights.CanViewUser)
            CheckBoxXCanViewStammdat.Checked = checkRights.hasRight(berecht, checkRights.CanViewStammDat)
            CheckBoxCanViewVerordnungen.Checked = checkRights.hasRight(berecht, checkRights.CanViewVerordnungen)
            CheckBoxCanCangeOtherTermine.Checked = checkRights.hasRight(berecht, checkRights.CanChangeOtherTermine)

            loadSkontoTabelle(skonto)

        End If

    End Sub

    ''' <summary>
    ''' The bound lfdnr text changes when another user row becomes current, which keeps the check
    ''' boxes and Skonto grid in step with it.
    ''' </summary>
    Private Sub LfdnrTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LfdnrTextBox.TextChanged
        'stellt eingabedaten wieder her, wenn im tableadapter.fill aufruf die eintragungen mit null überschrieben wurden
        'wurde bisher nur f. datatype kein wert festgestellt, das da eingetragen ist, wurde eingegrenzt auf "string"
        'die rest der notnull eintragungen sind stets gefuellt
        dataRowChanged()
    End Sub
#End Region

#Region "passworte"

    'neues user-Passwort
    Private Sub TextBoxPW1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPW1.TextChanged
        ' PW1 and PW1md5 follow every keystroke; the save button copies PW1md5 into the bound hash
        ' field.
        PW1 = TextBoxPW1.Text
        PW1md5 = Jalnevan.MD5StringHash(PW1)
        ' The score only sets the colour and label; a weak password is still accepted on save.
        Select Case pwCheck.CheckStrength(PW1)
            Case pwCheck.pwScore.NoPasswort
                PanelPWScore.BackColor = Color.Transparent
                LabelPWQuality.Text = "kein Passwort"
            Case pwCheck.pwScore.VeryWeak
                PanelPWScore.BackColor = Color.DarkRed
                LabelPWQuality.Text = "sehr schlecht!"
            Case pwCheck.pwScore.Weak
                PanelPWScore.BackColor = Color.Red
                LabelPWQuality.Text = "nicht so gut!"
            Case pwCheck.pwScore.Medium
                PanelPWScore.BackColor = Color.Orange
                LabelPWQuality.Text = "geht so!"
            Case pwCheck.pwScore.Strong
                PanelPWScore.BackColor = Color.Green
                LabelPWQuality.Text = "gut!"
            Case pwCheck.pwScore.VeryStrong
                PanelPWScore.BackColor = Color.Lime
                LabelPWQuality.Text = "sehr gut!"
        End Select
    End Sub
    ''' <summary>
    ''' PW2 is kept in step, but the save button compares the two text boxes directly.
    ''' </summary>
    Private Sub TextBoxPW2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPW2.TextChanged
        PW2 = TextBoxPW2.Text
    End Sub
    ''' <summary>
    ''' Gives ten points per character, e.g. 80 for an eight-character password.
    ''' </summary>
    Private Function checkPWQuality(ByVal pwd As String) As Integer
        Return pwd.Length * 10
    End Function


#End Region


    ''' <summary>
    ''' A PasswordChar of ChrW(0) shows the text as typed; pw_Visible records the current state, and
    ''' the button text names the next action.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If pw_Visible = False Then
            TextBoxPW1.PasswordChar = ChrW(0)
            TextBoxPW2.PasswordChar = ChrW(0)
            pw_Visible = True
            Button1.Text = "Passwort verbergen"
        ElseIf pw_Visible = True Then
            TextBoxPW1.PasswordChar = "*"c
            TextBoxPW2.PasswordChar = "*"c
            pw_Visible = False
            Button1.Text = "Passwort anzeigen"
        End If
    End Sub

    Private Sub FormUser_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        help.setHelpScreen(0)
    End Sub

    ''' <summary>
    ''' Copies the bound user type text into the combo box, so the combo shows the type of the
    ''' current row.
    ''' </summary>
    Private Sub LfdnrTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LfdnrTextBox1.TextChanged
        ComboBoxBenutzertyp.Text = BerTypTextBoxX.Text
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached with AddHandler; it then copies the
    ''' chosen type into the bound text box.
    ''' </summary>
    Private Sub ComboBoxBenutzertyp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BerTypTextBoxX.Text = ComboBoxBenutzertyp.Text
    End Sub

#Region "arbeiten mit Grid-Collectiopnen"
    ''' <summary>
    ''' The coral strip and txtChangesMade stay until clearDataChangeStatus resets them.
    ''' </summary>
    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub

    ''' <summary>
    ''' Besides the green status, every row in both grids is marked clean, which is why it is only
    ''' called after a successful save or a reload.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        tools.SuperGrid.setRowsClean(SuperGridControl1)
        tools.SuperGrid.setRowsClean(SuperGridControlSkonto)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
        setRowDirty()
    End Sub
    Private Sub BerName1TextBoxX_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBoxPW2.KeyDown, TextBoxPW1.KeyDown, Firmenname1TextBoxX.KeyDown, OrtTextBoxX.KeyDown, PLZTextBoxX.KeyDown, StrasseTextBoxX.KeyDown, TelefonTextBoxX.KeyDown, VornameTextBoxX.KeyDown, BemerkungTextBoxX.KeyDown, BerIKTextBoxX.KeyDown, BerName2TextBoxX.KeyDown, BerName1TextBoxX.KeyDown
        showDataChangeStatus()
        setRowDirty()
    End Sub
    ''' <summary>
    ''' Merely entering one of these combo boxes marks the row as changed, even if no value is then
    ''' picked.
    ''' </summary>
    Private Sub ComboBoxBenutzertyp_Click(sender As Object, e As EventArgs) Handles ComboBoxBenutzertyp.Enter, BefreiungComboBoxEx.Enter, SchluesselComboBoxEx.Enter, ZusatzoptionComboBoxEx.Enter
        showDataChangeStatus()
        setRowDirty()
    End Sub

    ''' <summary>
    ''' Clicking a rights box marks the row; the rights string itself is only rebuilt by setRights
    ''' when saving.
    ''' </summary>
    Private Sub CheckBoxCanViewUser_Click(sender As Object, e As EventArgs) Handles CheckBoxCanCangeOtherTermine.Click, CheckBoxCanViewUser.Click, CheckBoxCanViewVerordnungen.Click, CheckBoxXCanChangeAppSettings.Click, CheckBoxXCanChangeStammdat.Click, CheckBoxXCanChangeUser.Click, CheckBoxXCanChangeVerordnung.Click, CheckBoxXCanViewStammdat.Click
        showDataChangeStatus()
        setRowDirty()
    End Sub


    ''' <summary>
    ''' Only the active row of the user grid is marked.
    ''' </summary>
    Private Sub setRowDirty()
        Dim i As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, i)
    End Sub

#End Region

#Region "skontotabelle"

    ''' <summary>
    ''' Rebuilds the Skonto grid from entries joined by "#", each holding two values split at ":".
    ''' For "2:3#10:1" two rows are added, (2, 3) and (10, 1); parts after a second ":" are ignored.
    ''' Nothing or an empty string leaves the grid empty. An entry without ":", such as the empty
    ''' one after a trailing "#", makes strPart(1) throw IndexOutOfRangeException.
    ''' </summary>
    Private Sub loadSkontoTabelle(ByVal skontoStr As String)
        Dim currGridPanel As GridPanel = SuperGridControlSkonto.PrimaryGrid

        currGridPanel.Rows.Clear()

        If (skontoStr IsNot Nothing) AndAlso (skontoStr <> "") Then
            Dim strArray() As String = skontoStr.Split("#"c)
            For posCurrArray = 0 To strArray.Length - 1
                Dim strPart() As String = strArray(posCurrArray).Split(":"c)
                Dim gr As GridRow = New GridRow(strPart(0), strPart(1))
                currGridPanel.Rows.Add(gr)
            Next
        End If
    End Sub

    ''' <summary>
    ''' At most three Skonto rows are allowed; a new row starts with both values 0.
    ''' </summary>
    Private Sub ButtonSkontoNeu_Click(sender As Object, e As EventArgs) Handles ButtonSkontoNeu.Click
        If SuperGridControlSkonto.PrimaryGrid.Rows.Count < 3 Then
            SuperGridControlSkonto.PrimaryGrid.Rows.Add(New GridRow(0, 0))
        Else
            Jalnevan.UserMessage("Es sind bereits 3 Einträge in der Skonto-Tabelle vorhanden." & vbCrLf & "Mehr Einträge sind nicht erlaubt!", "Hinweis")
        End If

    End Sub

#End Region

End Class
