' Handles the main form's ribbon and toolbar commands. These cover MDI window layout saved to
' settings, the error output tree, a library of text blocks held in the textbst table and shown in
' SuperGridControlBibliothek, saving and viewing the report in TextControlBericht, closing tabbed
' forms, and plugin buttons. Library rows flow from the table adapter into DataSet3, and after
' each binding pass the reserve column is coloured by category. A press on the grid, followed by a
' mouse move, drags a "SuperGridControlBibliothek#…#…" string that the report's DragOver cuts down
' to its last part. Some handlers share state through fields: MouseIsDown links MouseDown to
' MouseMove, status_Bar_backcolor links hover to leave, and _Plugins links loadPlugins to b_Click.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

	''' <summary>
	''' Starts False, so the first click on the toggle button expands the error tree and the next
	''' one collapses it.
	''' </summary>
	Private expanded As Boolean
	''' <summary>
	''' Holds the category texts as the combo tree editor lists them; initBiliothekBar fills it and
	''' hands it to the category combo box of the new-entry panel.
	''' </summary>
	Private cat() As String
	''' <summary>
	''' Set only while no cell editor is open, so that pressing inside an edited cell never starts a
	''' drag.
	''' </summary>
	Private MouseIsDown As Boolean
	''' <summary>
	''' Keeps the label colour from before the hover highlight so that MouseLeave can put it back.
	''' </summary>
	Private status_Bar_backcolor As Color
	''' <summary>
	''' Maps each plugin's Name to the plugin; b_Click finds a plugin by the button text, which
	''' equals that name. Two plugins with the same Name make Dictionary.Add throw
	''' ArgumentException.
	''' </summary>
	Private _Plugins As Dictionary(Of String, IPlugin)

	Public plugins As ICollection(Of IPlugin)

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Maximizes every MDI child. Settings code 0 marks this docked layout, and the next three
    ''' handlers store 1 for cascade, 2 for horizontal and 3 for vertical tiling.
    ''' </summary>
    Private Sub ButtonItemDocken_Click(sender As Object, e As EventArgs) Handles ButtonItemDocken.Click
        For Each frmII As Form In Me.MdiChildren
            frmII.WindowState = FormWindowState.Maximized
        Next
        My.Settings.MDIWindowState = 0
    End Sub

    Private Sub ButtonItemCascade_Click(sender As Object, e As EventArgs) Handles ButtonItemCascade.Click
        LayoutMdi(MdiLayout.Cascade)
        My.Settings.MDIWindowState = 1
    End Sub

    Private Sub ButtonItemHorizontal_Click(sender As Object, e As EventArgs) Handles ButtonItemHorizontal.Click
        LayoutMdi(MdiLayout.TileHorizontal)
        My.Settings.MDIWindowState = 2
    End Sub

    Private Sub ButtonItemVertikal_Click(sender As Object, e As EventArgs) Handles ButtonItemVertikal.Click
        LayoutMdi(MdiLayout.TileVertical)
        My.Settings.MDIWindowState = 3
    End Sub

    ''' <summary>
    ''' Rebuilds the error list first and then regenerates the two HMV overviews (faulty ones and
    ''' ones needing approval).
    ''' </summary>
    Private Sub ToolStripButtonAusgabeRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAusgabeRefresh.Click
        errorProvider.RefreshErrors()
        HMVStatus.genUeberichtHMVFehlerhaft()
        HMVStatus.genUeberichtHMVGenehmigungspflichtig()
    End Sub

    Private Sub ToolStripButtonAusgabeToggleExpand_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAusgabeToggleExpand.Click
        If Not expanded Then
            AdvTreeErrorProvider.ExpandAll()
            expanded = True
        Else
            AdvTreeErrorProvider.CollapseAll()
            expanded = False
        End If
    End Sub

    Private Sub ToolStripButtonAusgabeLoeschen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAusgabeLoeschen.Click
        errorProvider.ClearErrors()
    End Sub

    ''' <summary>
    ''' The order matters: Validate commits a pending control edit, EndEdit pushes it into the bound
    ''' row, and UpdateAll writes DataSet3 to the database. Skipping either of the first two would
    ''' leave the last edit unsaved. Rows are marked clean only afterwards.
    ''' </summary>
    Private Sub ToolStripButtonTextbausteine_Save_Click(sender As Object, e As EventArgs) Handles ToolStripButtonTextbausteine_Save.Click
        Me.Validate()
        Me.TextbstBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DataSet3)
        tools.SuperGrid.setRowsClean(SuperGridControlBibliothek)
    End Sub

    ''' <summary>
    ''' Appends a new cell to the row holding the i-th tree item text of the reserve column's
    ''' editor, so row 0 gets item 0, row 1 item 1 and so on. The column's EditControl must be a
    ''' MyComboTreeEditControl; otherwise editor is Nothing and the call throws.
    ''' </summary>
    Private Sub AddComboTreeData(ByVal panel As GridPanel, ByVal i As Integer, ByVal row As GridRow)
        Dim editor As MyComboTreeEditControl = TryCast(panel.Columns("reserve").EditControl, MyComboTreeEditControl)
        row.Cells.Add(New GridCell(editor.GetTreeItemText(i)))
    End Sub

    ''' <summary>
    ''' Prepares the library view: loads the table, hides the new-entry panel, fills the category
    ''' list and turns on the grid helpers.
    ''' </summary>
    Private Sub initBiliothekBar()
        Me.TextbstTableAdapter.Fill(Me.DataSet3.textbst)
        SplitContainerTextbausteineEdit.SplitterDistance = 140
        SplitContainerTextbausteineEdit.Panel1Collapsed = True
        ' The categories as the reserve column stores them ("B, Befund"): the list of the grid's category editor.
        Dim categories As New MyComboTreeEditControl
        ' Builds one entry for each top-level node of a newly created editor's tree, in tree
        ' order, using the same text the editor returns for a selection.
        cat = (From n In Enumerable.Range(0, categories.AdvTree.Nodes.Count) Select categories.GetTreeItemText(n)).ToArray()
        ComboBoxExTextbausteineKategorie.Items.AddRange(cat)
        ' Every cell in the reserve column is then edited through the combo tree, so stored values
        ' match the strings that setKategorieStyle compares against.
        SuperGridControlBibliothek.PrimaryGrid.Columns("reserve").EditorType = GetType(MyComboTreeEditControl)
        tools.SuperGrid.enableMultiline(SuperGridControlBibliothek)
        tools.SuperGrid.enableRowCount(SuperGridControlBibliothek)
        tools.SuperGrid.enableFiltering(SuperGridControlBibliothek)
        ' Runs once for each row that exists at this point; rows added by a later Fill don't pass
        ' through here.
        For i As Integer = 0 To SuperGridControlBibliothek.PrimaryGrid.Rows.Count - 1
            Dim row As DevComponents.DotNetBar.SuperGrid.GridRow = SuperGridControlBibliothek.PrimaryGrid.Rows(i)
            AddComboTreeData(SuperGridControlBibliothek.PrimaryGrid, i, row)
        Next
    End Sub

    ''' <summary>
    ''' Runs after every binding pass, including each refill after an insert or refresh, so the
    ''' category colours follow the current data.
    ''' </summary>
    Private Sub SuperGridControlBibliothek_DataBindingComplete(sender As Object, e As GridDataBindingCompleteEventArgs) Handles SuperGridControlBibliothek.DataBindingComplete
        For i As Integer = 0 To SuperGridControlBibliothek.PrimaryGrid.Rows.Count - 1
            Dim row As DevComponents.DotNetBar.SuperGrid.GridRow = SuperGridControlBibliothek.PrimaryGrid.Rows(i)

            row.RowHeight = 0
            Dim kategorie As String
            ' Reads the category text of row i, which is matched by exact string below.
            kategorie = tools.SuperGrid.getCellContent(SuperGridControlBibliothek, i, "reserve")
            setKategorieStyle(kategorie, row, "reserve")
        Next
    End Sub

    ''' <summary>
    ''' Matches the value exactly against six known category strings. Each match gets black, centred
    ''' text and a border. Every match except "K, ohne Kategorie" also gets a solid background in
    ''' the border colour. For example, "B, Befund" gives a red border and red background. Any other
    ''' value, including Nothing or a different spelling or case, leaves the cell's style unchanged.
    ''' </summary>
    Public Sub setKategorieStyle(kategorie As String, row As GridRow, cellName As String)
        If kategorie = "K, ohne Kategorie" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.Black)
        End If
        If kategorie = "A, Anamnese" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.DodgerBlue)
            row.Cells(cellName).CellStyles.Default.Background.Color1 = Color.DodgerBlue
            row.Cells(cellName).CellStyles.Default.Background.Color2 = Color.DodgerBlue
        End If

        If kategorie = "B, Befund" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.Red)
            row.Cells(cellName).CellStyles.Default.Background.Color1 = Color.Red
            row.Cells(cellName).CellStyles.Default.Background.Color2 = Color.Red
        End If

        If kategorie = "TM, Therapie/Maßnahme" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.LightBlue)
            row.Cells(cellName).CellStyles.Default.Background.Color1 = Color.LightBlue
            row.Cells(cellName).CellStyles.Default.Background.Color2 = Color.LightBlue
        End If

        If kategorie = "R, Reaktion des Patienten" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.Green)
            row.Cells(cellName).CellStyles.Default.Background.Color1 = Color.Green
            row.Cells(cellName).CellStyles.Default.Background.Color2 = Color.Green
        End If

        If kategorie = "D, Diagnose" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.Purple)
            row.Cells(cellName).CellStyles.Default.Background.Color1 = Color.Purple
            row.Cells(cellName).CellStyles.Default.Background.Color2 = Color.Purple
        End If

        If kategorie = "TZ, Therapieziel" Then
            row.Cells(cellName).CellStyles.Default.TextColor = Color.Black
            row.Cells(cellName).CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
            row.Cells(cellName).CellStyles.Default.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor(Color.GreenYellow)
            row.Cells(cellName).CellStyles.Default.Background.Color1 = Color.GreenYellow
            row.Cells(cellName).CellStyles.Default.Background.Color2 = Color.GreenYellow
        End If
    End Sub

    ''' <summary>
    ''' Only records the press; the drag itself starts on the next MouseMove.
    ''' </summary>
    Private Sub SuperGridControl1_MouseDown(sender As Object, e As MouseEventArgs) Handles SuperGridControlBibliothek.MouseDown
        If Not (SuperGridControlBibliothek.EditorActive) Then MouseIsDown = True
    End Sub

    ''' <summary>
    ''' Drags the active row, not the row under the pointer. The payload joins cells 2 and 3 with
    ''' '#', so cells "12" and "Befund text" give "SuperGridControlBibliothek#12#Befund text". With
    ''' no active row, ActiveRow is Nothing; the resulting exception is logged and no drag starts.
    ''' </summary>
    Private Sub SuperGridControl1_MouseMove(sender As Object, e As MouseEventArgs) Handles SuperGridControlBibliothek.MouseMove
        Dim grid As GridPanel
        grid = SuperGridControlBibliothek.PrimaryGrid

        If MouseIsDown Then
            Try
                Dim activerowindex As Integer
                activerowindex = grid.ActiveRow.Index
                Dim row As GridRow
                row = CType(grid.Rows(activerowindex), GridRow)
                Dim dragstring As String
                dragstring = "SuperGridControlBibliothek#" + row.Cells(2).Value + "#" +
                  row.Cells(3).Value

                SuperGridControlBibliothek.DoDragDrop(dragstring, DragDropEffects.Copy)
            Catch ex As Exception
                logfile.log(Me.ToString, ex.ToString)
            End Try
        End If
        ' Cleared after every move, so each press starts at most one drag.
        MouseIsDown = False
    End Sub

    ''' <summary>
    ''' Opens the entry panel with an empty text and turns validation on, since Cancel turns it off.
    ''' </summary>
    Private Sub ToolStripButtonTextbausteineNeu_Click(sender As Object, e As EventArgs) Handles ToolStripButtonTextbausteineNeu.Click
        SuperValidatorTextbaustein.Enabled = True
        TextBoxXTextbausteineText.Text = ""
        SplitContainerTextbausteineEdit.Panel1Collapsed = False
        SplitContainerTextbausteineEdit.SplitterDistance = 140
    End Sub

    ''' <summary>
    ''' Inserts only when the validator passes; otherwise the panel stays open. The new row takes 0
    ''' as its first value, the typed text and the chosen category text. The refill then shows the
    ''' row and triggers DataBindingComplete, which colours it.
    ''' </summary>
    Private Sub ButtonXTextbausteineOK_Click(sender As Object, e As EventArgs) Handles ButtonXTextbausteineOK.Click
        If SuperValidatorTextbaustein.Validate() Then
            Me.TextbstTableAdapter.Insert(0, TextBoxXTextbausteineText.Text, ComboBoxExTextbausteineKategorie.Text)
            Me.TextbstTableAdapter.Fill(Me.DataSet3.textbst)
            SplitContainerTextbausteineEdit.Panel1Collapsed = True
        End If
    End Sub

    ''' <summary>
    ''' Clears the highlights and then disables the validator, so the hidden panel's fields no
    ''' longer block or mark anything until New turns it on again.
    ''' </summary>
    Private Sub ButtonXTextbausteineAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonXTextbausteineAbbrechen.Click
        SplitContainerTextbausteineEdit.Panel1Collapsed = True
        SuperValidatorTextbaustein.CancelValidatingOnControl = True
        SuperValidatorTextbaustein.Highlighter.UpdateHighlights()
        SuperValidatorTextbaustein.Enabled = False
    End Sub

    Private Sub ToolStripButtonTextbausteineRefresh_Click(sender As Object, e As EventArgs) Handles ToolStripButtonTextbausteineRefresh.Click
        Me.TextbstTableAdapter.Fill(Me.DataSet3.textbst)
    End Sub

    ''' <summary>
    ''' Saves the report as RTF to the path in the status label. The database link is written only
    ''' afterwards.
    ''' </summary>
    Private Sub ToolStripButtonBerichteSave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBerichteSave.Click
        Dim file, ID, sqlStatement As String

        Try
            TextControlBericht.Save(ToolStripStatusLabelBerichteSaveAs.Text, TXTextControl.StreamType.RichTextFormat)
        Catch ex As Exception
            ' A failed save shows the error and leaves, so the database keeps its old link.
            UserErr("Beim Speichern ist ein Fehler aufgetreten:" + vbCrLf + ex.ToString, "Fehler")
            Exit Sub
        End Try

        file = ToolStripStatusLabelBerichteSaveAs.Text
        ID = ToolStripStatusLabelBerichtVerordnungID.Text
        Dim idValue As Integer
        ' A label text that isn't an integer skips the database update, but the file stays saved.
        If Integer.TryParse(ID, idValue) Then
            ' Doubling single quotes keeps the path inside the SQL literal, so a path ending in
            ' a'b.rtf becomes 'a''b.rtf'. The ID enters as digits from the parsed integer.
            sqlStatement = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET Arztbericht_Link = '" + Replace(file, "'", "''") + "'  Where IDX = " + idValue.ToString()
            ' This runs only when the save above succeeded, since the Catch leaves the method.
            sql.SQL.runUpdateAtomicSql("Minezo", sqlStatement)
        End If
    End Sub

    Private Sub ToolStripButtonBerichtDrucken_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBerichtDrucken.Click
        TextControlBericht.PrintPreview("Patientenbericht")
    End Sub

    Private Sub NormalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalToolStripMenuItem.Click
        TextControlBericht.ViewMode = TXTextControl.ViewMode.Normal
    End Sub

    Private Sub SeitenlayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SeitenlayoutToolStripMenuItem.Click
        TextControlBericht.ViewMode = TXTextControl.ViewMode.PageView
    End Sub

    Private Sub FließtextToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FließtextToolStripMenuItem.Click
        TextControlBericht.ViewMode = TXTextControl.ViewMode.FloatingText
    End Sub

    Private Sub TextControlBericht_DragDrop(sender As Object, e As DragEventArgs) Handles TextControlBericht.DragDrop

    End Sub

    ''' <summary>
    ''' Lets a library drag drop as plain text. The payload is split on '#', and only when there are
    ''' exactly three parts with the grid marker first is the data replaced by the third part, so
    ''' "SuperGridControlBibliothek#12#Befund text" inserts "Befund text". A text that itself
    ''' contains '#' gives more than three parts and is left unchanged.
    ''' </summary>
    Private Sub TextControlBericht_DragOver(sender As Object, e As DragEventArgs) Handles TextControlBericht.DragOver
        Dim dragstring As String = e.Data.GetData(DataFormats.Text)
        If TypeOf sender Is TXTextControl.TextControl AndAlso dragstring IsNot Nothing Then
            Dim arr As String() = dragstring.Split(New Char() {"#"c})
            If (arr IsNot Nothing) And (arr(0) = "SuperGridControlBibliothek") And arr.Count = 3 Then
                e.Data.SetData(arr(2))
            End If
        End If
    End Sub

    Private Sub ButtonItemReloadStartseite_Click(sender As Object, e As EventArgs) Handles ButtonItemReloadStartseite.Click
        FormExplorer.WebBrowser1.Refresh(WebBrowserRefreshOption.Completely)
    End Sub

	''' <summary>
	''' Opens the file explorer only when both configured folders exist; if either is missing the
	''' user is told to check the settings.
	''' </summary>
	Private Sub ButtonItem38_Click(sender As Object, e As EventArgs) Handles ButtonItem38.Click
        Dim P, A As Boolean
		P = IO.Directory.Exists(My.Settings.PrivRechngPath)
		A = IO.Directory.Exists(My.Settings.MainDTAPath)
		If P And A Then
			FormDateiExplorer.Show()
		Else
            UserMessage("Pfade sind nicht korrekt gesetzt!" + vbCrLf + "Bitte überprüfen Sie die Pfadangaben in den Programmeinstellungen.", "Fehlerhafte Programmeinstellungen")
		End If
	End Sub

    ''' <summary>
    ''' One handler serves three menu items, told apart by Tag: "0" closes all tabbed forms, "1"
    ''' only the selected one, "2" all but the selected one. Counting down keeps the indices still
    ''' to be visited valid if closing a form removes its tab.
    ''' </summary>
    Private Sub AlleFormulareSchliessenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlleFormulareSchliessenToolStripMenuItem.Click, DiesesFormularSchließenToolStripMenuItem.Click, AlleToolStripMenuItem.Click
        Dim menu_typ As Object
        menu_typ = CType(sender, ToolStripItem).Tag
        If menu_typ = "0" Then
            For i As Integer = TabStrip1.Tabs.Count - 1 To 0 Step -1
                TryCast(TabStrip1.Tabs(i).AttachedControl, Form).Close()
            Next
        ElseIf menu_typ = "1" Then
            For i As Integer = TabStrip1.Tabs.Count - 1 To 0 Step -1
                Dim Tab As TabItem = TabStrip1.Tabs(i)
                If Tab.IsSelected Then
                    TryCast(Tab.AttachedControl, Form).Close()
                    Exit For
                End If
            Next
        ElseIf menu_typ = "2" Then
            For i As Integer = TabStrip1.Tabs.Count - 1 To 0 Step -1
                Dim Tab As TabItem = TabStrip1.Tabs(i)
                If Not Tab.IsSelected Then
                    TryCast(Tab.AttachedControl, Form).Close()
                End If
            Next
        End If

    End Sub

	''' <summary>
	''' Places the balloon in the bottom-right corner of the working area of the screen showing this
	''' form, then shows it with a 300 ms bottom-to-top animation and returns it to the caller. If
	''' GetWorkingArea throws, screenRect stays an empty rectangle, so the location becomes (-Width,
	''' -Height).
	''' </summary>
	Public Function startBallonScanner(ctl As Control) As balloonScannervb
		Dim ballon As New balloonScannervb
		Dim screenRect As Rectangle
		Try
			screenRect = Windows.Forms.Screen.GetWorkingArea(Me)
		Catch ex As Exception
            UserMessageFatal(ex.ToString, "Fataler Fehler", 8)
		End Try
		ballon.Location = New Point(screenRect.Right - ballon.Width, screenRect.Bottom - ballon.Height)
		ballon.AutoClose = True
		ballon.AutoCloseTimeOut = 15
		ballon.AlertAnimation = eAlertAnimation.BottomToTop
		ballon.AlertAnimationDuration = 300
		ballon.Show(True)
		Return ballon
	End Function

	Private Sub RibbonTabItem3_Click(sender As Object, e As EventArgs) Handles RibbonTabItem3.Click

	End Sub

	''' <summary>
	''' Shows the download tooltip at (10, 10) on this form and highlights the label. It keeps the
	''' previous colour first, which MouseLeave restores.
	''' </summary>
	Private Sub ToolStripStatusLabelUpdateRequired_MouseHover(sender As Object, e As EventArgs) Handles ToolStripStatusLabelUpdateRequired.MouseHover

        Dim loc As New Point
        loc.X = 10
        loc.Y = 10
        SuperTooltipDownload.ShowTooltip(Me, loc)
        status_Bar_backcolor = ToolStripStatusLabelUpdateRequired.BackColor
        ToolStripStatusLabelUpdateRequired.BackColor = Color.CadetBlue

    End Sub

    Private Sub ToolStripStatusLabelUpdateRequired_MouseLeave(sender As Object, e As EventArgs) Handles ToolStripStatusLabelUpdateRequired.MouseLeave
        ToolStripStatusLabelUpdateRequired.BackColor = status_Bar_backcolor
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click

    End Sub


    ''' <summary>
    ''' loads plugins from the ./plugins folder by calling PluginLoader.LoadPlugins
    ''' </summary>
    Private Sub loadPlugins()
        ' Replaces the dictionary, then adds one button under ButtonItemPlugins for each loaded
        ' plugin. The button's Text is the plugin's Name and is the key b_Click uses. If the
        ' loader returns Nothing, no buttons are added.
        _Plugins = New Dictionary(Of String, IPlugin)
        plugins = PluginLoader.LoadPlugins(EXEC_PATH & "\plugins")
        If plugins IsNot Nothing Then
            For Each plugin As IPlugin In plugins
                _Plugins.Add(plugin.Name, plugin)
                Dim b As New ButtonItem() With {.Text = plugin.Name}
                AddHandler b.Click, AddressOf Me.b_Click
                ButtonItemPlugins.SubItems.Add(b)
            Next
        End If
    End Sub

    ''' <summary>
    ''' button click event for the plugin args containing a properly named plugin a method in the dictionary which
    ''' is called wil be invoked 
    ''' </summary>
    ''' <param name="sender">the calling button</param>
    ''' <param name="e">arguments</param>
    Private Sub b_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' DirectCast throws InvalidCastException for a sender of another type; the check below
        ' only covers a Nothing sender.
        Dim b As ButtonItem = DirectCast(sender, ButtonItem)
        If b IsNot Nothing Then
            Dim bname As String = b.Text.ToString()
            ' A button whose text no longer matches a loaded plugin does nothing.
            If _Plugins.ContainsKey(bname) Then
                _Plugins(bname).DoSomething()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the buttons first stops old entries from staying next to the ones loadPlugins adds
    ''' again.
    ''' </summary>
    Private Sub ButtonItemReloadPlugins_Click(sender As Object, e As EventArgs) Handles ButtonItemReloadPlugins.Click
        ButtonItemPlugins.SubItems.Clear()
        _Plugins.Clear()
        loadPlugins()
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			' Components are released only on an explicit dispose. The Finally makes the base
			' dispose run even if that throws.
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub
End Class
