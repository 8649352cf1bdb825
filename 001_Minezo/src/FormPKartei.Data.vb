' Shows one patient's record in a grid plus two trees, and handles the toolbar actions for that
' record. Load fills the lookup tables, sets up the grid and calls loadDataForUser, which reload
' also calls to refresh the record entries, patient labels, prescription tree and appointment
' tree. The isInInit flag is set in Load and cleared only after data binding completes; until then
' CellValueChanged ignores edits. Saving and adding go through updateManager.UpdateDatabase, and
' its result decides whether the status strip shows pending changes. Deleting and attaching only
' write marker values into the Reserve columns of the active grid row.
#Region "Imports"

Option Explicit On

Imports System.Data
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Metro
Imports DevComponents.DotNetBar
Imports sql
Imports tools
#End Region

Partial Public Class FormPKartei
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    ''' <summary>
    ''' Repeats only the patient-dependent part of Load; the lookup tables and the grid setup from
    ''' Load are not refreshed.
    ''' </summary>
    Public Sub reload()
        loadDataForUser()
    End Sub
#Region "load dataset"
    ''' <summary>
    ''' Füllt den Map Tree, welcher die offenen Termine anzeigt
    ''' </summary>
    ''' <param name="rootNode"></param>
    ''' <param name="Verordnung_IDX"></param>
    ''' <remarks></remarks>
    Private Sub loadTermineMap(rootNode As DevComponents.Tree.Node, Verordnung_IDX As Integer)
        ' Each appointment record for the given prescription becomes one expanded child node of
        ' rootNode, labelled with the record's first column.
        Dim locTermine(,) As String
        locTermine = sql.SQL.LoadTermineFuerPrimaeresHM(Verordnung_IDX)

        ' With zero records the loop body never runs, so rootNode gets no children.
        For count As Integer = 0 To sql.SQL.getAnzahlDatensaetze(locTermine) - 1
            Dim data() As String
            data = sql.SQL.getDatensatz(locTermine, count)

            Dim nodeMap As New DevComponents.Tree.Node

            nodeMap.Text = "Termin : " & data(0)
            nodeMap.Expand()

            rootNode.Nodes.Add(nodeMap)
        Next

    End Sub
    ''' <summary>
    ''' Füllt den Map Tree, welcher die Rezepte anzeigt
    ''' </summary>
    ''' <param name="rootNode"></param>
    ''' <param name="Patient_IDX"></param>
    ''' <remarks></remarks>
    Private Sub loadRezepteMap(rootNode As DevComponents.Tree.Node, Patient_IDX As Integer)
        ' Each prescription of the patient becomes a node showing its number and date, with its
        ' appointments added as children before the node itself is attached to rootNode.
        Dim locVerordnung(,) As String
        locVerordnung = sql.verordnung.LoadVerordnungDataFromPatientID(Patient_IDX)

        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(locVerordnung) - 1

            Dim data() As String
            data = sql.SQL.getDatensatz(locVerordnung, i)

            Dim nodeMap As New DevComponents.Tree.Node

            nodeMap.Text = "Verordnung Nr.: " & data(0) & vbNewLine & _
                "Verordnung Datum : " & data(3)

            ' The first column is both the displayed number and, after saveCastToInteger, the key
            ' used to fetch that prescription's appointments.
            loadTermineMap(nodeMap, tools.tools.saveCastToInteger(data(0)))

            nodeMap.Expand()

            rootNode.Nodes.Add(nodeMap)
        Next
    End Sub
    ''' <summary>
    ''' Füllt den Datensatz in Abhängigkeit vom Patient_IDX
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub loadDataForUser()
        ' Any failure in the steps below, such as an unparsable birth date or a short record
        ' array, is reported by UserMessageDataSetFillException; trees that were already cleared
        ' may then stay partly filled.
        Try
            ' Binds the grid's PKartei table to the current Patient_IDX before the labels and
            ' trees are refreshed.
            Me.PKarteiTableAdapter.FillByPatientIDX(Me.DataSetPKartei.PKartei, Patient_IDX)
            ' Hole Patientendaten
            Dim data() As String = sql.SQL.LoadPatientEverythingFromID(Patient_IDX)
            ' If the first field is Nothing, the labels and both trees are left as they were.
            If data(0) IsNot Nothing Then
                ' CDate parses with the current culture and throws on text that is not a date,
                ' which sends control to the Catch block.
                Dim date1 As DateTime = CDate(data(4))
                ' Columns 2 and 3 are joined by a bare comma, with no space in between.
                LabelName.Text = data(2) & "," & data(3)
                LabelGebDatum.Text = date1.ToShortDateString
                LabelStrasse.Text = data(5)
                LabelPLZOrt.Text = data(6) & " " & data(7)
                LabelTelefon.Text = data(8)
                LabelMail.Text = data(35)
                LabelHandy.Text = "Handy: " & data(9)
                'AdvTreeVerordnungen
                AdvTreeVerordnungen.ClearAndDisposeAllNodes()
                'Suche Verordnungen zum Patienten.
                Dim locVerordnung(,) As String
                locVerordnung = sql.verordnung.LoadVerordnungDataFromPatientID(Patient_IDX)
                For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(locVerordnung) - 1
                    Dim data1() As String = sql.SQL.getDatensatz(locVerordnung, i)
                    ' The check is an exact text comparison with "True"; any other value,
                    ' including an empty one, lets the prescription be listed.
                    If data1(10) <> "True" Then
                        Dim locNode As New DevComponents.AdvTree.Node
                        ' Select Case Image

                        Select Case data1(9)
                            Case "3"
                                locNode.Image = My.Resources.hmvPr_klein
                            Case "13"
                                locNode.Image = My.Resources.hmv13_klein
                            Case "14"
                                locNode.Image = My.Resources.hmv14_klein
                            Case "18"
                                locNode.Image = My.Resources.hmv18_klein
                            Case Else
                                ' do nothing
                        End Select

                        ' Cells follow a fixed order: number, date truncated to ten characters,
                        ' columns 4 to 7, then column 8 truncated the same way.
                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(data1(0)))
                        ' Left keeps the first ten characters of the date text. A
                        ' shorter value is shown as it is.
                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(Microsoft.VisualBasic.Strings.Left(data1(3), 10)))
                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(data1(4)))
                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(data1(5)))
                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(data1(6)))
                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(data1(7)))

                        locNode.Cells.Add(New DevComponents.AdvTree.Cell(Microsoft.VisualBasic.Strings.Left(data1(8), 10)))
                        AdvTreeVerordnungen.Nodes.Add(locNode)
                    End If
                Next
                'AdvTreeBehandlungen

                AdvTreeBehandlungen.ClearAndDisposeAllNodes()

                ' The appointment window starts today and ends 365 days later; both bounds go to
                ' LoadTermineForPatient.
                Dim locDate As DateTime
                locDate = DateTime.Today
                Dim TermineFPatient(,) As String
                TermineFPatient = sql.SQL.LoadTermineForPatient(Patient_IDX, locDate, locDate.AddDays(365))

                For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(TermineFPatient) - 1

                    Dim data1() As String = sql.SQL.getDatensatz(TermineFPatient, i)
                    ' Column 2 becomes the node text. Column 1 is turned into a user name through
                    ' saveCastToInteger and LoadNameForUser, and column 4 fills the second cell.
                    Dim locNode2 As New DevComponents.AdvTree.Node(data1(2)) 'Termin text
                    Dim terapeut As String = sql.user.LoadNameForUser(tools.tools.saveCastToInteger(data1(1)))
                    locNode2.Cells.Add(New DevComponents.AdvTree.Cell(terapeut))
                    locNode2.Cells.Add(New DevComponents.AdvTree.Cell(data1(4)))


                    AdvTreeBehandlungen.Nodes.Add(locNode2)
                Next


            End If

        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try

    End Sub

#End Region

#Region "load Events"
    ''' <summary>
    ''' isInInit is raised before any table is filled, so values set during binding are not treated
    ''' as user edits.
    ''' </summary>
    Private Sub FormPKartei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        isInInit = True
        Me.TextbstTableAdapter.Fill(Me.DataSet3.textbst)

        Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)

        ' Grid setup runs before loadDataForUser, so its per-row loop sees only the rows present
        ' at that moment.
        setTableTextLength()
        loadDataForUser()
    End Sub
    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        ' Es genügt nur einmal das ganze schleifchen zu durchlaufen.

        For i As Integer = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim row As DevComponents.DotNetBar.SuperGrid.GridRow = SuperGridControl1.PrimaryGrid.Rows(i)
            row.RowHeight = 0
            ' Every row is restyled from three stored values: Reserve_5 as the delete marker,
            ' Reserve_2 as the category and Reserve_3 as the image key.
            Dim delete As String = tools.SuperGrid.getCellContent(SuperGridControl1, i, "Reserve_5")
            Dim reserve_2 As String = tools.SuperGrid.getCellContent(SuperGridControl1, i, "Reserve_2")
            Dim reserve_3 As String = tools.SuperGrid.getCellContent(SuperGridControl1, i, "Reserve_3")

            setDeleteStyle(delete, row)
            setKategorieStyle(reserve_2, row)
            setBlobImage(reserve_3, row)
        Next
        ' From here on, CellValueChanged marks edits as unsaved changes.
        isInInit = False
    End Sub
#End Region

#Region "Logic"
    Private Sub ToolStripButtonReload_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReload.Click
        Me.reload()
    End Sub

    ''' <summary>
    ''' Adds a new record entry only after pending changes were saved successfully, so an unsaved
    ''' edit never gets mixed into the insert.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNeu.Click
        Dim status As DBUpdateHandlerPKartei.eUpdateResult
        status = Me.updateManager.UpdateDatabase()
        If status = DBUpdateHandlerPKartei.eUpdateResult.OK Then
            clearDataChangeStatus()
            ' CDate(Now.ToShortDateString) yields today at midnight. The six Nothing values and
            ' the two zeros fill the remaining adapter parameters.
            Me.PKarteiTableAdapter.Insert(Patient_IDX, CDate(Now.ToShortDateString), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)
            ' Refilling makes the inserted row appear in the grid.
            Me.PKarteiTableAdapter.FillByPatientIDX(Me.DataSetPKartei.PKartei, Patient_IDX)
        End If
        ' A status of 0 or Abgebrochen keeps the pending-changes indicator on, because nothing was
        ' saved.
        If status = 0 Then
            showDataChangeStatus()
        End If
        If status = DBUpdateHandlerPKartei.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If
    End Sub

    ''' <summary>
    ''' Deleting does not remove the row; it writes "1" into Reserve_5 and shows the row struck
    ''' through in light coral, the same marker setDeleteStyle reads when the grid is bound.
    ''' </summary>
    Private Sub ToolStripButtonLoeschen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLoeschen.Click

        Dim activeRow As Integer
        activeRow = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        Try
            Dim row As DevComponents.DotNetBar.SuperGrid.GridRow = CType(SuperGridControl1.PrimaryGrid.Rows(activeRow), DevComponents.DotNetBar.SuperGrid.GridRow)
            tools.SuperGrid.setCellContent(SuperGridControl1, activeRow, "Reserve_5", "1")
            Dim _Font As New System.Drawing.Font("Arial", 8, FontStyle.Strikeout)
            row.CellStyles.Default.Font = _Font
            row.CellStyles.Default.TextColor = Color.LightCoral
        Catch ex As Exception
            ' Any exception while reading the active row or writing its cell is reported as having
            ' nothing to delete.
            UserMessage("Es ist kein Eintrag zum löschen vorhanden!", "Löschen fehlgeschlagen")
        End Try
    End Sub

    Private Sub PKarteiBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles PKarteiBindingNavigatorSaveItem.Click
        Dim status As DBUpdateHandlerPKartei.eUpdateResult
        Try
            ' If UpdateDatabase throws, status keeps the enum default of 0, which falls into the
            ' status = 0 branch below and leaves the change indicator on.
            status = Me.updateManager.UpdateDatabase()
        Catch ex As Exception
            logfile.log("FormPatienten:" & errorCodes.GetExecutingMethodName(ex) & "::", ex.ToString)
        End Try
        If status = DBUpdateHandlerPKartei.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If
        If status = 0 Then
            showDataChangeStatus()
        End If
        If status = DBUpdateHandlerPKartei.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If
        ' Refresh reloads the patient data first, then resets the indicator and the row dirty
        ' flags.
        If status = DBUpdateHandlerPKartei.eUpdateResult.Refresh Then
            reload()
            clearDataChangeStatus()
        End If

    End Sub
    Private Sub BestehendesDokumentAnhängenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BestehendesDokumentAnhängenToolStripMenuItem.Click
        Dim FileOpenDialog As New OpenFileDialog

        FileOpenDialog.Title = "Datei auswählen"
        FileOpenDialog.InitialDirectory = "C:\"
        FileOpenDialog.RestoreDirectory = True

        If FileOpenDialog.ShowDialog() = DialogResult.OK Then
            Dim filepath As String
            filepath = FileOpenDialog.FileName

            Dim dateiname() As String
            ' The bare file name must split at dots into exactly two parts: "befund.pdf" gives
            ' "befund" and "pdf" and is accepted, while "scan.2.pdf" (three parts) and "readme"
            ' (one part) are rejected.
            dateiname = FileNameWithoutPath(filepath).Split(".")

            If dateiname.Length <> 2 Then
                UserMessage("Kein gültiger Dateiname", "Fehler")
                Return
            End If

            Dim extension As String
            extension = dateiname(dateiname.Length - 1)

            Dim myFileName As String
            ' The copy is stored under a new GUID name with the lowercased extension, so
            ' "Scan.PDF" becomes a GUID followed by ".pdf", and names cannot clash in the BLOB
            ' folder.
            Dim newFileName As Guid = Guid.NewGuid()
            myFileName = newFileName.ToString & "." & extension.ToLower

            ' This check runs only after a file was chosen, and before anything is copied.
            If SuperGridControl1.ActiveRow Is Nothing Then
                UserMessage("Es ist kein Eintrag ausgewählt!", "Fehler")
                Return
            End If

            Dim path As Object = sql.SQL.GetBLOBPath
            ' No separator is added, so the file is written to the BLOB path text followed
            ' directly by the new name.
            System.IO.File.Copy(filepath, path + myFileName)

            ' Reserve_1 keeps the generated name, the link between the grid row and the copied
            ' file.
            tools.SuperGrid.setCellContent(SuperGridControl1, Me.SuperGridControl1.ActiveRow.Index, "Reserve_1", myFileName)

            ' Only jpg, pdf and rtf get an icon key in Reserve_3 and an image cell; other
            ' extensions, including "jpeg", are copied and linked without an icon.
            Select Case extension.ToLower
                Case "jpg"
                    tools.SuperGrid.setCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "Reserve_3", "file_extension_jpeg")
                    tools.SuperGrid.setCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "GridColumnBLOBImage", My.Resources.file_extension_jpeg)
                Case "pdf"
                    tools.SuperGrid.setCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "Reserve_3", "file_extension_pdf")
                    tools.SuperGrid.setCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "GridColumnBLOBImage", My.Resources.file_extension_pdf)

                Case "rtf"
                    tools.SuperGrid.setCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "Reserve_3", "file_extension_rtf")
                    tools.SuperGrid.setCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "GridColumnBLOBImage", My.Resources.file_extension_rtf)


                Case Else

            End Select

        End If

    End Sub


    Private Sub NeuesDokumentAnhängenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NeuesDokumentAnhängenToolStripMenuItem.Click
    End Sub

    Private Sub DokumentVonVorlageAnhängenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DokumentVonVorlageAnhängenToolStripMenuItem.Click

    End Sub
    Public Sub disableEdit() Implements ALGEForm.disableEdit

    End Sub

    Public Sub enableEdit() Implements ALGEForm.enableEdit

    End Sub

    Public Sub SetEdit() Implements ALGEForm.SetEdit

    End Sub
#Region "SuperGrid"

    ''' <summary>
    ''' Reads the combo-tree editor of the Reserve_2 column and appends a cell with that editor's
    ''' tree item text for index i to the given row.
    ''' </summary>
    Private Sub AddComboTreeData(panel As DevComponents.DotNetBar.SuperGrid.GridPanel, i As Integer, row As DevComponents.DotNetBar.SuperGrid.GridRow)

        Dim cont = TryCast(panel.Columns("Reserve_2").EditControl, MyComboTreeEditControl)
        row.Cells.Add(New DevComponents.DotNetBar.SuperGrid.GridCell(cont.GetTreeItemText(i)))
    End Sub

    ''' <summary>
    ''' Alternate row colours are set here directly and again through enableAlternate with the same
    ''' settings.
    ''' </summary>
    Public Sub setTableTextLength() Implements ALGEForm.setTableTextLength
        If My.Settings.Tabelle_Alternierend = True Then
            SuperGridControl1.PrimaryGrid.UseAlternateRowStyle = True
            SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color1 = My.Settings.Tabelle_Alternierend_Color
            SuperGridControl1.PrimaryGrid.DefaultVisualStyles.AlternateRowCellStyles.Default.Background.Color2 = My.Settings.Tabelle_Alternierend_Color
        End If
        tools.SuperGrid.enableMultiline(SuperGridControl1)
        tools.SuperGrid.enableRowCount(SuperGridControl1)
        tools.SuperGrid.enableFiltering(SuperGridControl1)
        tools.SuperGrid.enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)


        ' The Reserve_2 editor type is assigned before the loop below, which reads that column's
        ' EditControl for every row.
        SuperGridControl1.PrimaryGrid.Columns("Reserve_2").EditorType = GetType(Minezo.MyComboTreeEditControl)

        ' Only rows already present at this call are covered; rows added by a later fill are not
        ' processed here.
        For i As Integer = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim row As DevComponents.DotNetBar.SuperGrid.GridRow = SuperGridControl1.PrimaryGrid.Rows(i)

            AddComboTreeData(SuperGridControl1.PrimaryGrid, i, row)
        Next
    End Sub

#End Region
#Region "Data Changes"
    ''' <summary>
    ''' Coral background with txtChangesMade marks unsaved edits; clearDataChangeStatus undoes this.
    ''' </summary>
    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = System.Drawing.Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub
    ''' <summary>
    ''' Along with the green status, the grid rows are marked clean so the next save starts with no
    ''' pending changes.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = System.Drawing.Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    ''' <summary>
    ''' Edits made while isInInit is set, or with no active row, are ignored.
    ''' </summary>
    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        If isInInit = True Then
            Return
        End If
        If SuperGridControl1.ActiveRow Is Nothing Then
            Return
        End If
        showDataChangeStatus()

        Dim category As String
        ' The category is read from the active row, not from the cell named in the event, and is
        ' then used to restyle that row.
        category = CType(tools.SuperGrid.getCellContent(SuperGridControl1, SuperGridControl1.ActiveRow.Index, "Reserve_2"), String)
        setKategorieStyle(category, CType(SuperGridControl1.ActiveRow, DevComponents.DotNetBar.SuperGrid.GridRow))
    End Sub
#End Region
#End Region

End Class
