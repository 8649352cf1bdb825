' Handles drag and drop, double-click and one toolbar action on the form's SuperGrid, and styles
' its rows. A drag starts from the active row when the mouse moves after a press made outside an
' open cell editor. A drop is accepted only as text in the form source#category#content, where the
' source is "SuperGridControlBibliothek". That text fills the category and content cells of the
' row under the cursor, which is then marked changed and coloured. Double-clicking a filled
' attachment cell opens the stored file in the program Windows associates with it.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports DevComponents.DotNetBar
Imports System.ComponentModel
Imports DevComponents.AdvTree
Imports DevComponents.Editors
Imports sql
Imports Minezo.tools

Partial Public Class FormPKartei
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm


    ''' <summary>
    ''' Chooses the attachment column's icon resource from the stored type key. Keys other than the
    ''' three listed leave the cell as it is.
    ''' </summary>
    Private Function setBlobImage(ByVal blobImage As String, ByVal row As DevComponents.DotNetBar.SuperGrid.GridRow) As Integer
        Select Case blobImage
            Case "file_extension_pdf"
                tools.SuperGrid.setCellContent(SuperGridControl1, row.Index, "GridColumnBLOBImage", My.Resources.file_extension_pdf)

            Case "file_extension_rtf"
                tools.SuperGrid.setCellContent(SuperGridControl1, row.Index, "GridColumnBLOBImage", My.Resources.file_extension_rtf)

            Case "file_extension_jpeg"
                tools.SuperGrid.setCellContent(SuperGridControl1, row.Index, "GridColumnBLOBImage", My.Resources.file_extension_jpeg)


        End Select
    End Function

    ''' <summary>
    ''' Only the exact string "1" marks a row as deleted. All of that row's cells then get
    ''' strike-through Arial at the configured size, in light coral. Any other value leaves the row
    ''' style unchanged.
    ''' </summary>
    Private Sub setDeleteStyle(ByVal deleted As String, ByVal row As DevComponents.DotNetBar.SuperGrid.GridRow)
        If deleted = "1" Then
            Dim font As System.Drawing.Font
            font = New System.Drawing.Font("Arial", My.Settings.PKarteiSchriftgroesse, Drawing.FontStyle.Strikeout)
            row.CellStyles.Default.Font = font
            row.CellStyles.Default.TextColor = Color.LightCoral

        End If
    End Sub

    ''' <summary>
    ''' Colours the "Reserve_2" cell by matching the full "code, description" text, the same form
    ''' that MyComboTreeEditControl.GetTreeItemText builds. For example, "B, Befund" gives red text
    ''' and a red border of thickness 2. Text that matches none of the seven cases leaves the cell
    ''' style unchanged.
    ''' </summary>
    Sub setKategorieStyle(kategorie As String, row As GridRow)
        If kategorie = "K, ohne Kategorie" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.Black
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.Black)

            End With
        End If

        If kategorie = "A, Anamnese" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.DarkBlue
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.DarkBlue)

            End With
        End If

        If kategorie = "B, Befund" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.Red
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.Red)

            End With
        End If

        If kategorie = "TM, Therapie/Maßnahme" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.LightBlue
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.LightBlue)

            End With
        End If


        If kategorie = "R, Reaktion des Patienten" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.Green
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.Green)

            End With
        End If


        If kategorie = "D, Diagnose" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.Purple
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.Purple)

            End With
        End If

        If kategorie = "TZ, Therapieziel" Then
            With row.Cells("Reserve_2").CellStyles.Default
                .TextColor = Color.GreenYellow
                .BorderThickness = New Thickness(2)
                .BorderColor = New BorderColor(Color.GreenYellow)

            End With
        End If

    End Sub


    Private Sub SuperGridControl1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SuperGridControl1.DragDrop

        ' The payload is read as plain text. DragEnter lets only text through, but its content is
        ' checked further down.
        Dim x As String = e.Data.GetData(DataFormats.Text)

        Dim dgv = TryCast(sender, SuperGridControl)
        If dgv IsNot Nothing Then
            ' where did we drop?
            Dim where = dgv.PointToClient(New Point(e.X, e.Y))
            ' find out if we dropped it on a row/cell
            Dim element As GridElement = dgv.GetElementAt(where.X, where.Y)
            If TypeOf element Is GridCell Then
                Dim x_cell As GridCell = DirectCast(element, GridCell)
                Dim column_name As String = x_cell.GridColumn.PlainHeaderText
                Dim x_sender As SuperGridControl = DirectCast(sender, SuperGridControl)
                Dim sender_name As String = x_sender.Name

                '*** check auf Daten aus SuperGridControlBibliothek ***
                Const expectedDragSource As String = "SuperGridControlBibliothek"
                ' For example, "SuperGridControlBibliothek#B, Befund#Some text" splits into three
                ' parts: the source, the category and the content.
                Dim s_array As String() = x.Split(New Char() {"#"c})


                ' A payload with other than three parts, or from another source, shows the insert
                ' error label and changes nothing. A later valid drop hides the label again.
                If s_array Is Nothing Or s_array(0) <> expectedDragSource Or s_array.Count <> 3 Then
                    ToolStripStatusLabelEinfügefehler.Visible = True
                    Exit Sub
                Else
                    ToolStripStatusLabelEinfügefehler.Visible = False
                End If
                ' Both values go into the dropped-on row's "Reserve_2" and "Inhalt" cells,
                ' whichever column the cursor was over.
                x_cell.GridRow("Reserve_2").Value = s_array(1)
                x_cell.GridRow("Inhalt").Value = s_array(2)

                Dim editor As IGridCellEditControl
                x_cell.SetEditorDirty(editor)
                ' After the row is updated, the change status is refreshed and the category cell
                ' is recoloured with the same category text.
                showDataChangeStatus()
                setKategorieStyle(s_array(1), x_cell.GridRow)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Any text payload is offered as a copy. The check of source and format happens only on drop.
    ''' </summary>
    Private Sub SuperGridControl1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SuperGridControl1.DragEnter

        If e.Data.GetDataPresent(DataFormats.Text) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' A drag is armed only while no cell editor is open, so pressing inside an editor does not
    ''' start a drag.
    ''' </summary>
    Private Sub SuperGridControl1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SuperGridControl1.MouseDown


        If Me.SuperGridControl1.EditorActive = False Then
            MouseIsDown = True
        End If

    End Sub

    Private Sub SuperGridControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SuperGridControl1.MouseMove
        Dim m_oGrid = SuperGridControl1.PrimaryGrid
        Dim sDrag As String

        ' A drag needs both an active row and an armed press. The text sent is the value of the
        ' active row's fifth cell (index 4).
        If m_oGrid.ActiveRow Is Nothing = False AndAlso MouseIsDown = True Then
            Try
                Dim r = m_oGrid.ActiveRow.Index
                sDrag = CType(m_oGrid.Rows.Item(r), GridRow).Cells(4).Value

                SuperGridControl1.DoDragDrop(sDrag, DragDropEffects.Copy)
            Catch ex As Exception
                ' Failures while reading the cell or dragging are logged and not shown to the
                ' user.
                logfile.log(Me.ToString, ex.ToString)
            End Try
        End If

        ' Every mouse move clears the flag, so each press starts at most one DoDragDrop.
        MouseIsDown = False

    End Sub

    Private Sub SuperGridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuperGridControl1.DoubleClick

        Dim dgv = TryCast(sender, SuperGridControl)
        ' The event arguments are cast to MouseEventArgs to get the click position in grid
        ' coordinates.
        Dim x As Integer = CType(e, MouseEventArgs).X
        Dim y As Integer = CType(e, MouseEventArgs).Y

        If dgv IsNot Nothing Then
            Dim element As GridElement = dgv.GetElementAt(x, y)

            If TypeOf element Is GridPanel Then

                Try
                    Dim gridPanel = TryCast(element, GridPanel)
                    If gridPanel.ActiveRow Is Nothing = False Then


                        ' A file opens only from a non-empty cell in the attachment column.
                        ' "Reserve_3" holds the type key and "Reserve_1" holds the file name,
                        ' which is appended to the BLOB path from the database layer.
                        If gridPanel.ActiveCell.GridColumn.Name = "GridColumnBLOBImage" Then
                            If gridPanel.ActiveCell.Value Is Nothing = False Then
                                Dim row As Integer = CType(element, GridPanel).ActiveRow.Index
                                Dim extension As String = getCellContent(SuperGridControl1, row, "Reserve_3")
                                Dim file As String = getCellContent(SuperGridControl1, row, "Reserve_1")
                                Dim path As Object = sql.SQL.GetBLOBPath()


                                ' PDF and JPEG files go to Process.Start, which uses the program
                                ' Windows associates with them. An RTF key does nothing here.
                                Select Case extension
                                    Case "file_extension_pdf"
                                        Try
                                            Process.Start(path + file)
                                        Catch ex As Exception
                                            UserErr("Die datei konnte nicht geöffnet werden!" + vbNewLine + "Möglicherweise ist kein Standart Betrachtungsprogramm (Windows) regisitriert!", "Dateifehler")
                                        End Try
                                    Case "file_extension_rtf"

                                    Case "file_extension_jpeg"
                                        Try
                                            Process.Start(path + file)
                                        Catch ex As Exception
                                            UserErr("Die datei konnte nicht geöffnet werden!" + vbNewLine + "Möglicherweise ist kein Standart Betrachtungsprogramm (Windows) regisitriert!", "Dateifehler")
                                        End Try

                                End Select
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' Any exception in the lookup, for example a panel with no active cell, is
                    ' reported as a missing table row.
                    UserErr("Keine Tabellenzeile!", "Fehler")
                End Try
            End If
        End If

    End Sub

    Private Sub ToolStripButtonGeheZu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonGeheZu.Click

        ' The patient picker is shown modally. Only a valid result replaces Patient_IDX and
        ' reloads the form's data.
        FormPatientSelectOnly.ShowDialog()

        Dim ret = FormPatientSelectOnly.GetResult()
        If FormPatientSelectOnly.resultValid Then

            Patient_IDX = ret
            reload()
        End If

    End Sub

End Class
