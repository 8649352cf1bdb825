' Stands in for SQL Server and its OLE DB provider (SQLNCLI11): reads the T-SQL that the program sends and writes it in
' SQLite's dialect (names, TOP, CONVERT, GETDATE, ISNULL, @@IDENTITY, bits, dates, the DDL forms), statement by statement.
Imports System.Globalization
Imports System.Text

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Turns T-SQL batches into SQLite statements. Tokenize cuts the text into tokens, Split groups
    ''' them into statements, and Translate either marks a statement for the caller to handle itself
    ''' (USE, CREATE or DROP DATABASE, IF blocks, failures, ignored statements) or produces SQL
    ''' through Rewrite, which fixes names, functions, TOP and hints. CreateTable, AlterTable and
    ''' CreateIndex rebuild the DDL forms. ISchema supplies the column types that FixLiterals needs
    ''' to turn text literals into bits and stored dates.
    ''' </summary>
    Friend Enum TokKind
        Space
        Comment
        Str
        Ident
        Word
        Num
        Param
        Punct
    End Enum

    Friend Class Tok
        Public Kind As TokKind
        Public Text As String
        Public Pos As Integer
        Public Sub New(k As TokKind, t As String, Optional p As Integer = 0)
            Kind = k : Text = t : Pos = p
        End Sub
        ''' <summary>Name without [ ] or " ", for names; the unescaped content, for strings.</summary>
        Public ReadOnly Property Name As String
            Get
                Select Case Kind
                    Case TokKind.Ident
                        Dim q = Text(0)
                        Return Text.Substring(1, Text.Length - 2).Replace(If(q = "["c, "]]", """"""), If(q = "["c, "]", """"))
                    Case TokKind.Str
                        Dim s = If(Text(0) = "'"c, Text, Text.Substring(1))
                        Return s.Substring(1, s.Length - 2).Replace("''", "'")
                End Select
                Return Text
            End Get
        End Property
        Public Function Is_(w As String) As Boolean
            Return (Kind = TokKind.Word OrElse Kind = TokKind.Punct) AndAlso String.Equals(Text, w, StringComparison.OrdinalIgnoreCase)
        End Function
        Public ReadOnly Property IsName As Boolean
            Get
                Return Kind = TokKind.Ident OrElse Kind = TokKind.Word
            End Get
        End Property
        Public ReadOnly Property Sig As Boolean
            Get
                Return Kind <> TokKind.Space AndAlso Kind <> TokKind.Comment
            End Get
        End Property
    End Class

    Friend Enum StmtKind
        Sql
        Ignore
        Use
        CreateDb
        DropDb
        SetDefault
        IfBlock
        Fail
    End Enum

    ''' <summary>One statement as SQLite is to run it, or what the stand-in itself does instead.</summary>
    Friend Class Stmt
        Public Kind As StmtKind = StmtKind.Sql
        Public Sql As String
        Public Name As String
        Public Column As String
        Public Returns As Boolean
        Public Number As Integer
        Public Cond As List(Of Tok)
        Public Body As List(Of Tok)
        Public Attach As New List(Of String)
    End Class

    ''' <summary>What the translation needs to know of the open database.</summary>
    Friend Interface ISchema
        ReadOnly Property IsMaster As Boolean
        ''' <summary>"B" bit, "D" date/time, "" other, Nothing unknown.</summary>
        Function ColType(table As String, column As String) As String
        Function Columns(table As String) As List(Of String)
    End Interface

    Friend Module TSql
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Private ReadOnly StartWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER", "SET", "USE", "EXEC", "EXECUTE", "DECLARE",
            "PRINT", "GRANT", "DENY", "REVOKE", "TRUNCATE", "BEGIN", "COMMIT", "ROLLBACK", "IF", "DBCC", "CHECKPOINT", "MERGE"}
        Private ReadOnly DateTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "datetime", "date", "smalldatetime", "datetime2", "datetimeoffset"}
        Private ReadOnly DateFormats As String() = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm",
            "yyyy-MM-dd", "yyyyMMdd", "yyyyMMdd HH:mm:ss.FFF", "d.M.yyyy H:mm:ss.FFF", "d.M.yyyy H:mm", "d.M.yyyy", "d.M.yy",
            "d/M/yyyy H:mm:ss.FFF", "d/M/yyyy H:mm", "d/M/yyyy"}

        ''' <summary>The one text form in which dates are stored and compared.</summary>
        Public Function DbDate(d As DateTime) As String
            Return d.ToString(If(d.Millisecond = 0, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.fff"), Inv)
        End Function

        ''' <summary>A date text as SQL Server (German login, dmy) reads it, in the stored form; Nothing when it is none.</summary>
        Public Function ParseDate(s As String) As String
            Dim d As DateTime
            If DateTime.TryParseExact(s.Trim(), DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, d) Then Return DbDate(d)
            Return Nothing
        End Function

        Public Function Tokenize(sql As String) As List(Of Tok)
            Dim r As New List(Of Tok)
            Dim i = 0, n = sql.Length
            While i < n
                Dim c = sql(i), st = i
                Dim nx = If(i + 1 < n, sql(i + 1), ChrW(0))
                Dim k As TokKind
                If Char.IsWhiteSpace(c) Then
                    While i < n AndAlso Char.IsWhiteSpace(sql(i)) : i += 1 : End While
                    k = TokKind.Space
                ElseIf c = "-"c AndAlso nx = "-"c Then
                    While i < n AndAlso sql(i) <> ChrW(10) : i += 1 : End While
                    k = TokKind.Comment
                ElseIf c = "/"c AndAlso nx = "*"c Then
                    Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                    i = If(e < 0, n, e + 2)
                    k = TokKind.Comment
                ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                    i += If(c = "'"c, 1, 2)
                    While i < n
                        If sql(i) = "'"c Then
                            If i + 1 < n AndAlso sql(i + 1) = "'"c Then i += 2 Else i += 1 : Exit While
                        Else
                            i += 1
                        End If
                    End While
                    k = TokKind.Str
                ElseIf c = "["c OrElse c = """"c Then
                    Dim q = If(c = "["c, "]"c, """"c)
                    i += 1
                    While i < n
                        If sql(i) = q Then
                            If i + 1 < n AndAlso sql(i + 1) = q Then i += 2 Else i += 1 : Exit While
                        Else
                            i += 1
                        End If
                    End While
                    k = TokKind.Ident
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                    If c = "0"c AndAlso (nx = "x"c OrElse nx = "X"c) Then
                        i += 2
                        While i < n AndAlso Uri.IsHexDigit(sql(i)) : i += 1 : End While
                    Else
                        While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c) : i += 1 : End While
                        If i + 1 < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) AndAlso
                            (Char.IsDigit(sql(i + 1)) OrElse ((sql(i + 1) = "-"c OrElse sql(i + 1) = "+"c) AndAlso i + 2 < n AndAlso Char.IsDigit(sql(i + 2)))) Then
                            i += 2
                            While i < n AndAlso Char.IsDigit(sql(i)) : i += 1 : End While
                        End If
                    End If
                    k = TokKind.Num
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                    i += 1
                    While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".IndexOf(sql(i)) >= 0) : i += 1 : End While
                    k = TokKind.Word
                ElseIf c = "?"c Then
                    i += 1 : k = TokKind.Param
                Else
                    i += If(Array.IndexOf({"<=", ">=", "<>", "!=", "!<", "!>", "||"}, c & nx) >= 0, 2, 1)
                    k = TokKind.Punct
                End If
                r.Add(New Tok(k, sql.Substring(st, i - st), st))
            End While
            Return r
        End Function

        ''' <summary>Joins tokens; a number glued to a word (SQL Server reads "6WHERE" as "6 WHERE") gets its space.</summary>
        Public Function Emit(toks As IEnumerable(Of Tok)) As String
            Dim sb As New StringBuilder
            Dim prev As Tok = Nothing
            For Each t In toks
                If prev IsNot Nothing AndAlso (prev.Kind = TokKind.Num OrElse prev.Kind = TokKind.Word) AndAlso
                    (t.Kind = TokKind.Num OrElse t.Kind = TokKind.Word) Then sb.Append(" "c)
                sb.Append(t.Text)
                prev = t
            Next
            Return sb.ToString()
        End Function

        Private Function NextSig(t As List(Of Tok), i As Integer) As Integer
            i += 1
            While i < t.Count AndAlso Not t(i).Sig : i += 1 : End While
            Return i
        End Function

        Private Function At(t As List(Of Tok), i As Integer) As Tok
            Return If(i >= 0 AndAlso i < t.Count, t(i), New Tok(TokKind.Space, ""))
        End Function

        ''' <summary>Splits a batch into statements as SQL Server does without semicolons; an IF keeps its body.</summary>
        Public Function Split(toks As List(Of Tok)) As List(Of List(Of Tok))
            Dim res As New List(Of List(Of Tok))
            Dim cur As New List(Of Tok)
            Dim lead As String = Nothing, first As String = Nothing
            Dim depth = 0, block = 0, cases = 0
            Dim prev As Tok = Nothing
            Dim mainSeen = False, setSeen = False, ifBody = False
            Dim flush = Sub()
                            If cur.Exists(Function(x) x.Sig) Then res.Add(cur)
                            cur = New List(Of Tok) : lead = Nothing : first = Nothing : prev = Nothing
                            mainSeen = False : setSeen = False : ifBody = False : block = 0 : depth = 0 : cases = 0
                        End Sub
            For i = 0 To toks.Count - 1
                Dim t = toks(i)
                If Not t.Sig Then cur.Add(t) : Continue For
                Dim w = If(t.Kind = TokKind.Word, t.Text.ToUpperInvariant(), Nothing)
                If t.Text = ";" AndAlso depth = 0 AndAlso block = 0 Then flush() : Continue For
                If w IsNot Nothing AndAlso depth = 0 AndAlso block = 0 AndAlso StartWords.Contains(w) Then
                    Dim pw = If(prev IsNot Nothing, prev.Text.ToUpperInvariant(), "")
                    Dim isNew As Boolean
                    If lead Is Nothing Then
                        isNew = False
                    ElseIf first = "IF" AndAlso Not ifBody Then
                        isNew = False : ifBody = True : lead = w : mainSeen = False : setSeen = False
                        If w = "BEGIN" AndAlso Not At(toks, NextSig(toks, i)).Text.ToUpperInvariant().StartsWith("TRAN") Then block = 1 : cur.Add(t) : prev = t : Continue For
                    ElseIf lead = "GRANT" OrElse lead = "DENY" OrElse lead = "REVOKE" Then
                        isNew = False
                    ElseIf lead = "SET" OrElse lead = "USE" Then
                        isNew = True
                    Else
                        Select Case w
                            Case "SELECT"
                                isNew = Not ({"UNION", "ALL", "EXCEPT", "INTERSECT"}.Contains(pw) OrElse
                                    (Not mainSeen AndAlso (lead = "INSERT" OrElse lead = "WITH" OrElse (pw = "AS" AndAlso (lead = "CREATE" OrElse lead = "ALTER")))))
                            Case "SET"
                                isNew = Not ((lead = "UPDATE" AndAlso Not setSeen) OrElse lead = "ALTER" OrElse lead = "MERGE" OrElse pw = "DELETE" OrElse pw = "UPDATE")
                            Case "UPDATE", "DELETE", "INSERT"
                                isNew = pw <> "ON" AndAlso pw <> "FOR" AndAlso pw <> "OF" AndAlso pw <> ","
                            Case Else
                                isNew = True
                        End Select
                    End If
                    If isNew Then flush()
                    If lead Is Nothing Then lead = w : first = w
                    If w = "SELECT" Then mainSeen = True
                    If w = "SET" Then setSeen = True
                ElseIf lead Is Nothing Then
                    lead = If(w, t.Text) : first = lead
                End If
                If w = "VALUES" AndAlso depth = 0 Then mainSeen = True
                If t.Text = "(" Then depth += 1
                If t.Text = ")" Then depth -= 1
                If w = "CASE" Then cases += 1
                If block > 0 AndAlso w = "BEGIN" AndAlso Not At(toks, NextSig(toks, i)).Text.ToUpperInvariant().StartsWith("TRAN") Then block += 1
                If w = "END" Then
                    If cases > 0 Then
                        cases -= 1
                    ElseIf block > 0 Then
                        block -= 1
                        If block = 0 Then cur.Add(t) : flush() : Continue For
                    End If
                End If
                cur.Add(t)
                prev = t
            Next
            flush()
            Return res
        End Function

        ''' <summary>The significant tokens of a statement.</summary>
        Private Function SigOnly(t As List(Of Tok)) As List(Of Tok)
            Return t.Where(Function(x) x.Sig).ToList()
        End Function

        ''' <summary>Translates one statement (tokens from Split) for SQLite.</summary>
        Public Function Translate(stmt As List(Of Tok), db As ISchema) As Stmt
            Dim s = SigOnly(stmt)
            Dim r As New Stmt
            Dim w0 = s(0).Text.ToUpperInvariant()
            Dim w1 = If(s.Count > 1, s(1).Text.ToUpperInvariant(), "")
            Select Case w0
                Case "SET"
                    ' SET options other than variable assignments, such as NOCOUNT or DATEFORMAT,
                    ' are dropped here, while SQL Server applies them to the session.
                    If Not w1.StartsWith("@") Then r.Kind = StmtKind.Ignore : Return r
                Case "USE"
                    r.Kind = StmtKind.Use : r.Name = s(1).Name : Return r
                Case "PRINT", "GRANT", "DENY", "REVOKE", "DBCC", "CHECKPOINT"
                    ' These statements do nothing here; SQL Server runs them, and PRINT, for
                    ' example, sends its message to the client.
                    r.Kind = StmtKind.Ignore : Return r
                Case "EXEC", "EXECUTE"
                    Dim proc = s.Skip(1).TakeWhile(Function(x) (x.IsName AndAlso Not x.Text.StartsWith("@")) OrElse x.Text = ".").LastOrDefault()
                    r.Kind = StmtKind.Ignore
                    ' A procedure whose name starts with sp_ is accepted and does nothing, while
                    ' SQL Server runs it; any other procedure fails with error 2812 even if it
                    ' exists.
                    If proc Is Nothing OrElse Not proc.Name.StartsWith("sp_", StringComparison.OrdinalIgnoreCase) Then
                        r.Kind = StmtKind.Fail : r.Number = 2812
                        r.Sql = "Could not find stored procedure '" & If(proc Is Nothing, "", proc.Name) & "'."
                    End If
                    Return r
                Case "IF"
                    Dim c0 = stmt.IndexOf(s(1)), bodyAt = c0, d = 0
                    While bodyAt < stmt.Count
                        Dim x = stmt(bodyAt)
                        If x.Text = "(" Then d += 1
                        If x.Text = ")" Then d -= 1
                        If d = 0 AndAlso x.Kind = TokKind.Word AndAlso StartWords.Contains(x.Text) Then Exit While
                        bodyAt += 1
                    End While
                    r.Kind = StmtKind.IfBlock
                    r.Cond = stmt.GetRange(c0, bodyAt - c0)
                    Dim body = stmt.GetRange(bodyAt, stmt.Count - bodyAt)
                    If body(0).Is_("BEGIN") Then
                        Dim e = body.FindLastIndex(Function(x) x.Is_("END"))
                        body = body.GetRange(1, e - 1)
                    End If
                    r.Body = body
                    Return r
                Case "BEGIN", "COMMIT", "ROLLBACK"
                    If w0 = "BEGIN" AndAlso Not w1.StartsWith("TRAN") Then r.Kind = StmtKind.Ignore
                    r.Sql = w0 : Return r
                Case "TRUNCATE"
                    ' TRUNCATE becomes a plain DELETE, so an identity column keeps counting from
                    ' its last value, whereas SQL Server's TRUNCATE TABLE resets the identity
                    ' seed.
                    r.Sql = "DELETE FROM " & Emit(Rewrite(s.Skip(2).ToList(), db, r)) : Return r
                Case "ALTER"
                    If w1 = "DATABASE" OrElse w1 = "AUTHORIZATION" OrElse w1 = "ROLE" OrElse w1 = "USER" OrElse w1 = "LOGIN" Then r.Kind = StmtKind.Ignore : Return r
                    If w1 = "TABLE" Then Return AlterTable(s, db)
                Case "CREATE", "DROP"
                    Dim kw = s.Skip(1).First(Function(x) Not {"UNIQUE", "CLUSTERED", "NONCLUSTERED", "OR"}.Contains(x.Text.ToUpperInvariant())).Text.ToUpperInvariant()
                    Select Case kw
                        Case "DATABASE"
                            Dim nameTok = s(If(s(2).Is_("IF"), 4, 2))
                            r.Kind = If(w0 = "CREATE", StmtKind.CreateDb, StmtKind.DropDb) : r.Name = nameTok.Name : Return r
                        Case "USER", "LOGIN", "ROLE", "SCHEMA"
                            r.Kind = StmtKind.Ignore : Return r
                        Case "TABLE"
                            If w0 = "CREATE" Then Return CreateTable(s, db)
                        Case "INDEX"
                            If w0 = "CREATE" Then r.Sql = CreateIndex(s, db) : Return r
                            Dim onAt = s.FindIndex(Function(x) x.Is_("ON"))
                            r.Sql = Emit(Rewrite(If(onAt > 0, s.Take(onAt).ToList(), s), db, r)) : Return r
                    End Select
            End Select
            Dim toks = Rewrite(stmt, db, r)
            ' INSERT [T] ... and DELETE [T] WHERE ... : SQLite wants INTO and FROM
            If (w0 = "INSERT" AndAlso w1 <> "INTO") OrElse (w0 = "DELETE" AndAlso w1 <> "FROM") Then toks.Insert(toks.IndexOf(s(0)) + 1, Raw(If(w0 = "INSERT", " INTO", " FROM")))
            r.Returns = w0 = "SELECT" OrElse w0 = "WITH"
            r.Sql = Emit(toks).Trim()
            Return r
        End Function

        Private Function Depth(stmt As List(Of Tok), upTo As Tok) As Integer
            Dim d = 0
            For Each t In stmt
                If t Is upTo Then Return d
                If t.Text = "(" Then d += 1
                If t.Text = ")" Then d -= 1
            Next
            Return d
        End Function

        Private Function Raw(text As String) As Tok
            Return New Tok(TokKind.Punct, text)
        End Function

        Private Function Q(name As String) As String
            Return "[" & name.Replace("]", "]]") & "]"
        End Function

        Private Function Lit(text As String) As String
            Return "'" & text.Replace("'", "''") & "'"
        End Function

        ''' <summary>Rewrites a DML statement or an expression: names, TOP, CONVERT/CAST to dates, functions, bits and dates by column.</summary>
        Public Function Rewrite(src As List(Of Tok), db As ISchema, r As Stmt) As List(Of Tok)
            Dim t As New List(Of Tok)
            Dim i = 0
            ' names: [DB].[dbo].[T], DB..T, [dbo].[T], sys.tables, INFORMATION_SCHEMA.TABLES, OBJECT_ID('...')
            While i < src.Count
                Dim a = src(i)
                Dim j1 = NextSig(src, i), j2 = NextSig(src, j1), j3 = NextSig(src, j2), j4 = NextSig(src, j3)
                If a.IsName AndAlso At(src, j1).Text = "." AndAlso (i = 0 OrElse Not At(t, t.Count - 1).Text = ".") Then
                    Dim b = At(src, j2)
                    If b.IsName AndAlso b.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso At(src, j3).Text = "." AndAlso At(src, j4).IsName Then
                        AddName(t, a.Name, src(j4), db, r) : i = j4 + 1 : Continue While
                    ElseIf b.Text = "." AndAlso At(src, j3).IsName Then
                        AddName(t, a.Name, src(j3), db, r) : i = j3 + 1 : Continue While
                    ElseIf a.Name.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso b.IsName Then
                        t.Add(b) : i = j2 + 1 : Continue While
                    ElseIf b.IsName AndAlso (a.Name.Equals("sys", StringComparison.OrdinalIgnoreCase) OrElse a.Name.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)) Then
                        Dim v = Catalog(a.Name & "." & b.Name)
                        If v IsNot Nothing Then t.Add(Raw(v)) : i = j2 + 1 : Continue While
                    End If
                End If
                If a.Is_("OBJECT_ID") AndAlso At(src, j1).Text = "(" AndAlso At(src, j2).Kind = TokKind.Str Then
                    Dim nm = SigOnly(Tokenize(src(j2).Name)).LastOrDefault()
                    t.Add(Raw("(SELECT name FROM sqlite_master WHERE name = " & Lit(If(nm Is Nothing, "", nm.Name)) & " COLLATE NOCASE)"))
                    i = NextSig(src, j2) + 1 : Continue While
                End If
                t.Add(a) : i += 1
            End While
            ' functions, literals, hints
            Dim o As New List(Of Tok)
            i = 0
            While i < t.Count
                Dim a = t(i)
                Dim j1 = NextSig(t, i)
                Dim up = If(a.Kind = TokKind.Word, a.Text.ToUpperInvariant(), "")
                If a.Kind = TokKind.Str AndAlso a.Text(0) <> "'"c Then
                    o.Add(New Tok(TokKind.Str, a.Text.Substring(1)))
                ElseIf (up = "GETDATE" OrElse up = "SYSDATETIME" OrElse up = "CURRENT_TIMESTAMP") Then
                    ' This yields the local time as text with whole seconds, while SQL Server's
                    ' GETDATE returns a datetime with fractional seconds, and SYSDATETIME returns
                    ' an even finer value.
                    o.Add(Raw("datetime('now','localtime')"))
                    If up <> "CURRENT_TIMESTAMP" Then i = NextSig(t, j1)
                ElseIf up = "NEWID" AndAlso At(t, j1).Text = "(" Then
                    ' This gives 32 lowercase hex digits without hyphens, unlike SQL Server's
                    ' NEWID, whose text form has hyphens and uppercase letters.
                    o.Add(Raw("lower(hex(randomblob(16)))")) : i = Close(t, j1)
                ElseIf up = "ISNULL" AndAlso At(t, j1).Text = "(" Then
                    o.Add(New Tok(TokKind.Word, "IFNULL"))
                ElseIf up = "LEN" AndAlso At(t, j1).Text = "(" Then
                    ' SQLite's LENGTH counts trailing spaces, while SQL Server's LEN leaves them
                    ' out.
                    o.Add(New Tok(TokKind.Word, "LENGTH"))
                ElseIf up = "@@IDENTITY" Then
                    o.Add(Raw("NULLIF(last_insert_rowid(), 0)"))
                ElseIf (up = "SCOPE_IDENTITY" OrElse up = "IDENT_CURRENT") AndAlso At(t, j1).Text = "(" Then
                    ' The table argument of IDENT_CURRENT is discarded, so this gives the last
                    ' rowid this connection inserted, while SQL Server returns the last identity
                    ' value of the named table from any session.
                    o.Add(Raw("NULLIF(last_insert_rowid(), 0)")) : i = Close(t, j1)
                ElseIf (up = "CONVERT" OrElse up = "CAST" OrElse up = "TRY_CONVERT") AndAlso At(t, j1).Text = "(" Then
                    Dim e = Close(t, j1)
                    Dim args = SplitArgs(t, j1 + 1, e)
                    Dim typ As List(Of Tok), expr As List(Of Tok), style = ""
                    If up = "CAST" Then
                        Dim inner = t.GetRange(j1 + 1, e - j1 - 1)
                        Dim asAt = inner.FindLastIndex(Function(x) x.Is_("AS"))
                        expr = inner.Take(asAt).ToList() : typ = SigOnly(inner.Skip(asAt + 1).ToList())
                    Else
                        typ = SigOnly(args(0)) : expr = args(1)
                        ' The style of CONVERT is read but takes no part in the result; date text
                        ' is parsed by the fixed format list in ParseDate, while SQL Server reads
                        ' and formats dates by the style number.
                        If args.Count > 2 Then style = Emit(SigOnly(args(2)))
                    End If
                    Dim ex = Rewrite(expr, db, r)
                    Dim exs = SigOnly(ex)
                    If DateTypes.Contains(typ(0).Name) Then
                        If exs.Count = 1 AndAlso exs(0).Kind = TokKind.Str Then
                            Dim d = ParseDate(exs(0).Name)
                            o.Add(New Tok(TokKind.Str, Lit(If(d, exs(0).Name))))
                        Else
                            o.Add(Raw("(")) : o.AddRange(ex) : o.Add(Raw(")"))
                        End If
                    Else
                        o.Add(Raw("CAST(")) : o.AddRange(ex) : o.Add(Raw(" AS " & MapType(typ(0).Name, "").Split(" "c)(0) & ")"))
                    End If
                    i = e
                ElseIf up = "SELECT" Then
                    ' TOP n  ->  LIMIT n at the end of this SELECT
                    o.Add(a)
                    Dim k = NextSig(t, i)
                    If At(t, k).Is_("DISTINCT") OrElse At(t, k).Is_("ALL") Then o.AddRange(t.GetRange(i + 1, k - i)) : i = k : k = NextSig(t, i)
                    If At(t, k).Is_("TOP") Then
                        Dim nAt = NextSig(t, k), last = nAt
                        Dim lim As String
                        If At(t, nAt).Text = "(" Then last = Close(t, nAt) : lim = Emit(Rewrite(t.GetRange(nAt + 1, last - nAt - 1), db, r)) Else lim = t(nAt).Text
                        Dim d = 0, e = last + 1
                        While e < t.Count
                            If t(e).Text = "(" Then d += 1
                            If t(e).Text = ")" Then d -= 1
                            If d < 0 Then Exit While
                            e += 1
                        End While
                        Dim body = Rewrite(t.GetRange(last + 1, e - last - 1), db, r)
                        o.AddRange(body) : o.Add(Raw(" LIMIT " & lim & " "))
                        i = e
                        Continue While
                    End If
                ElseIf up = "WITH" AndAlso At(t, j1).Text = "(" AndAlso i > 0 AndAlso
                    SigOnly(t.GetRange(j1 + 1, Close(t, j1) - j1 - 1)).All(Function(x) x.Text = "," OrElse
                        {"NOLOCK", "ROWLOCK", "UPDLOCK", "HOLDLOCK", "READPAST", "READUNCOMMITTED", "TABLOCK", "TABLOCKX", "PAGLOCK", "XLOCK", "NOWAIT"}.Contains(x.Text.ToUpperInvariant())) Then
                    ' Locking hints are dropped, since SQLite has no row or table hints.
                    i = Close(t, j1)
                ElseIf up = "COLLATE" Then
                    o.Add(a) : o.Add(Raw(If(At(t, j1).Name.ToUpperInvariant().Contains("_CS"), " BINARY", " NOCASE"))) : i = j1
                Else
                    o.Add(a)
                End If
                i += 1
            End While
            FixLiterals(o, db)
            Return o
        End Function

        Private Sub AddName(t As List(Of Tok), dbName As String, table As Tok, db As ISchema, r As Stmt)
            If db.IsMaster AndAlso Not dbName.Equals("master", StringComparison.OrdinalIgnoreCase) Then
                If Not r.Attach.Contains(dbName, StringComparer.OrdinalIgnoreCase) Then r.Attach.Add(dbName)
                t.Add(Raw(Q(dbName) & "."))
            End If
            t.Add(table)
        End Sub

        Private Function Catalog(name As String) As String
            Select Case name.ToLowerInvariant()
                Case "sys.tables"
                    Return "(SELECT name COLLATE NOCASE AS name, name AS object_id, 'U' AS type FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%')"
                Case "sys.objects"
                    Return "(SELECT name COLLATE NOCASE AS name, name AS object_id, CASE type WHEN 'view' THEN 'V' ELSE 'U' END AS type FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite_%')"
                Case "information_schema.tables"
                    Return "(SELECT 'dbo' AS TABLE_SCHEMA, name COLLATE NOCASE AS TABLE_NAME, CASE type WHEN 'view' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE 'sqlite_%')"
            End Select
            Return Nothing
        End Function

        ''' <summary>Index of the ")" that closes the "(" at open.</summary>
        Private Function Close(t As List(Of Tok), open As Integer) As Integer
            Dim d = 0
            For k = open To t.Count - 1
                If t(k).Text = "(" Then d += 1
                If t(k).Text = ")" Then d -= 1 : If d = 0 Then Return k
            Next
            Return t.Count - 1
        End Function

        ''' <summary>The comma-separated parts between from and upTo (exclusive), at the outer level.</summary>
        Private Function SplitArgs(t As List(Of Tok), from As Integer, upTo As Integer) As List(Of List(Of Tok))
            Dim res As New List(Of List(Of Tok)) From {New List(Of Tok)}
            Dim d = 0
            For k = from To upTo - 1
                If t(k).Text = "(" Then d += 1
                If t(k).Text = ")" Then d -= 1
                If t(k).Text = "," AndAlso d = 0 Then res.Add(New List(Of Tok)) Else res(res.Count - 1).Add(t(k))
            Next
            Return res
        End Function

        ''' <summary>A text literal set into or compared with a bit or date column is what SQL Server makes of it: 1/0, the stored date form.</summary>
        Private Sub FixLiterals(o As List(Of Tok), db As ISchema)
            Dim s = SigOnly(o)
            If s.Count = 0 Then Return
            Dim table As String = Nothing
            Dim w0 = s(0).Text.ToUpperInvariant()
            Dim tAt = -1
            If w0 = "INSERT" Then
                tAt = If(s(1).Is_("INTO"), 2, 1)
            ElseIf w0 = "UPDATE" Then
                tAt = 1
            Else
                tAt = s.FindIndex(Function(x) x.Is_("FROM")) + 1
                If tAt = 0 Then tAt = -1
            End If
            If tAt > 0 AndAlso tAt < s.Count AndAlso s(tAt).IsName Then
                table = s(tAt).Name
                If tAt + 2 < s.Count AndAlso s(tAt + 1).Text = "." Then tAt += 2 : table = s(tAt).Name
            End If
            Dim conv = Sub(k As Integer, col As String)
                           Dim ty = db.ColType(table, col)
                           If String.IsNullOrEmpty(ty) Then Return
                           Dim v = s(k).Name
                           Dim nv As String = Nothing
                           If ty = "B" Then
                               If v.Trim().Equals("true", StringComparison.OrdinalIgnoreCase) Then nv = "1"
                               If v.Trim().Equals("false", StringComparison.OrdinalIgnoreCase) Then nv = "0"
                           ElseIf ty = "D" Then
                               Dim d = If(v.Trim() = "", "1900-01-01 00:00:00", ParseDate(v))
                               If d IsNot Nothing Then nv = Lit(d)
                           End If
                           If nv IsNot Nothing Then o(o.IndexOf(s(k))) = New Tok(If(ty = "B", TokKind.Num, TokKind.Str), nv)
                       End Sub
            If w0 = "INSERT" AndAlso table IsNot Nothing Then
                Dim cols As List(Of String)
                Dim k = tAt + 1
                If k < s.Count AndAlso s(k).Text = "(" Then
                    cols = New List(Of String)
                    k += 1
                    While k < s.Count AndAlso s(k).Text <> ")"
                        If s(k).IsName Then cols.Add(s(k).Name)
                        k += 1
                    End While
                    k += 1
                Else
                    cols = db.Columns(table)
                End If
                If k < s.Count AndAlso s(k).Is_("VALUES") Then
                    Dim n = 0, d = 0
                    For m = k + 1 To s.Count - 2
                        Dim x = s(m)
                        If x.Text = "(" Then
                            d += 1
                            If d = 1 Then n = 0
                        ElseIf x.Text = ")" Then
                            d -= 1
                        ElseIf d = 1 AndAlso x.Text = "," Then
                            n += 1
                        ElseIf d = 1 AndAlso x.Kind = TokKind.Str AndAlso (s(m - 1).Text = "(" OrElse s(m - 1).Text = ",") AndAlso
                            (s(m + 1).Text = ")" OrElse s(m + 1).Text = ",") AndAlso n < cols.Count Then
                            conv(m, cols(n))
                        End If
                    Next
                End If
            End If
            Dim ops = {"=", "<>", "!=", "<", ">", "<=", ">="}
            For k = 0 To s.Count - 1
                If s(k).Kind <> TokKind.Str Then Continue For
                If k >= 2 AndAlso ops.Contains(s(k - 1).Text) AndAlso s(k - 2).IsName Then
                    conv(k, s(k - 2).Name)
                ElseIf k + 2 < s.Count AndAlso ops.Contains(s(k + 1).Text) AndAlso s(k + 2).IsName Then
                    conv(k, s(If(k + 4 < s.Count AndAlso s(k + 3).Text = ".", k + 4, k + 2)).Name)
                End If
            Next
        End Sub

        ''' <summary>SQLite's declared type for a SQL Server type (the declared name picks the .NET type Mono.Data.Sqlite returns).</summary>
        Private Function MapType(typ As String, args As String) As String
            Select Case typ.ToLowerInvariant()
                Case "int" : Return "INT"
                Case "smallint", "tinyint", "bigint", "bit", "float", "real", "money"
                    Return typ.ToUpperInvariant()
                Case "smallmoney" : Return "MONEY"
                Case "decimal", "numeric" : Return "DECIMAL" & If(args = "", "", "(" & args & ")")
                Case "datetime", "date", "smalldatetime", "datetime2", "datetimeoffset" : Return "DATETIME"
                Case "varbinary", "binary", "image", "timestamp", "rowversion" : Return "BLOB"
                Case "nvarchar", "varchar", "nchar", "char"
                    Return typ.ToUpperInvariant() & If(args = "" OrElse args.Equals("max", StringComparison.OrdinalIgnoreCase), "", "(" & args & ")") & " COLLATE NOCASE"
                Case Else : Return "TEXT COLLATE NOCASE"
            End Select
        End Function

        ''' <summary>The column list of a table constraint, without ASC/DESC.</summary>
        Private Function KeyCols(s As List(Of Tok), ByRef k As Integer) As List(Of String)
            Dim cols As New List(Of String)
            While k < s.Count AndAlso s(k).Text <> "(" : k += 1 : End While
            k += 1
            While k < s.Count AndAlso s(k).Text <> ")"
                If s(k).IsName AndAlso Not s(k).Is_("ASC") AndAlso Not s(k).Is_("DESC") Then cols.Add(s(k).Name)
                k += 1
            End While
            k += 1
            Return cols
        End Function

        Private Function ColList(cols As IEnumerable(Of String)) As String
            Return "(" & String.Join(", ", cols.Select(Function(c) Q(c))) & ")"
        End Function

        ''' <summary>The name after TABLE/INDEX ... ON: the last part of a dotted name; k moves past it.</summary>
        Private Function ObjName(s As List(Of Tok), ByRef k As Integer) As String
            Dim n = s(k).Name
            While k + 2 < s.Count AndAlso s(k + 1).Text = "."
                k += 2 : n = s(k).Name
            End While
            k += 1
            Return n
        End Function

        Private Function CreateTable(s As List(Of Tok), db As ISchema) As Stmt
            Dim r As New Stmt
            Dim k = 2
            Dim name = ObjName(s, k)
            Dim e = Close(s, k)
            Dim parts = SplitArgs(s, k + 1, e)
            Dim cols As New List(Of String), idCol As String = Nothing
            Dim keys As New List(Of String)
            For Each p In parts
                If p.Count = 0 Then Continue For
                Dim j = 0
                If p(0).Is_("CONSTRAINT") Then j = 2
                Dim w = p(j).Text.ToUpperInvariant()
                If p(j).Kind = TokKind.Word AndAlso (w = "PRIMARY" OrElse w = "UNIQUE") Then
                    Dim kc = KeyCols(p, j)
                    If w = "PRIMARY" Then keys.Insert(0, "P" & ColList(kc)) Else keys.Add("U" & ColList(kc))
                    Continue For
                ElseIf p(j).Kind = TokKind.Word AndAlso w = "CHECK" Then
                    keys.Add("CHECK " & Emit(Rewrite(p.Skip(j + 1).ToList(), db, r)))
                    Continue For
                ElseIf p(j).Kind = TokKind.Word AndAlso w = "FOREIGN" Then
                    ' Foreign keys are left out of the table, so they are not enforced as SQL
                    ' Server would enforce them.
                    Continue For
                End If
                cols.Add(ColumnDef(p, db, r, idCol, keys))
            Next
            Dim lines As New List(Of String)(cols)
            For Each key In keys
                If key.StartsWith("P") Then
                    If idCol IsNot Nothing AndAlso key.Substring(1).Equals(ColList({idCol}), StringComparison.OrdinalIgnoreCase) Then Continue For
                    lines.Add(If(idCol Is Nothing, "PRIMARY KEY ", "UNIQUE ") & key.Substring(1))
                ElseIf key.StartsWith("U") Then
                    lines.Add("UNIQUE " & key.Substring(1))
                Else
                    lines.Add(key)
                End If
            Next
            r.Sql = "CREATE TABLE " & Q(name) & " (" & vbLf & "  " & String.Join("," & vbLf & "  ", lines) & vbLf & ")"
            Return r
        End Function

        Private ReadOnly ColWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "NOT", "NULL", "CONSTRAINT", "PRIMARY", "UNIQUE", "CHECK", "REFERENCES", "COLLATE", "IDENTITY", "DEFAULT", "ROWGUIDCOL",
            "SPARSE", "FOREIGN", "CLUSTERED", "NONCLUSTERED", "ASC", "DESC", "FOR"}

        ''' <summary>One column of CREATE TABLE / ALTER TABLE ADD.</summary>
        Private Function ColumnDef(p As List(Of Tok), db As ISchema, r As Stmt, ByRef idCol As String, keys As List(Of String)) As String
            Dim name = p(0).Name
            If p.Count > 1 AndAlso p(1).Is_("AS") Then Return Q(name) & " AS " & Emit(Rewrite(p.Skip(2).ToList(), db, r))
            Dim j = 1
            Dim typ = p(j).Name
            j += 1
            Dim args = ""
            If j < p.Count AndAlso p(j).Text = "(" Then
                Dim e = Close(p, j)
                args = Emit(p.GetRange(j + 1, e - j - 1)).Replace(" ", "")
                j = e + 1
            End If
            If typ.Equals("double", StringComparison.OrdinalIgnoreCase) Then typ = "float" : j += 1
            Dim sb As New StringBuilder(Q(name) & " " & MapType(typ, args))
            Dim notNull = False, dflt As String = Nothing
            While j < p.Count
                Dim w = p(j).Text.ToUpperInvariant()
                Select Case w
                    Case "IDENTITY"
                        sb.Length = 0 : sb.Append(Q(name) & " INTEGER PRIMARY KEY AUTOINCREMENT") : idCol = name
                        If j + 1 < p.Count AndAlso p(j + 1).Text = "(" Then j = Close(p, j + 1)
                    Case "NOT" : notNull = True : j += 1
                    Case "CONSTRAINT" : j += 1
                    Case "DEFAULT"
                        Dim e = j + 1
                        While e < p.Count AndAlso Not (p(e).Kind = TokKind.Word AndAlso ColWords.Contains(p(e).Text))
                            If p(e).Text = "(" Then e = Close(p, e)
                            e += 1
                        End While
                        dflt = Emit(Rewrite(p.GetRange(j + 1, e - j - 1), db, r)).Trim()
                        j = e - 1
                    Case "PRIMARY" : keys.Insert(0, "P" & ColList({name})) : j += 1
                    Case "UNIQUE" : keys.Add("U" & ColList({name}))
                    Case "CHECK"
                        Dim e = Close(p, j + 1)
                        sb.Append(" CHECK " & Emit(Rewrite(p.GetRange(j + 1, e - j), db, r))) : j = e
                    Case "REFERENCES"
                        j += 1
                        While j + 1 < p.Count AndAlso Not (p(j + 1).Kind = TokKind.Word AndAlso ColWords.Contains(p(j + 1).Text) AndAlso Not p(j + 1).Is_("NULL")) : j += 1 : End While
                    Case "COLLATE"
                        If p(j + 1).Name.ToUpperInvariant().Contains("_CS") Then sb.Replace(" COLLATE NOCASE", " COLLATE BINARY")
                        j += 1
                End Select
                j += 1
            End While
            If notNull Then sb.Append(" NOT NULL")
            If dflt IsNot Nothing Then sb.Append(" DEFAULT (" & dflt & ")")
            Return sb.ToString()
        End Function

        Private Function CreateIndex(s As List(Of Tok), db As ISchema) As String
            Dim k = s.FindIndex(Function(x) x.Is_("INDEX")) + 1
            Dim name = s(k).Name
            k = s.FindIndex(Function(x) x.Is_("ON")) + 1
            Dim table = ObjName(s, k)
            Dim cols = KeyCols(s, k)
            Dim sql = "CREATE " & If(s(1).Is_("UNIQUE"), "UNIQUE ", "") & "INDEX " & Q(name) & " ON " & Q(table) & " " & ColList(cols)
            ' INCLUDE columns are skipped, leaving only the key columns in the index, while SQL
            ' Server also stores the included columns in it.
            If k < s.Count AndAlso s(k).Is_("INCLUDE") Then KeyCols(s, k)
            If k < s.Count AndAlso s(k).Is_("WHERE") Then
                Dim e = s.FindIndex(k, Function(x) x.Is_("WITH") OrElse x.Is_("ON"))
                sql &= " " & Emit(Rewrite(s.GetRange(k, If(e < 0, s.Count, e) - k), db, New Stmt))
            End If
            Return sql
        End Function

        Private Function AlterTable(s As List(Of Tok), db As ISchema) As Stmt
            Dim r As New Stmt
            Dim k = 2
            Dim table = ObjName(s, k)
            If s(k).Is_("WITH") Then k += 2
            Dim w = s(k).Text.ToUpperInvariant()
            If w = "CHECK" OrElse w = "NOCHECK" Then r.Kind = StmtKind.Ignore : Return r
            If w = "ADD" Then
                Dim j = k + 1
                Dim cname As String = Nothing
                If s(j).Is_("CONSTRAINT") Then cname = s(j + 1).Name : j += 2
                Select Case s(j).Text.ToUpperInvariant()
                    Case "DEFAULT"
                        Dim f = s.FindLastIndex(Function(x) x.Is_("FOR"))
                        r.Kind = StmtKind.SetDefault : r.Name = table : r.Column = s(f + 1).Name
                        r.Sql = Emit(Rewrite(s.GetRange(j + 1, f - j - 1), db, r)).Trim()
                        Return r
                    Case "FOREIGN", "CHECK"
                        ' Foreign keys and checks added by ALTER TABLE are ignored, so existing
                        ' and future rows are not checked as they are in SQL Server.
                        r.Kind = StmtKind.Ignore : Return r
                    Case "PRIMARY", "UNIQUE"
                        Dim cols = KeyCols(s, j)
                        ' An added primary key becomes only a unique index, so its columns still
                        ' accept NULL, which SQL Server forbids for primary key columns.
                        r.Sql = "CREATE UNIQUE INDEX " & Q(If(cname, table & "_" & String.Join("_", cols))) & " ON " & Q(table) & " " & ColList(cols)
                        Return r
                    Case Else
                        Dim parts = SplitArgs(s, j, s.Count)
                        Dim keys As New List(Of String)
                        r.Sql = String.Join("; ", parts.Select(Function(p) "ALTER TABLE " & Q(table) & " ADD COLUMN " & ColumnDef(SigOnly(p), db, r, Nothing, keys)))
                        Return r
                End Select
            End If
            If w = "DROP" AndAlso s(k + 1).Is_("CONSTRAINT") Then
                ' DROP CONSTRAINT drops only an index of that name, so a default or check
                ' constraint stays in place, while SQL Server drops any kind of constraint by
                ' name.
                r.Sql = "DROP INDEX IF EXISTS " & Q(s(k + 2).Name) : Return r
            End If
            r.Sql = "ALTER TABLE " & Q(table) & " " & Emit(Rewrite(s.Skip(k).ToList(), db, r))
            Return r
        End Function
    End Module

End Namespace
