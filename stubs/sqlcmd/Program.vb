' Stands in for SQL Server's sqlcmd.exe (as 004_dbCreate and FormDBUpdate call it): runs the GO-separated batches of an -i
' script or a -Q query through the SQL Server stand-in (stubs/OleDb) and prints what sqlcmd prints.
Imports System.Data.OleDb
Imports System.IO
Imports System.Text.RegularExpressions

Module Program

    Private server As String
    Private out As TextWriter
    Private hadError As Boolean

    Function Main(args As String()) As Integer
        Dim user = "", pw = "", db = "", outFile As String = Nothing, query As String = Nothing, stopOnError = False
        Dim inputs As New List(Of String)
        server = "." : out = Console.Out : hadError = False
        Dim i = 0
        While i < args.Length
            Dim a = args(i)
            ' Only these letters and -b are read. Any other switch, such as -E or -v, is silently
            ' ignored, whereas sqlcmd acts on it. -q runs its query and exits here, whereas sqlcmd
            ' stays interactive after it.
            If a.Length >= 2 AndAlso (a(0) = "-"c OrElse a(0) = "/"c) AndAlso "UPSHdioQqvst".IndexOf(a(1)) >= 0 Then
                Dim v = a.Substring(2)
                If v = "" AndAlso i + 1 < args.Length Then i += 1 : v = args(i)
                Select Case a(1)
                    Case "U"c : user = v
                    Case "P"c : pw = v
                    Case "S"c : server = v
                    Case "d"c : db = v
                    Case "i"c : inputs.AddRange(v.Split(","c))
                    Case "o"c : outFile = v
                    Case "Q"c, "q"c : query = v
                End Select
            ElseIf a = "-b" Then
                stopOnError = True
            End If
            i += 1
        End While
        If outFile IsNot Nothing Then out = New StreamWriter(LocalPath(outFile)) With {.AutoFlush = True}
        Try
            ' Without -U an empty User ID is still passed, while sqlcmd uses a trusted Windows
            ' connection when no login is given.
            Dim conn As New OleDbConnection("Provider=SQLNCLI11;Data Source=" & server & ";User ID=" & user & ";Password=" & pw & If(db = "", "", ";Initial Catalog=" & db))
            Try
                conn.Open()
            Catch ex As OleDbException
                out.WriteLine("Sqlcmd: Error: Microsoft SQL Server Native Client 11.0 : " & ex.Message)
                Return 1
            End Try
            Dim scripts As New List(Of String)
            If query IsNot Nothing Then scripts.Add(query)
            For Each f In inputs
                Dim p = LocalPath(f.Trim())
                If Not File.Exists(p) Then
                    out.WriteLine("Sqlcmd: '" & f.Trim() & "': Invalid filename.")
                    Return 1
                End If
                scripts.Add(File.ReadAllText(p))
            Next
            For Each s In scripts
                For Each batch In Batches(s)
                    RunBatch(batch, conn)
                    If hadError AndAlso stopOnError Then Return 1
                Next
            Next
            conn.Close()
            Return 0
        Finally
            out.Flush()
            If outFile IsNot Nothing Then out.Close()
        End Try
    End Function

    ''' <summary>A path as the Windows callers write it (backslashes) that names a file here.</summary>
    Private Function LocalPath(p As String) As String
        If File.Exists(p) OrElse Path.DirectorySeparatorChar = "\"c Then Return p
        Return p.Replace("\"c, "/"c)
    End Function

    ''' <summary>The batches of a script: GO on a line of its own ends one (GO n runs it n times); sqlcmd's own : commands are skipped.</summary>
    Private Function Batches(script As String) As List(Of String)
        Dim res As New List(Of String)
        Dim cur As New List(Of String)
        For Each line In script.Replace(vbCrLf, vbLf).Split(ChrW(10))
            Dim m = Regex.Match(line, "^\s*GO(?:\s+(\d+))?\s*(?:--.*)?$", RegexOptions.IgnoreCase)
            If m.Success Then
                Dim n = If(m.Groups(1).Success, Integer.Parse(m.Groups(1).Value), 1)
                For k = 1 To n : res.Add(String.Join(vbLf, cur)) : Next
                cur.Clear()
            ElseIf line.TrimStart().StartsWith(":") Then
                cur.Add("")
            Else
                cur.Add(line)
            End If
        Next
        res.Add(String.Join(vbLf, cur))
        Return res.Where(Function(b) b.Trim() <> "").ToList()
    End Function

    Private Sub RunBatch(batch As String, conn As OleDbConnection)
        For Each st In TSql.Split(TSql.Tokenize(batch))
            Dim first = st.First(Function(t) t.Sig)
            Dim line = batch.Substring(0, first.Pos).Count(Function(c) c = ChrW(10)) + 1
            Dim before = conn.Database
            Try
                Dim cmd As New OleDbCommand(TSql.Emit(st), conn)
                Dim r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    PrintRows(r)
                ElseIf r.RecordsAffected >= 0 Then
                    out.WriteLine()
                    out.WriteLine("(" & r.RecordsAffected & " rows affected)")
                End If
                r.Close()
                If conn.Database <> before OrElse first.Is_("USE") Then out.WriteLine("Changed database context to '" & conn.Database & "'.")
            Catch ex As OleDbException
                hadError = True
                ' Severity is fixed at 14 for error 2627 and 16 for all others, and State at 1,
                ' where SQL Server reports each error's own values.
                out.WriteLine("Msg " & ex.Number & ", Level " & If(ex.Number = 2627, 14, 16) & ", State 1, Server " & server & ", Line " & line)
                out.WriteLine(ex.Message)
                ' a constraint violation ends only its statement; other errors end the batch
                If ex.Number <> 2627 AndAlso ex.Number <> 515 AndAlso ex.Number <> 547 Then Exit For
            End Try
        Next
    End Sub

    Private Sub PrintRows(r As OleDbDataReader)
        Dim rows As New List(Of String())
        While r.Read()
            Dim v(r.FieldCount - 1) As String
            For k = 0 To r.FieldCount - 1
                Dim x = r.GetValue(k)
                If TypeOf x Is Boolean Then x = If(CBool(x), 1, 0)
                If TypeOf x Is DateTime Then x = CDate(x).ToString("yyyy-MM-dd HH:mm:ss.fff")
                v(k) = If(r.IsDBNull(k), "NULL", Convert.ToString(x, Globalization.CultureInfo.InvariantCulture))
            Next
            rows.Add(v)
        End While
        Dim w(r.FieldCount - 1) As Integer
        For k = 0 To r.FieldCount - 1
            Dim c = k
            ' Each column is as wide as its longest value or its name, whereas sqlcmd pads to the
            ' column's declared display width.
            w(k) = Math.Max(r.GetName(k).Length, rows.Select(Function(x) x(c).Length).DefaultIfEmpty(0).Max())
        Next
        out.WriteLine(String.Join(" ", Enumerable.Range(0, w.Length).Select(Function(k) r.GetName(k).PadRight(w(k)))))
        out.WriteLine(String.Join(" ", w.Select(Function(n) New String("-"c, n))))
        For Each v In rows
            out.WriteLine(String.Join(" ", Enumerable.Range(0, w.Length).Select(Function(k) v(k).PadRight(w(k)))))
        Next
        out.WriteLine()
        out.WriteLine("(" & rows.Count & " rows affected)")
    End Sub
End Module
