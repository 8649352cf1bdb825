' Keeps a list of encrypted connection files in connections.txt, inside the folder typed into
' TextBoxX1, and shows it in a grid. Each line holds filename/description/flag; columns 0, 1 and 3
' hold those fields, column 2 a "verbinden" button and column 4 a test status. Clicking a row's
' button copies that file to cipherText.txt, makes it the single "+" row and rewrites
' connections.txt through saveFile. Button1 adds a connection after two dialogs. Button2 decrypts
' every file, pings its host and runs a test query.
Imports System.IO
Imports System.Net.NetworkInformation
Imports DevComponents.DotNetBar.SuperGrid
Imports DBConnector
Imports System.Security.Cryptography

Public Class Form1

    ''' <summary>
    ''' The grid is cleared first, so a missing file leaves it empty and returns False. For example,
    ''' "a.txt/Test/+" becomes the row a.txt, Test, verbinden, +, ??? and is colored green. A line
    ''' with fewer than three "/" fields raises IndexOutOfRangeException.
    ''' </summary>
    Private Function loadTableData() As Boolean
        Dim path As String = TextBoxX1.Text & "\connections.txt"
        Dim counter As Integer = 0

        SuperGridControl1.PrimaryGrid.Rows.Clear()
        If File.Exists(path) Then
            Using reader As New StreamReader(path)
            Do While reader.Peek() <> -1
                Dim CsvarrayOriginal As String() = reader.ReadLine().Split(New Char() {"/"c})
                SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow(New Object() {CsvarrayOriginal(0), CsvarrayOriginal(1), "verbinden", CsvarrayOriginal(2), "???"}))
                If CsvarrayOriginal(2) = "+" Then
                    tools.SuperGrid.setRowColor(SuperGridControl1, counter, Color.Green)
                Else
                    tools.SuperGrid.setRowColor(SuperGridControl1, counter, Color.Orange)
                End If
                ' counter matches the grid index of the row just added, because rows are appended
                ' in file order.
                counter = counter + 1
            Loop
            reader.Close()
            End Using
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The handler is attached once to the shared button editor of column 2, so the clicked row
        ' is found through the active row, not through sender.
        AddHandler CType(SuperGridControl1.PrimaryGrid.Columns(2).EditControl, GridButtonXEditControl).MouseClick, AddressOf Me.GridClick_Handler
    End Sub

    Private Sub TextBoxX1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX1.TextChanged
        ' This runs on every text change, so each keystroke in the folder box reloads the list.
        If (loadTableData()) Then
            SuperGridControl1.PrimaryGrid.Caption.Text = "Verfügbare Verbindungen"
        Else
            SuperGridControl1.PrimaryGrid.Caption.Text = "Keine Verbindungen gefunden"
        End If
    End Sub


    Private Sub GridClick_Handler(sender As Object, e As MouseEventArgs)
        Dim activeRowIdx As Integer
        activeRowIdx = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        Dim filename As String = tools.SuperGrid.getCellContent(SuperGridControl1, activeRowIdx, 0)
        Dim desc As String = tools.SuperGrid.getCellContent(SuperGridControl1, activeRowIdx, 1)

        'check for cipherText.txt
        ' File.Copy with overwrite replaces an existing active file, and leaves it in place if the
        ' copy fails.
        File.Copy(TextBoxX1.Text & "\" & filename, TextBoxX1.Text & "\cipherText.txt", True)
        ' All rows are reset to "-" and orange first, so afterwards only the clicked row carries
        ' "+".
        For counter = 0 To (SuperGridControl1.PrimaryGrid.Rows.Count - 1)
            tools.SuperGrid.setRowColor(SuperGridControl1, counter, Color.Orange)
            tools.SuperGrid.setCellContent(SuperGridControl1, counter, 3, "-")
        Next
        tools.SuperGrid.setCellContent(SuperGridControl1, activeRowIdx, 3, "+")
        tools.SuperGrid.setRowColor(SuperGridControl1, activeRowIdx, Color.Green)
        ' Writing the grid back makes the new active row survive a reload.
        saveFile()

    End Sub

    ''' <summary>
    ''' Writes every grid row in the same slash format loadTableData splits, replacing the whole
    ''' file. A description containing "/" would shift the fields when read back.
    ''' </summary>
    Private Sub saveFile()
        Dim path As String = TextBoxX1.Text & "\connections.txt"
        Dim counter As Integer = 0
        Dim writer As New StreamWriter(path)
        For counter = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            Dim filename As String = tools.SuperGrid.getCellContent(SuperGridControl1, counter, 0)
            Dim desc As String = tools.SuperGrid.getCellContent(SuperGridControl1, counter, 1)
            Dim act As String = tools.SuperGrid.getCellContent(SuperGridControl1, counter, 3)

            writer.WriteLine(filename & "/" & desc & "/" & act)

        Next
        writer.Close()
    End Sub


    'neue Verbindung 
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If (SuperValidator1.Validate()) Then
            FormNeueVerbindung.ShowDialog()
            ' A row is only added when the dialog reports OK. Its flag is "-", so it loads orange
            ' next time.
            If FormNeueVerbindung.OK Then
                Dim conForm As New DBConnector.Form2
                conForm.DefaultFile = FormNeueVerbindung.file
                conForm.ShowDialog()

                SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow(New Object() {FormNeueVerbindung.file, FormNeueVerbindung.name, "verbinden", "-", "???"}))
                saveFile()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes the second ";" segment of the decrypted string, keeps the text after "=", and cuts it
    ''' at "\" to get the host. For example, "A=x;Data Source=srv\inst" gives url "srv".
    ''' </summary>
    Private Function ping(c As String, ByRef url As String) As Boolean
        Dim connectionParam = c.Split(";"c)(1).Split("="c)(1).Split("\"c)
        url = connectionParam(0)

        Dim pingable As Boolean = False
        Try
            ' The timeout is 3000 ms. Ping errors of either caught type are turned into False.
            pingable = My.Computer.Network.Ping(connectionParam(0), 3000)
        Catch ex As InvalidOperationException
            Return False
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try

        If pingable Then
            Return True
        Else
            Return False
        End If
    End Function


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Cursor.Current = Cursors.WaitCursor

        For counter = 0 To (SuperGridControl1.PrimaryGrid.Rows.Count - 1)
            Dim filename As String = tools.SuperGrid.getCellContent(SuperGridControl1, counter, 0)
            ' Each row's file is read fresh, so files changed since loading are tested as they are
            ' now.
            Dim cipher As String = My.Computer.FileSystem.ReadAllText(TextBoxX1.Text & "\" & filename)
            Dim pwd As String = "YOUR_PASSWORD"
            Dim objSimple3Des As Simple3Des
            objSimple3Des = New Simple3Des(pwd)

            Try
                Dim c As String = objSimple3Des.DecryptData(cipher)

                Dim url As String = ""
                If ping(c, url) Then
                    'Test DB connection
                    'select some atomic value from database
                    Dim sql As String = "SELECT DB_Version FROM DB_Version"

                    'exec query
                    Dim conn As New DBConnector.Form2
                    Dim connectionError As Boolean = False
                    ' The query result is discarded; only the ByRef flag decides what goes into
                    ' column 4.
                    conn.runSelectAtomicSql(c, sql, connectionError)
                    If connectionError Then
                        tools.SuperGrid.setCellContent(SuperGridControl1, counter, 4, "OK")
                    Else
                        tools.SuperGrid.setCellContent(SuperGridControl1, counter, 4, "NOK")
                    End If
                Else
                    tools.SuperGrid.setCellContent(SuperGridControl1, counter, 4, "Ping failed")
                End If
            Catch ex As CryptographicException
                MsgBox("Die Verbindungszeichenfolge konnte nicht entschlüsselt werden!", MsgBoxStyle.OkOnly)
            End Try
        Next
        Cursor.Current = Cursors.Default
    End Sub
End Class
