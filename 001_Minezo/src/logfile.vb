Imports System.IO
Imports System.Drawing


Public Module logfile
    ''' <summary>
    ''' Schreibt den Protkoll Eintrag in die Datenbank
    ''' </summary>
    ''' <remarks>Es wird kein Rückzugswert zurück gegeben</remarks>
    Private Sub LogIntoDB(ByVal msg As String, ByVal msg1 As String)
        Dim nowDate As Date = Date.Now
        Dim LogText As String = msg & "::" & msg1
        Dim Client As String = Environment.MachineName
        Dim sqlCMD As String
        If LogText.Length > 500 Then
            LogText = LogText.Substring(0, 500)
        End If
        If Client.Length > 50 Then
            Client = Client.Substring(0, 50)
        End If

        sqlCMD = "INSERT INTO [dbo].[LogFile]([Datum],[LogText],[Client])VALUES ( CONVERT(DATETIME,?, 120),?,?)"

        Try
            Using conn As New System.Data.OleDb.OleDbConnection, cmd As New System.Data.OleDb.OleDbCommand
                conn.ConnectionString = sql.SQL.getConnectionString("Minezo")
                cmd.Connection = conn
                conn.Open()
                cmd.CommandText = sqlCMD
                cmd.Parameters.AddWithValue("@Datum", nowDate.ToString("yyyy-MM-dd HH:mm:ss"))
                cmd.Parameters.AddWithValue("@LogText", LogText)
                cmd.Parameters.AddWithValue("@Client", Client)
                cmd.ExecuteNonQuery()
                conn.Close()
            End Using
        Catch ex As Exception
            ' Without a database connection the entry is only in the file, which log writes in any case.
        End Try
    End Sub

    ''' <summary>
    ''' Returns Nothing for an empty file and an empty string when the file cannot be read.
    ''' </summary>
    Public Function ReadLogFileLastLine() As String
        Dim fn As String = Jalnevan.APPDATA_PATH & "\protokoll.txt"
        Dim result As String = ""
        Try
            result = System.Linq.Enumerable.LastOrDefault(File.ReadLines(fn))
        Catch ex As Exception
            'open error
        End Try
        Return result
    End Function

    ''' <summary>
    ''' OpenOrCreate together with the seek to the end appends each line. All errors are swallowed,
    ''' so file logging never throws.
    ''' </summary>
    Private Sub LogIntoFile(ByVal msg As String, ByVal msg1 As String)
        Dim fn As String = Jalnevan.APPDATA_PATH & "\protokoll.txt"
        Try
            Dim fs As New FileStream(fn, FileMode.OpenOrCreate, FileAccess.Write, FileShare.Write)
            Dim sw As New StreamWriter(fs)
            sw.BaseStream.Seek(0, SeekOrigin.End)
            sw.WriteLine(Now & " " & msg & ", " & msg1)
            sw.Close()
            fs.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Protokollierung der Progamm Aktivitäten
    ''' </summary>
    ''' <param name="msg">Fehler Basis String</param>
    ''' <param name="msg1">Fehler Detail String</param>
    Public Sub log(ByVal msg As String, ByVal msg1 As String)
        If My.Settings.LogInDB = True Then
            LogIntoDB(msg, msg1)
        End If
        LogIntoFile(msg, msg1)

        If Not mainForm Is Nothing Then
            Try
                mainForm.RichTextBoxTxt.SelectionColor = Color.Red
                mainForm.RichTextBoxTxt.AppendText(Now & " " & msg)
                mainForm.RichTextBoxTxt.SelectionColor = Color.Black
                mainForm.RichTextBoxTxt.AppendText(", " & msg1 & vbCr)
                ' Moves the caret to the end so that ScrollToCaret brings the newest entry into
                ' view.
                mainForm.RichTextBoxTxt.SelectionStart = mainForm.RichTextBoxTxt.Text.Length
                mainForm.RichTextBoxTxt.ScrollToCaret()
            Catch ex As Exception
            End Try
        End If
    End Sub
End Module
