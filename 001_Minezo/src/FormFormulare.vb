' Maintains form templates and their links, kept in the Formulare and Property tables of two typed
' table adapters. Editing the template path reads an RTF file, lists its braced text markers and
' colours each one by whether the links grid already uses it. Choosing a purpose in the UseFor box
' lists the predefined values for that purpose. Dragging a marker or a predefined value onto a
' cell of the links grid fills that cell. Saving runs the Formulare handler and then the Property
' handler, and the status strip shows coral for unsaved changes and green once they are saved.
Imports System.Data.SqlClient
Imports logging
Imports tools
Imports sql
Imports alge

Public Class FormFormulare
    Implements ALGEForm
    ''' <summary>
    ''' Writes pending Formulare changes when Save is clicked; it is called before the Property
    ''' handler.
    ''' </summary>
    Dim updateManagerFormulare As New DBUpdateHandlerFormulare
    ''' <summary>
    ''' Writes pending Property (link) changes on Save, after the Formulare handler has run.
    ''' </summary>
    Dim updateManagerProperty As New DBUpdateHandlerProperty
    ''' <summary>
    ''' Status text shown by clearDataChangeStatus together with a green strip.
    ''' </summary>
    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    ''' <summary>
    ''' Status text shown by showDataChangeStatus together with a coral strip.
    ''' </summary>
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"
    ''' <summary>
    ''' Shared by both drag-source grids. MouseDown sets it and the next MouseMove clears it, so one
    ''' press starts at most one drag.
    ''' </summary>
    Dim MouseIsDown As Boolean = False

    ''' <summary>
    ''' Predefined values listed in the Vordefinitionen grid when UseFor is "Privatrechnung". Each
    ''' string becomes one row as written, including any leading "*".
    ''' </summary>
    Dim PrivatrechnungWerte() As String = {"Rechnungsteller:Vorname", "Rechnungsteller:Name",
        "Rechnungsteller:Strasse", "Rechnungsteller:PLZ", "Rechnungsteller:Ort", "Empfaenger:Vorname",
        "Empfaenger:Name", "Empfaenger:Strasse", "Empfaenger:PLZ", "Empfaenger:Ort", "Rechnung:Datum",
        "Rechnung:Nummer", "*Leistung:Pos", "*Leistung:Patient", "*Leistung:Anzahl", "*Leistung:EPreis", "*Leistung:GPreis",
        "*Leistung:Zuzahlung", "*Leistung:Netto", "Rechnung:GesamtMehrwertst", "Rechnung:GesamtBrutto", "Rechnung:GesamtNetto",
        "Rechnungsteller:Steuernummer"}

    ''' <summary>
    ''' Values for "Kassenrechnung". The entries match PrivatrechnungWerte one for one.
    ''' </summary>
    Dim KassenrechnungWerte() As String = {"Rechnungsteller:Vorname", "Rechnungsteller:Name",
        "Rechnungsteller:Strasse", "Rechnungsteller:PLZ", "Rechnungsteller:Ort", "Empfaenger:Vorname",
        "Empfaenger:Name", "Empfaenger:Strasse", "Empfaenger:PLZ", "Empfaenger:Ort", "Rechnung:Datum",
        "Rechnung:Nummer", "*Leistung:Pos", "*Leistung:Patient", "*Leistung:Anzahl", "*Leistung:EPreis", "*Leistung:GPreis",
        "*Leistung:Zuzahlung", "*Leistung:Netto", "Rechnung:GesamtMehrwertst", "Rechnung:GesamtBrutto", "Rechnung:GesamtNetto",
        "Rechnungsteller:Steuernummer"}

    ''' <summary>
    ''' Values for "Ausfallrechnung". The entries match ZuzahlungsrechnungWerte.
    ''' </summary>
    Dim AusfallrechnungWerte() As String = {"Rechnungsteller:Vorname", "Rechnungsteller:Name",
        "Rechnungsteller:Strasse", "Rechnungsteller:PLZ", "Rechnungsteller:Ort", "Empfaenger:Vorname",
        "Empfaenger:Name", "Empfaenger:Strasse", "Empfaenger:PLZ", "Empfaenger:Ort", "Rechnung:Datum",
        "Rechnung:Nummer",
        "*R:Pos",
        "*R:Menge",
        "*R:Leistung",
        "*R:Beschr",
        "*R:Epreis",
        "*R:Gpreis",
        "R:GesamtNetto",
        "R:GesamtMehrwertst",
        "R:GesamtBrutto",
        "R:Freitext"}

    ''' <summary>
    ''' Values for "Zuzahlungsrechnung".
    ''' </summary>
    Dim ZuzahlungsrechnungWerte() As String = {"Rechnungsteller:Vorname", "Rechnungsteller:Name",
                "Rechnungsteller:Strasse", "Rechnungsteller:PLZ", "Rechnungsteller:Ort", "Empfaenger:Vorname",
                "Empfaenger:Name", "Empfaenger:Strasse", "Empfaenger:PLZ", "Empfaenger:Ort", "Rechnung:Datum",
                "Rechnung:Nummer",
                "*R:Pos",
                "*R:Menge",
                "*R:Leistung",
                "*R:Beschr",
                "*R:Epreis",
                "*R:Gpreis",
                "R:GesamtNetto",
                "R:GesamtMehrwertst",
                "R:GesamtBrutto",
                "R:Freitext"}

    ''' <summary>
    ''' Values for "Begleitschein". Every entry carries the Begleitschein prefix.
    ''' </summary>
    Dim BegleitscheinWerte() As String = {"Begleitschein:IDX",
                            "Begleitschein:IK_Kasse", "Begleitschein:Name_Kasse", "Begleitschein:Name_LE", "Begleitschein:Vorname_LE",
                            "Begleitschein:PLZ_LE", "Begleitschein:Ort_LE", "Begleitschein:Strasse_LE", "Begleitschein:IK_LE",
                            "Begleitschein:Rechnungsnummer", "Begleitschein:Rechnungsdatum", "Begleitschein:Anzahl_Anlagen",
                            "Begleitschein:Erzeugt", "Begleitschein:Anrede_Adresse", "Begleitschein:Name_Adresse", "Begleitschein:Name2_Adresse",
                            "Begleitschein:Strasse_Adresse", "Begleitschein:PLZ_Adresse", "Begleitschein:Ort_Adresse", "Begleitschein:PLZ_Postfach",
                            "Begleitschein:Nummer_Postfach", "Begleitschein:DTAFile"}

    ''' <summary>
    ''' Loads Property before Formulare. A fill failure is passed to
    ''' UserMessageDataSetFillException, and the form keeps whatever data it already had.
    ''' </summary>
    Private Sub loadData()
        Try
            Me.PropertyTableAdapter.Fill(Me.FormulareDataSet._Property)
            Me.FormulareTableAdapter.Fill(FormulareDataSet.Formulare)
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
    End Sub
    Private Sub FormFormulare_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call loadData()
        ' Column text limits are set after the load, on the grids that the fill has just
        ' populated.
        Call setTableTextLength()

    End Sub

    Private Sub SuperGridControl1_DataBindingComplete(sender As System.Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) _
        Handles SuperGridControl1.DataBindingComplete
        ' Runs after each rebinding of the main grid, so editing is switched off whenever the grid
        ' has no rows.
        Call SetEdit()
    End Sub

    Private Sub ToolStripButtonRefresh_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonRefresh.Click
        Call loadData()
        ' Reloading discards local edits, so the status is reset to green and the grid rows are
        ' marked clean.
        Call clearDataChangeStatus()
    End Sub

    Private Sub FormulareBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles FormulareBindingNavigatorSaveItem.Click
        Dim resF As DBUpdateHandlerFormulare.eUpdateResult
        Dim resP As DBUpdateHandlerProperty.eUpdateResult


        ' Both handlers always run, because neither call depends on the other's result.
        resF = updateManagerFormulare.UpdateDatabase()
        resP = updateManagerProperty.UpdateDatabase()

        ' Status goes back to green only when both writes returned OK.
        If resF = DBUpdateHandlerFormulare.eUpdateResult.OK And resP = DBUpdateHandlerProperty.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If

        ' A failure in either handler keeps the coral status and skips the refill below, so the
        ' unsaved rows stay visible.
        If resF = DBUpdateHandlerFormulare.eUpdateResult.Failed Or resP = DBUpdateHandlerProperty.eUpdateResult.Failed Then
            showDataChangeStatus()
            Return
        End If

        ' A cancelled write is treated like a failure: the status stays coral and the refill is
        ' skipped.
        If resF = DBUpdateHandlerFormulare.eUpdateResult.Abgebrochen Or resP = DBUpdateHandlerProperty.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
            Return
        End If

        ' This refill runs only when no save failed or was cancelled, so unsaved edits stay. With
        ' ClearBeforeFill set, the Formulare table is emptied and reloaded from the database.
        Me.FormulareTableAdapter.Fill(FormulareDataSet.Formulare)
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Focusing the path box fires PathTextBoxX_Enter, which shows the coral status and marks
        ' the active grid row dirty.
        PathTextBoxX.Focus()
        ' Reloads Property for Formulare index 0, so the links grid no longer shows the links of
        ' the previously selected form.
        PropertyTableAdapter.FillByFormulareIDX(FormulareDataSet._Property, 0)
        ' Moves to the last row, where the newly added record is expected to be.
        FormulareBindingSource.MoveLast()

        enableEdit()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' The index comes from the bound IDX box. If it is not a valid integer, nothing is
        ' deleted.
        Dim Formular_IDX As String = IDXTextBox.Text
        Dim formularIdxValue As Integer
        Dim sqlText As String

        If Not Integer.TryParse(Formular_IDX, formularIdxValue) Then
            Exit Sub
        End If

        ' Deletes the form row first and its Property rows second, in two separate
        ' runUpdateAtomicSql calls.
        sqlText = "DELETE  FROM [ALGE].[dbo].[Formulare] WHERE IDX = " & formularIdxValue.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", sqlText)

        sqlText = "DELETE   FROM [ALGE].[dbo].[Property] where IDX_Formulare =" & formularIdxValue.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", sqlText)
    End Sub

    Private Sub ToolStripButtonNeueVerknuepfung_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNeueVerknuepfung.Click
        Dim IDX_Formulare As Integer

        ' Convert.ToInt32 throws on non-numeric text. An unsaved form is only recognised when its
        ' index is negative.
        IDX_Formulare = Convert.ToInt32(IDXTextBox.Text)
        If IDX_Formulare >= 0 Then

            ' A separate handler writes pending link edits first, because the refill below reloads
            ' the Property table from the database.
            Dim m As New DBUpdateHandlerProperty

            m.UpdateDatabase()
            ' Inserts a link row with placeholder texts directly through the adapter, then refills
            ' so the new row appears in the links grid.
            PropertyTableAdapter.Insert(IDX_Formulare, "Text Marke", "Ersetzen durch")
            PropertyTableAdapter.FillByFormulareIDX(FormulareDataSet._Property, IDX_Formulare)
            showDataChangeStatus()
        Else
            UserMessage("Sie müssen zuerst Ihr Formular speichern bevor Sie eine neue Verknüpfung anlegen können!", "Fehler")
        End If

    End Sub


    ''' <summary>
    ''' Disables saving, deleting, the detail panel and the three side grids. Moving through records
    ''' stays possible.
    ''' </summary>
    Public Sub disableEdit() Implements ALGEForm.disableEdit
        FormulareBindingNavigatorSaveItem.Enabled = False
        BindingNavigatorDeleteItem.Enabled = False
        ExpandablePanel1.Enabled = False
        SuperGridControlTextmarken.Enabled = False
        SuperGridControlVerknuepfungen.Enabled = False
        SuperGridControlVordefinitionen.Enabled = False
    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit
        FormulareBindingNavigatorSaveItem.Enabled = True
        BindingNavigatorDeleteItem.Enabled = True
        ExpandablePanel1.Enabled = True
        SuperGridControlTextmarken.Enabled = True
        SuperGridControlVerknuepfungen.Enabled = True
        SuperGridControlVordefinitionen.Enabled = True

    End Sub
    ''' <summary>
    ''' Called after each main-grid data binding. An empty grid leaves nothing to edit or delete.
    ''' </summary>
    Public Sub SetEdit() Implements ALGEForm.SetEdit
        If SuperGridControl1.PrimaryGrid.Rows.Count = 0 Then
            disableEdit()
        Else
            enableEdit()
        End If
    End Sub
    ''' <summary>
    ''' Sets the maximum text length for each column: Path 250 characters, and the Name, UseFor and
    ''' LinkTo columns 50 each.
    ''' </summary>
    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength
        Call SuperGrid.setCollumnTextLength(SuperGridControl1, "Path", 250)
        Call SuperGrid.setCollumnTextLength(SuperGridControl1, "Name", 50)
        Call SuperGrid.setCollumnTextLength(SuperGridControl1, "UseFor", 50)
        Call SuperGrid.setCollumnTextLength(SuperGridControlVerknuepfungen, "Name", 50)
        Call SuperGrid.setCollumnTextLength(SuperGridControlVerknuepfungen, "LinkTo", 50)
    End Sub
    Private Sub showDataChangeStatus()

        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub

    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        ' Also marks the main grid rows clean, so the grid's dirty markers match the green status.
        SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As System.Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) _
        Handles SuperGridControl1.CellValueChanged
        showDataChangeStatus()
    End Sub

    ''' <summary>
    ''' Entering any of the path, name or UseFor editors counts as a change, even if no text is
    ''' typed.
    ''' </summary>
    Private Sub PathTextBoxX_Enter(sender As System.Object, e As System.EventArgs) Handles PathTextBoxX.Enter, NameTextBoxX.Enter, UseForComboBoxEx.Enter
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub setRowDirty()
        Dim idx_selected As Integer
        ' Uses the active row of the main grid, which is the record the detail editors are bound
        ' to.
        idx_selected = SuperGrid.getActiveRowIdx(SuperGridControl1)
        SuperGrid.setRowDirty(SuperGridControl1, idx_selected)
    End Sub

    ''' <summary>
    ''' Checks whether any row of the links grid holds s in its third cell (index 2). The comparison
    ''' is exact and case-sensitive.
    ''' </summary>
    Private Function checkIfInUse(s As String) As Boolean
        Dim g As DevComponents.DotNetBar.SuperGrid.GridPanel
        Dim i As Integer

        g = SuperGridControlVerknuepfungen.PrimaryGrid

        For i = 0 To g.Rows.Count - 1
            If CStr(CType(g.Rows(i), DevComponents.DotNetBar.SuperGrid.GridRow).Cells(2).Value) = s Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Colours the first cell of each text-marker row: coral when a link already uses the marker,
    ''' green when none does. Its cost grows with markers times links, because checkIfInUse scans
    ''' every link row for each marker.
    ''' </summary>
    Private Sub setGridColors()

        Dim g As DevComponents.DotNetBar.SuperGrid.GridPanel
        Dim i As Integer
        Dim row As DevComponents.DotNetBar.SuperGrid.GridRow
        Dim s As String

        g = SuperGridControlTextmarken.PrimaryGrid
        For i = 0 To g.Rows.Count - 1
            row = CType(g.Rows(i), DevComponents.DotNetBar.SuperGrid.GridRow)
            s = CStr(row.Cells(0).Value)

            If checkIfInUse(s) Then
                row.Cells(0).CellStyles.Default.Background.Color1 = Color.Coral

            Else
                row.Cells(0).CellStyles.Default.Background.Color1 = Color.Green
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the markers found in an RTF file. On a load error it shows a message and returns
    ''' Nothing, while an empty array means the file has no markers.
    ''' </summary>
    Private Function createTextMarkerListRTF(path As String) As String()
        Dim rtbb As New RichTextBox
        Try

            ' RichTextBox.LoadFile reads RTF, and its Text property gives the plain text without
            ' formatting codes.
            rtbb.LoadFile(path)

            ' Matches a "{" followed by every character up to, but not including, the next "}".
            ' For example, "Hallo {Name} aus {Ort}" gives "{Name" and "{Ort".
            Dim r As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("\{[^\}]*")

            Dim matches As System.Text.RegularExpressions.MatchCollection = r.Matches(rtbb.Text)

            ' With zero matches the bound is -1, which in VB creates an empty array rather than
            ' failing.
            Dim tms(matches.Count - 1) As String
            For i As Integer = 0 To matches.Count - 1
                ' Removing the leading brace turns "{Name" into "Name".
                tms(i) = matches(i).Value.ToString.TrimStart("{"c)
            Next
            Return tms

        Catch ex As Exception
            UserErr("Beim Laden der Datei " & vbCrLf & path & vbCrLf & "ist ein Fehler aufgetreten." & vbCrLf & "Möglicherweise ist die Datei von einem anderen Programm geöffnet oder sie ist beschädigt!", "Dateifehler")
        Finally
            ' The temporary RichTextBox is disposed on both the success path and the error path.
            rtbb.Dispose()
        End Try

        Return Nothing
    End Function

    Private Sub fillTextmarkerTable()
        Dim g As DevComponents.DotNetBar.SuperGrid.GridPanel
        Dim fileName() As String
        Dim tms() As String = Nothing

        g = SuperGridControlTextmarken.PrimaryGrid
        ' The marker grid is cleared first, so any path that yields no markers leaves it empty.
        g.Rows.Clear()
        ' Splitting on "." handles only names with exactly one dot. "vorlage.rtf" gives two parts,
        ' while "my.vorlage.rtf" gives three and is skipped.
        fileName = FileNameWithoutPath(PathTextBoxX.Text.Trim(" "c)).Split("."c)

        If fileName.Length = 2 Then
            ' The extension check is case-sensitive, so "RTF" finds nothing. The "odt" branch
            ' leaves tms as Nothing, so the grid stays empty for that type.
            Select Case fileName(1)
                Case "odt"
                Case "rtf"

                    tms = createTextMarkerListRTF(PathTextBoxX.Text.Trim(" "c))
            End Select

            If Not tms Is Nothing Then
                For i As Integer = 0 To tms.Length - 1
                    Dim r As New DevComponents.DotNetBar.SuperGrid.GridRow(tms(i))
                    g.Rows.Add(r)
                Next
            End If
        End If

    End Sub

    Private Sub fillWerteTable()
        Dim g As DevComponents.DotNetBar.SuperGrid.GridPanel
        g = SuperGridControlVordefinitionen.PrimaryGrid

        ' Chooses the value list by the exact text of the UseFor box. Any other text, including
        ' empty, leaves the grid empty.
        Select Case UseForComboBoxEx.Text

            Case "Zuzahlungsrechnung"
                g.Rows.Clear()
                For i As Integer = 0 To ZuzahlungsrechnungWerte.Length - 1
                    Dim r As New DevComponents.DotNetBar.SuperGrid.GridRow(ZuzahlungsrechnungWerte(i))
                    g.Rows.Add(r)
                Next

            Case "Ausfallrechnung"
                g.Rows.Clear()
                For i As Integer = 0 To AusfallrechnungWerte.Length - 1
                    Dim r As New DevComponents.DotNetBar.SuperGrid.GridRow(AusfallrechnungWerte(i))
                    g.Rows.Add(r)
                Next

            Case "Begleitschein"
                g.Rows.Clear()
                For i As Integer = 0 To BegleitscheinWerte.Length - 1
                    Dim r As New DevComponents.DotNetBar.SuperGrid.GridRow(BegleitscheinWerte(i))
                    g.Rows.Add(r)
                Next

            Case "Kassenrechnung"
                g.Rows.Clear()

                For i As Integer = 0 To KassenrechnungWerte.Length - 1
                    Dim r As New DevComponents.DotNetBar.SuperGrid.GridRow(KassenrechnungWerte(i))
                    g.Rows.Add(r)
                Next


            Case "Privatrechnung"
                g.Rows.Clear()

                For i As Integer = 0 To PrivatrechnungWerte.Length - 1
                    Dim r As New DevComponents.DotNetBar.SuperGrid.GridRow(PrivatrechnungWerte(i))
                    g.Rows.Add(r)
                Next

            Case Else
                g.Rows.Clear()
        End Select

    End Sub

    Private Sub IDXTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles IDXTextBox.TextChanged
        Dim idx As Integer


        ' Each change to the bound index reloads the links grid with the Property rows of that
        ' form.
        idx = saveCastToInteger(IDXTextBox.Text)

        PropertyTableAdapter.FillByFormulareIDX(FormulareDataSet._Property, idx)
    End Sub

    Private Sub PathTextBoxX_TextChanged(sender As System.Object, e As System.EventArgs) Handles PathTextBoxX.TextChanged
        ' Markers are reloaded before they are coloured, because setGridColors reads the rows that
        ' fillTextmarkerTable has just added.
        fillTextmarkerTable()
        setGridColors()
    End Sub

    Private Sub UseForTextBoxX_TextChanged(sender As System.Object, e As System.EventArgs) Handles UseForComboBoxEx.TextChanged

        ' Rebuilds the predefined-values grid from scratch whenever the purpose text changes.
        fillWerteTable()
    End Sub

    Private Sub PathTextBoxX_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles PathTextBoxX.ButtonCustomClick
        Dim dialog As New OpenFileDialog
        Dim fullPath As String
        Dim shortPath As String

        dialog.Title = "Vorlane auswählen"
        dialog.InitialDirectory = "C:\"
        dialog.RestoreDirectory = True

        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            fullPath = dialog.FileName
            shortPath = FileNameWithoutPath(fullPath)

            ' Setting the path fires PathTextBoxX_TextChanged, which loads the file's markers. The
            ' name box gets the file name without its folder.
            PathTextBoxX.Text = Convert.ToString(fullPath)
            NameTextBoxX.Text = Convert.ToString(shortPath)
        End If

    End Sub

    Private Sub SuperGridControl1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles SuperGridControlTextmarken.MouseDown
        MouseIsDown = True

    End Sub

    Private Sub SuperGridControl1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles SuperGridControlTextmarken.MouseMove
        Dim g As DevComponents.DotNetBar.SuperGrid.GridPanel
        Dim i As Integer
        Dim text As String


        g = SuperGridControlTextmarken.PrimaryGrid
        If MouseIsDown Then
            Try
                ' If no row is active, ActiveRow is Nothing and the exception is logged instead of
                ' starting a drag.
                i = g.ActiveRow.Index
                text = CStr(CType(g.Rows(i), DevComponents.DotNetBar.SuperGrid.GridRow).Cells(0).Value)
                ' Offers the marker text in the first cell as plain text. Only the links grid
                ' accepts the drop.
                SuperGridControlTextmarken.DoDragDrop(text, DragDropEffects.Copy)
            Catch ex As Exception
                logfile.log(Me.ToString, ex.ToString)
            End Try
        End If
        ' Cleared on every move, so the drag starts only on the first move after a press.
        MouseIsDown = False
    End Sub

    ''' <summary>
    ''' Handles drops only on the links grid. The text is placed only if the drop point lies on a
    ''' cell, and which column may take it depends on the form's active control.
    ''' </summary>
    Private Sub SuperGridControl1_DragDrop(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles SuperGridControlVerknuepfungen.DragDrop

        Dim text As String
        Dim sgc As DevComponents.DotNetBar.SuperGrid.SuperGridControl


        text = CStr(e.Data.GetData(DataFormats.Text))
        sgc = TryCast(sender, DevComponents.DotNetBar.SuperGrid.SuperGridControl)
        If sgc IsNot Nothing Then

            ' The drag event gives screen coordinates, so they are converted to the grid's client
            ' coordinates before the hit test.
            Dim pt As Point = sgc.PointToClient(New Point(e.X, e.Y))
            Dim item As DevComponents.DotNetBar.SuperGrid.GridElement = sgc.GetElementAt(pt.X, pt.Y)

            If TypeOf item Is DevComponents.DotNetBar.SuperGrid.GridCell Then
                Dim hdr As String
                Dim dummy As DevComponents.DotNetBar.SuperGrid.IGridCellEditControl = Nothing
                Dim control As String

                hdr = CType(item, DevComponents.DotNetBar.SuperGrid.GridCell).GridColumn.PlainHeaderText
                control = sgc.Name
                ' When the marker grid is the active control, the drop is allowed only in the
                ' "Textmarke" column.
                Select Case Me.ActiveControl.Name
                    Case "SuperGridControlTextmarken"
                        If hdr = "Textmarke" Then
                            CType(item, DevComponents.DotNetBar.SuperGrid.GridCell).Value = text
                            ' Marks the cell's editor dirty so the grid treats the programmatic
                            ' value as a user edit.
                            CType(item, DevComponents.DotNetBar.SuperGrid.GridCell).SetEditorDirty(dummy)
                            showDataChangeStatus()
                        Else
                            UserErr("Sie können diesen Wert nur in der Spalte 'Textmarke' ablegen", "Drag & Drop Fehler")
                        End If
                End Select

                ' When the predefined-values grid is the active control, the drop is allowed only
                ' in the "Verknüpfen mit" column. Any other active control drops nothing.
                Select Case Me.ActiveControl.Name

                    Case "SuperGridControlVordefinitionen"
                        If hdr = "Verknüpfen mit" Then
                            CType(item, DevComponents.DotNetBar.SuperGrid.GridCell).Value = text
                            CType(item, DevComponents.DotNetBar.SuperGrid.GridCell).SetEditorDirty(dummy)
                            showDataChangeStatus()
                        Else
                            UserErr("Sie können diesen Wert nur in der Spalte 'Verknüpfen mit' ablegen", "Drag & Drop Fehler")
                        End If


                End Select

            End If

        End If

    End Sub

    Private Sub SuperGridControl1_DragEnter(sender As System.Object, e As System.Windows.Forms.DragEventArgs) Handles SuperGridControlVerknuepfungen.DragEnter
        ' Only text payloads are accepted, shown with the copy cursor. Anything else gets no drop
        ' effect.
        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub SuperGridControl2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles SuperGridControlVordefinitionen.MouseDown
        MouseIsDown = True

    End Sub

    Private Sub SuperGridControl2_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles SuperGridControlVordefinitionen.MouseMove
        Dim g As DevComponents.DotNetBar.SuperGrid.GridPanel
        Dim i As Integer
        Dim text As String


        g = SuperGridControlVordefinitionen.PrimaryGrid
        ' Same single-drag-per-press handling as the marker grid, but it offers the first cell of
        ' the active predefined-value row.
        If MouseIsDown Then
            Try
                i = g.ActiveRow.Index
                text = CStr(CType(g.Rows(i), DevComponents.DotNetBar.SuperGrid.GridRow).Cells(0).Value)
                SuperGridControlTextmarken.DoDragDrop(text, DragDropEffects.Copy)
            Catch ex As Exception
                logfile.log(Me.ToString, ex.ToString)
            End Try
        End If
        MouseIsDown = False
    End Sub
    Private Sub FormulareDataSet_Initialized(sender As System.Object, e As System.EventArgs) Handles FormulareDataSet.Initialized
        ' The data-binding and cell-change handlers below also recolour the markers, so the
        ' colours follow every change to the links.
        setGridColors()

    End Sub

    Private Sub SuperGridControl2_CellValueChanged(sender As System.Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) _
        Handles SuperGridControlVerknuepfungen.CellValueChanged
        showDataChangeStatus()
        ' A changed link may start or stop using a marker, so the colours are recomputed.
        setGridColors()
    End Sub

    Private Sub FormulareBindingSource_BindingComplete(sender As System.Object, e As System.Windows.Forms.BindingCompleteEventArgs) Handles FormulareBindingSource.BindingComplete
        setGridColors()
    End Sub

    Private Sub SuperGridControlVerknuepfungen_DataBindingComplete(sender As System.Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControlVerknuepfungen.DataBindingComplete
        setGridColors()
    End Sub

    Private Sub VerknüpfungLöschenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VerknüpfungLöschenToolStripMenuItem.Click
        Dim IDX As Integer = 0

        ' Reads the first cell of the active link row into IDX. The value stays 0 when no row is
        ' selected, which is taken as "nothing to delete".
        tools.SuperGrid.getActiveRowCellContent(SuperGridControlVerknuepfungen, 0, IDX)

        If IDX = 0 Then
            UserMessage("Bitte selektieren Sie zunächst die zu löschende Zeile", "Hinweis")
            Exit Sub
        End If

        Dim sqlText As String
        sqlText = "DELETE FROM [dbo].[Property] Where IDX = " & IDX.ToString

        ' Deletes the database row first, then removes the selected rows from the grid, so no
        ' Property save is needed for this deletion.
        sql.SQL.runUpdateAtomicSql("Minezo", sqlText)

        tools.SuperGrid.deleteSelectedRows(SuperGridControlVerknuepfungen)
    End Sub

End Class
