''' <summary>
''' Dialog for a new or changed calendar appointment: time, text, location and room, the staff whose
''' calendars get it (several give one multi-slot appointment each) or a prescription whose next
''' undated treatment it becomes. The results are Shared fields, read after ShowDialog.
''' </summary>
Public Class FormNeuerTermin

    ''' <summary>
    ''' One entry per staff member in the checklist: ID comes from column 0 of the user name table
    ''' and Owner from column 1. After OK, the checked entries become _terminForUsers.
    ''' </summary>
    Public Structure sTerminForUser
        Dim ID As Integer
        Dim Owner As String
    End Structure

    Public Shared _datum As Date
    Public Shared _enddate As Date
    Public Shared _termin As String
    Public Shared _bemerkung As String
    Public Shared _mittarbeiter As Integer
    Public Shared _rezept As Integer
    Public Shared _standort As Integer
    Public Shared _resource As Integer
    Public Shared _zugeordnet As Boolean
    ''' <summary>
    ''' This stays True unless ButtonOK_Click runs, so Abbrechen and closing the window both read as
    ''' cancelled.
    ''' </summary>
    Public Shared _canceled As Boolean = True
    ''' <summary>
    ''' SetMittarbeiter replaces this with a single entry. OK replaces it with the checked staff,
    ''' but only when not editing.
    ''' </summary>
    Public Shared _terminForUsers() As sTerminForUser = {}
    Private Shared _aendern As Boolean
    ''' <summary>
    ''' Staff are preselected by comparing names, not IDs, so every user whose name equals this
    ''' value is checked.
    ''' </summary>
    Private Shared _owner As String = ""

    ''' <summary>aendern: an existing appointment is edited, so the staff list stays fixed.</summary>
    Public Shared Sub SetStartValues(datum As Date, enddate As Date, termin As String, bemerkung As String, mittarbeiter As Integer,
                                     gruppe As Boolean, wahrgenommen As Boolean, rezept As Integer, patient As Integer,
                                     standort As Integer, resource As Integer, aendern As Boolean, kategorie As Integer)
        ' Each call overwrites the previous dialog's results, so callers must read the Shared
        ' fields before the next call.
        _datum = datum
        _enddate = enddate
        _termin = termin
        _bemerkung = bemerkung
        _mittarbeiter = mittarbeiter
        _rezept = rezept
        _standort = standort
        _resource = resource
        _aendern = aendern
        _zugeordnet = False
        _canceled = True
    End Sub

    ''' <summary>The calendar owner's Benutzer row (0 lfdnr, 5 Vorname): preselected in the staff list.</summary>
    Public Shared Sub SetMittarbeiter(userArray() As String)
        _owner = If(userArray Is Nothing, "", userArray(sql.rows.eUserTableFullRow.Vorname))
        ' This uses _mittarbeiter, so SetStartValues has to run before this method.
        _terminForUsers = {New sTerminForUser With {.ID = _mittarbeiter, .Owner = _owner}}
    End Sub

    Private Sub FormNeuerTermin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DateTimePickerStart.Value = _datum
        DateTimePickerEnde.Value = _enddate
        TextBoxTermin.Text = _termin
        TextBoxBemerkung.Text = _bemerkung
        fillCombo(ComboBoxStandort, sql.SQL.getStandortTable(), 1, _standort)
        fillCombo(ComboBoxResource, sql.SQL.getResourceTable(), 4, _resource)
        ' Lists only prescriptions with at least one appointment whose date is still NULL.
        ' DISTINCT keeps one entry per prescription even when several of its appointments are
        ' undated.
        fillCombo(ComboBoxVerordnung, sql.SQL.runSelectMultiColSql("Minezo",
            "SELECT DISTINCT v.[IDX], p.[Nachname] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] v " &
            "INNER JOIN [DALDEMEX].[dbo].[Patienten] p ON v.[Patient] = p.[Satz_Nr] INNER JOIN [DALDEMEX].[dbo].[Heilmittel] h ON h.[Behandlung_IDX] = v.[IDX] " &
            "INNER JOIN [DALDEMEX].[dbo].[Termin] t ON t.[Behandlung_IDX] = h.[IDX] WHERE t.[Datum] IS NULL", 2), 1, _rezept)
        CheckBoxZuordnen.Checked = _rezept > 0
        CheckedListBoxMitarbeiter.Items.Clear()
        Dim users = sql.user.LoadUserNameTable()
        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(users) - 1
            Dim u = New sTerminForUser With {.ID = tools.tools.saveCastToInteger(users(0, i)), .Owner = users(1, i)}
            CheckedListBoxMitarbeiter.Items.Add(New ListEntry(u.ID, u.Owner, u), u.Owner = _owner)
        Next
        ' While editing, the list is locked and ButtonOK_Click leaves _terminForUsers as
        ' SetMittarbeiter set it.
        CheckedListBoxMitarbeiter.Enabled = Not _aendern
        ' This is set again on each load, so only a later OK clears it.
        _canceled = True
    End Sub

    ''' <summary>Entry 0 is "---" (id 0); the others are the table's rows, shown by column textCol.</summary>
    Private Sub fillCombo(combo As ComboBox, table As String(,), textCol As Integer, selected As Integer)
        combo.Items.Clear()
        combo.Items.Add(New ListEntry(0, "---", Nothing))
        ' "---" stays selected when no row has the requested id. For example, with a request of 0
        ' and row ids 3 and 7, the index stays 0. With a request of 7, it becomes 2.
        combo.SelectedIndex = 0
        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(table) - 1
            Dim id = tools.tools.saveCastToInteger(table(0, i))
            combo.Items.Add(New ListEntry(id, id.ToString & " " & table(textCol, i), Nothing))
            If id = selected Then combo.SelectedIndex = combo.Items.Count - 1
        Next
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        _datum = DateTimePickerStart.Value
        _enddate = DateTimePickerEnde.Value
        _termin = TextBoxTermin.Text
        _bemerkung = TextBoxBemerkung.Text
        ' The "---" entry yields ID 0. Each combo always has at least that entry selected, so the
        ' cast has an item.
        _standort = CType(ComboBoxStandort.SelectedItem, ListEntry).ID
        _resource = CType(ComboBoxResource.SelectedItem, ListEntry).ID
        _rezept = CType(ComboBoxVerordnung.SelectedItem, ListEntry).ID
        _zugeordnet = CheckBoxZuordnen.Checked
        If Not _aendern Then
            ' CheckedItems keeps list order. The first checked staff member becomes _mittarbeiter.
            ' If none is checked, the array is empty and _mittarbeiter keeps its earlier value.
            _terminForUsers = CheckedListBoxMitarbeiter.CheckedItems.Cast(Of ListEntry)().Select(Function(l) CType(l.Value, sTerminForUser)).ToArray()
            If _terminForUsers.Length > 0 Then _mittarbeiter = _terminForUsers(0).ID
        End If
        _canceled = False
        Close()
    End Sub

    Private Sub ButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonAbbrechen.Click
        Close()
    End Sub

    ''' <summary>
    ''' Pairs an id with display text. ToString supplies what the combo and list boxes show, and
    ''' Value carries the sTerminForUser for the staff list.
    ''' </summary>
    Private Class ListEntry
        Public ReadOnly ID As Integer
        Public ReadOnly Text As String
        Public ReadOnly Value As Object
        Public Sub New(id As Integer, text As String, value As Object)
            Me.ID = id
            Me.Text = text
            Me.Value = value
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Class
