' A form that lists text snippets with their category names in a SuperGrid, lets the user add,
' edit and delete them in the database, and hands a chosen text back to the caller. On load it
' resets the result, fills the category drop-down, applies an optional filter and adds one row per
' stored snippet. New rows carry the marker "Neu" in column 4, so saving inserts those first and
' then updates rows flagged dirty, creating any unknown category along the way. Double-clicking a
' row header stores that row's text in result and closes the form, and the caller then reads it
' through GetResult.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar
Imports tools

Public Class FormTextbausteine
    ''' <summary>
    ''' valid is False from Load onward and becomes True only when a row header is double-clicked,
    ''' so callers should check it before using txt.
    ''' </summary>
    Public Structure sResult
        Dim txt As String
        Dim valid As Boolean
    End Structure
    Public result As sResult

    Private filterExpr1 As String = ""
    Private filterExpr2 As String = ""
    Private filter As Boolean = False
    ''' <summary>
    ''' Cached category names from the category table, refilled by loadKategorien; checkKategorie
    ''' compares against this list, not the database.
    ''' </summary>
    Private kategorien As String()

    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Public Function GetResult() As sResult
        Return result
    End Function

    ''' <summary>
    ''' Linear scan with plain string equality, so a name that is in the database but not yet
    ''' reloaded into the cache is reported as missing.
    ''' </summary>
    Private Function checkKategorie(ByVal c As String) As Boolean
        For i = 0 To kategorien.Length - 1
            If kategorien(i) = c Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Single quotes are doubled so a name such as O'Neil stays inside the SQL literal; the
    ''' returned identity becomes the category key stored with the snippet.
    ''' </summary>
    Private Function insertKategorie(ByVal c As String) As Integer
        Dim stmt1 = "INSERT INTO [dbo].[Textbausteine_Kategorie]([Kategorie])VALUES('" + Replace(c, "'", "''") + "')"
        Return sql.SQL.runUpdateAtomicSqlGetIDentity("Minezo", stmt1)
    End Function
    ''' <summary>
    ''' Looks up the key of an existing category by its exact name and converts the single returned
    ''' value with saveCastToInteger.
    ''' </summary>
    Private Function getKategorieIDX(ByVal c As String) As Integer
        Dim stmt = "SELECT  [IDX] FROM [DALDEMEX].[dbo].[Textbausteine_Kategorie] where Kategorie = '" & Replace(c, "'", "''") & "'"
        Return saveCastToInteger(sql.SQL.runSelectAtomicSql("Minezo", stmt))
    End Function
    ''' <summary>
    ''' Overwrites both the category key and the text of the snippet with the given IDX; the save
    ''' loop ignores the return value.
    ''' </summary>
    Private Function updateTextbaustein(ByVal IDX As Integer, ByVal c As Integer, ByVal txt As String) As Integer
        Dim stmt1 = "UPDATE [dbo].[Textbausteine] SET [Kategorie] = " & c.ToString & ",[Text] = '" & Replace(txt, "'", "''") & "' WHERE IDX = " + IDX.ToString
        Return sql.SQL.runUpdateAtomicSqlGetIDentity("Minezo", stmt1)
    End Function

    ''' <summary>
    ''' The returned identity is written back into column 0 so later updates and deletes of this row
    ''' find it.
    ''' </summary>
    Private Function insertTextbaustein(ByVal c As Integer, ByVal txt As String) As Integer
        Dim stmt1 = "INSERT INTO [dbo].[Textbausteine] ([Kategorie] ,[Text]) VALUES  (" & c.ToString & " ,'" + Replace(txt, "'", "''") + "')"
        Return sql.SQL.runUpdateAtomicSqlGetIDentity("Minezo", stmt1)
    End Function
    Private Sub deleteTextbaustein(ByVal IDX As Integer)
        Dim stmt1 = "DELETE FROM [dbo].[Textbausteine] WHERE IDX = " & IDX.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", stmt1)
    End Sub

    ''' <summary>
    ''' Only stores the values; they take effect in Load (grid filter) and in the New button (preset
    ''' category), so this must be called before the form loads.
    ''' </summary>
    Public Sub setFilter(ByVal filterExpr1 As String, ByVal filterExpr2 As String)
        Me.filterExpr1 = filterExpr1
        Me.filterExpr2 = filterExpr2
        filter = True
    End Sub

    ''' <summary>
    ''' Returns four columns per record in grid column order 0 to 3: snippet key, category key,
    ''' category name, text. Because of the INNER JOIN, a snippet whose category key has no match in
    ''' the category table is not listed.
    ''' </summary>
    Private Function loadAll() As String(,)
        Dim stmt As XElement = New XElement("sql")
        stmt.Add("
                                       SELECT 
                                        [DALDEMEX].[dbo].[Textbausteine].IDX,
                                        [DALDEMEX].[dbo].[Textbausteine].Kategorie,
                                        [DALDEMEX].[dbo].[Textbausteine_Kategorie].Kategorie, 
                                        [DALDEMEX].[dbo].[Textbausteine].[Text]
	                                    FROM [DALDEMEX].[dbo].[Textbausteine]
                                        INNER JOIN [DALDEMEX].[dbo].[Textbausteine_Kategorie] ON  [DALDEMEX].[dbo].[Textbausteine].Kategorie  = [DALDEMEX].[dbo].[Textbausteine_Kategorie].IDX 
                                   ")
        ' Converting the XElement yields its text content, which is the SQL statement added above.
        Dim sqlText As String = stmt
        Return sql.SQL.runSelectMultiColSql("Minezo", sqlText, 4)
    End Function


    Private Sub loadKategorien()
        Dim stmt As XElement = New XElement("sql")
        stmt.Add("
                                      SELECT [Kategorie]  FROM [DALDEMEX].[dbo].[Textbausteine_Kategorie]
                                  ")
        Dim sqlText As String = stmt
        kategorien = Nothing
        kategorien = sql.SQL.runSelectSql("Minezo", sqlText)
        ' Column 2 (category name) gets a combo editor; its items are removed before AddRange so
        ' reloading after a new category does not duplicate entries.
        SuperGridControl1.PrimaryGrid.Columns(2).EditorType = GetType(GridComboBoxExEditControl)
        Dim combo As GridComboBoxExEditControl = SuperGridControl1.PrimaryGrid.Columns(2).EditControl
        While combo.Items.Count > 0
            combo.Items.RemoveAt(0)
        End While
        combo.Items.AddRange(kategorien)
    End Sub

    ''' <summary>
    ''' Each row gets an empty fifth cell, meaning it already exists in the database. Returns the
    ''' last row added, or Nothing when there are no records.
    ''' </summary>
    Private Function FillGrid(ByVal gridData As String(,)) As GridRow
        Dim anz As Integer = CInt(sql.SQL.getAnzahlDatensaetze(gridData))
        Dim grid As GridRow = Nothing
        For i = 0 To anz - 1
            Dim arr() As String = sql.SQL.getDatensatz(gridData, i)
            Dim rows As Integer = SuperGridControl1.PrimaryGrid.Rows.Count

            Dim row = New GridRow(arr(0), arr(1), arr(2), arr(3), "")
            grid = row
            SuperGridControl1.PrimaryGrid.Rows.Add(row)
        Next
        SuperGridControl1.Focus()
        Return grid
    End Function

    Private Sub FormTextbausteine_Load(sender As Object, e As EventArgs) Handles Me.Load
        result.txt = ""
        result.valid = False
        tools.SuperGrid.defaultInit(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
        ' Categories are loaded before the rows so the combo editor is ready when rows are added.
        loadKategorien()
        If filter Then
            ' The expression is built as "<column> = ""<value>""", e.g. ("Kategorie", "Befund") gives
            ' Kategorie = "Befund". It is set before the rows are added.
            SuperGridControl1.PrimaryGrid.FilterExpr = filterExpr1 & " = """ & filterExpr2 & """"
        End If
        Dim gridData = loadAll()
        FillGrid(gridData)
    End Sub

    Private Sub ToolStripButtonNeu_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNeu.Click
        If filter Then
            ' The filter value is preset as the category so the new row matches the active filter;
            ' "Neu" in column 4 marks it for insertion on save.
            Dim row = New GridRow("", "", filterExpr2, "", "Neu")
            SuperGridControl1.PrimaryGrid.Rows.Add(row)
        Else
            Dim row = New GridRow("", "", "", "", "Neu")
            SuperGridControl1.PrimaryGrid.Rows.Add(row)
        End If
    End Sub

    Private Sub ToolStripButtonSave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSave.Click
        'neue datensaetze einfuegen
        For i = 0 To SuperGridControl1.PrimaryGrid.VisibleRowCount - 1
            Dim row As GridRow = SuperGridControl1.PrimaryGrid.GetRowFromIndex(i)
            If row.GetCell(4).Value = "Neu" Then
                Dim kat As String = row.GetCell(2).Value
                Dim katIDX As Integer
                ' A new category is inserted and the cache reloaded at once, so two new rows both
                ' using "Befund" cause only one category insert.
                If Not checkKategorie(kat) Then
                    katIDX = insertKategorie(kat)
                    loadKategorien()
                Else
                    katIDX = getKategorieIDX(kat)
                End If
                Dim txt As String = row.GetCell(3).Value
                Dim IDX = insertTextbaustein(katIDX, txt)

                row.GetCell(0).Value = IDX
                row.GetCell(1).Value = katIDX
                ' Clearing the marker and RowDirty keeps the update loop below from writing this
                ' row a second time.
                row.GetCell(4).Value = ""
                row.RowDirty = False
            End If
        Next

        'geänderte daten updaten
        For i = 0 To SuperGridControl1.PrimaryGrid.VisibleRowCount - 1
            Dim row As GridRow = SuperGridControl1.PrimaryGrid.GetRowFromIndex(i)
            ' Only rows edited since loading or since the last save reach this point; the stored
            ' key is read back from column 0.
            If row.RowDirty Then
                Dim kat As String = row.GetCell(2).Value
                Dim katIDX As Integer
                If Not checkKategorie(kat) Then
                    katIDX = insertKategorie(kat)
                    loadKategorien()
                Else
                    katIDX = getKategorieIDX(kat)
                End If
                Dim IDX = saveCastToInteger(CStr(row.GetCell(0).Value))
                updateTextbaustein(IDX, katIDX, CStr(row.GetCell(3).Value))
                row.RowDirty = False
            End If
        Next
        ' Turns the status bar green once both loops have run.
        clearDataChangeStatus()
    End Sub

    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub

    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
    End Sub

    ''' <summary>
    ''' Handles CellDoubleClick, which is taken as the start of an edit, so the status turns coral
    ''' even when no value ends up changed.
    ''' </summary>
    Private Sub SuperGridControl1_CellClick(sender As Object, e As GridCellClickEventArgs) Handles SuperGridControl1.CellDoubleClick
        showDataChangeStatus()
    End Sub

    Private Sub ToolStripButtonLoeschen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLoeschen.Click

        ' After confirmation, each selected row is deleted in the database by its key and then
        ' removed from the grid by its index.
        If UserMessageYesNo("Achtung", "Wenn Sie mit 'Ja' bestätigen werden die ausgewählten" & vbCrLf & "Textbausteine aus der Datenbank gelöscht!") Then
            Dim coll = SuperGridControl1.PrimaryGrid.GetSelectedRows()
            For i = 0 To coll.Count - 1
                Dim row As GridRow = coll(i)
                Dim IDX = saveCastToInteger(CStr(row.GetCell(0).Value))
                deleteTextbaustein(IDX)
                SuperGridControl1.PrimaryGrid.Rows.RemoveAt(row.Index)
            Next
        End If
    End Sub

    Private Sub SuperGridControl1_RowHeaderDoubleClick(sender As Object, e As GridRowHeaderDoubleClickEventArgs) Handles SuperGridControl1.RowHeaderDoubleClick
        ' Takes the active row's "Text" cell, marks the result valid and closes the form, so the
        ' caller gets the text via GetResult.
        Dim row As GridRow = sender.ActiveRow
        Dim txt As String = row.Cells("Text").Value
        result.txt = txt
        result.valid = True
        Close()
    End Sub
End Class
