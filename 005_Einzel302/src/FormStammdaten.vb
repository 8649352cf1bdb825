' Fills this form's master-data text boxes from the text file stamm.dat, one line per field.
' loadStaddatFile reads the file line by line and hands each line with its zero-based position to
' setStammDat, which picks the matching text box. The order of lines in the file therefore decides
' which field each value lands in.
Imports System.IO
Public Class FormStammdaten

    ''' <summary>
    ''' Maps a line position from 0 to 10 onto a text box; any other position matches no case and is
    ''' ignored, so extra lines change nothing.
    ''' </summary>
    Private Sub setStammDat(x As Int32, line As String)

        Select Case x
            Case 0
                TextBoxName1.Text = line
                Exit Select
            Case 1
                TextBoxXName2.Text = line
                Exit Select
            Case 2
                TextBoxXName3.Text = line
                Exit Select
            Case 3
                TextBoxXName4.Text = line
                Exit Select
            Case 4
                TextBoxXSteuernummer.Text = line
                Exit Select
            Case 5
                TextBoxXUSTBefreit.Text = line
                Exit Select
            Case 6
                TextBoxXSkonto.Text = line
                Exit Select
            Case 7
                TextBoxXZahlungsziel.Text = line
                Exit Select
            Case 8
                TextBoxXAbsender.Text = line
                Exit Select
            Case 9
                TextBoxXIKRechnungssteller.Text = line
                Exit Select
            Case 10
                TextBoxXLeistungsbereich.Text = line
                Exit Select
        End Select

    End Sub
    Public Sub loadStaddatFile()
        Dim zeile As String
        Dim i As Integer = 0
        Dim stammdat As New FileStream("stamm.dat", FileMode.OpenOrCreate, FileAccess.Read)
        Dim streamReader As New StreamReader(stammdat)
        streamReader.BaseStream.Seek(0, SeekOrigin.Begin)

        ' Peek returns -1 at end of stream, so every line is read; for example, the fifth line (i
        ' = 4) goes into TextBoxXSteuernummer.
        While streamReader.Peek() > -1

            zeile = streamReader.ReadLine()
            setStammDat(i, zeile)
            i += 1
        End While
        streamReader.Close()
        stammdat.Close()

    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub
End Class
