' Exports rows of a SuperGrid to a delimited text file encoded as ISO-8859-1. The caller must hand
' over the grid through SetGrid before the export button is used. The click handler validates the
' form, then runs either the selected-row or the whole-grid export. Both exports open the file via
' openFile, write an optional header line and then one line per row, and close the file. The
' stream and writer live in fields between openFile and closeFile.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports System.IO
Imports System.Text

Public Class FormExport
    Inherits Office2007Form

    ''' <summary>
    ''' Stays Nothing until SetGrid is called, yet both export methods dereference it.
    ''' </summary>
    Private grid As SuperGridControl
    Private outputFileStream As FileStream
    Private outputWriter As StreamWriter

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetGrid(g As SuperGridControl)
        grid = g
    End Sub

    Private Sub UserErr(s1 As String, s2 As String)
        MessageBoxEx.Show(s1, s2,
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Error)
    End Sub

    Private Sub UserMsg(s1 As String, s2 As String)
        MessageBoxEx.Show(s1, s2,
                          MessageBoxButtons.OK,
                          MessageBoxIcon.Information)
    End Sub

    Private Function openFile(path As String, file As String) As Boolean
        Try
            Dim enc As Encoding = Encoding.GetEncoding("ISO-8859-1")
            ' The folder and file name are joined with a backslash, so "C:\out" and "a.csv" give
            ' "C:\out\a.csv". FileMode.Create overwrites any existing file, and any exception
            ' makes the function return False.
            outputFileStream = New FileStream(path + "\" + file, FileMode.Create, FileAccess.Write)
            outputWriter = New StreamWriter(outputFileStream, enc)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    Private Sub closeFile()
        ' Closing the writer first flushes its buffered text into the stream before the stream
        ' itself is closed.
        outputWriter.Close()
        outputFileStream.Close()
    End Sub

    Private Sub writeLine(line As String)
        outputWriter.WriteLine(line)
    End Sub

    Private Sub exportSelected()
        Dim r As Integer
        Dim c As Integer
        Dim l As String = ""

        Dim sel = grid.GetSelectedRows
        If sel.Count > 0 Then
            If openFile(TextBoxXPath.Text, TextBoxXFile.Text) Then
                ' Header texts come from the cells of the first selected row, so they line up
                ' column for column with the data lines.
                If CheckBoxHeader.Checked Then
                    Dim row As GridRow = sel(0)
                    For c = 0 To row.Cells.Count - 1
                        l &= row.Cells(c).GridColumn.HeaderText
                        ' A separator goes only between cells: cells A, B, C with ";" give
                        ' "A;B;C", with no trailing separator.
                        If c < row.Cells.Count - 1 Then
                            l &= TextBoxXTrennzeichen.Text
                        End If
                    Next
                    writeLine(l)
                End If

                For r = 0 To sel.Count - 1
                    l = ""
                    Dim row As GridRow = sel(r)
                    For c = 0 To row.Cells.Count - 1
                        Dim cell As GridCell = row.Cells(c)
                        ' Convert.ToString turns a Nothing value into an empty string, so an empty
                        ' cell leaves two separators side by side.
                        l &= Convert.ToString(cell.Value)
                        If c < row.Cells.Count - 1 Then
                            l &= TextBoxXTrennzeichen.Text
                        End If
                    Next
                    writeLine(l)
                Next
                closeFile()
                UserMsg("Die Daten wurden erfolgreich exportiert", "Datenexport beendet")
            Else
                UserErr("Fehler beim Öffnen der Datei", "Dateifehler")
            End If
        Else
            UserErr("Sie haben keine Datensätze markiert", "Hinweis")
        End If
    End Sub

    Private Sub exportAll()
        Dim r As Integer
        Dim c As Integer
        Dim l As String = ""

        ' Only the rows in PrimaryGrid.Rows are written, whether or not they are selected.
        Dim sel As GridContainer = grid.PrimaryGrid
        If sel.Rows.Count > 0 Then
            If openFile(TextBoxXPath.Text, TextBoxXFile.Text) Then
                ' Builds the header the same way as exportSelected, using the first row of the
                ' grid.
                If CheckBoxHeader.Checked Then
                    Dim row As GridRow = sel.Rows(0)
                    For c = 0 To row.Cells.Count - 1
                        l &= row.Cells(c).GridColumn.HeaderText
                        If c < row.Cells.Count - 1 Then
                            l &= TextBoxXTrennzeichen.Text
                        End If
                    Next
                    writeLine(l)
                End If

                For r = 0 To sel.Rows.Count - 1
                    l = ""
                    Dim row As GridRow = sel.Rows(r)
                    For c = 0 To row.Cells.Count - 1
                        Dim cell As GridCell = row.Cells(c)
                        l &= Convert.ToString(cell.Value)
                        If c < row.Cells.Count - 1 Then
                            l &= TextBoxXTrennzeichen.Text
                        End If
                    Next
                    writeLine(l)
                Next
                closeFile()
                UserMsg("Die Daten wurden erfolgreich exportiert", "Datenexport beendet")
            Else
                UserErr("Fehler beim Öffnen der Datei", "Dateifehler")
            End If
        Else
            UserErr("Die Tabelle enthält keine Daten", "Hinweis")
        End If
    End Sub

    Private Sub ButtonXExport_Click(sender As Object, e As EventArgs) Handles ButtonXExport.Click
        ' When validation fails the form stays open. Otherwise it closes after the export attempt,
        ' even when an error message reported no rows or a file failure.
        If SuperValidator1.Validate = True Then
            If CheckBoxSelectedOnly.Checked Then
                exportSelected()
            Else
                exportAll()
            End If
            Me.Close()
        End If
    End Sub

    Private Sub TextBoxXPath_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXPath.ButtonCustomClick
        ' Only fills the path box; the file name is still taken separately from TextBoxXFile.
        Dim fbd As New FolderBrowserDialog()
        fbd.ShowNewFolderButton = True
        If fbd.ShowDialog() = DialogResult.OK Then
            TextBoxXPath.Text = fbd.SelectedPath
        End If
    End Sub

    Private Sub FormExport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Runs on every close, whether it was triggered by export or cancel.
        My.Settings.Save()
    End Sub

    Private Sub FormExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub ButtonXAbbruch_Click(sender As Object, e As EventArgs) Handles ButtonXAbbruch.Click
        Me.Close()
    End Sub

End Class
