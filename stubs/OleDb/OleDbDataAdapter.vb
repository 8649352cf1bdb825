' Stands in for SQL Server and its OLE DB provider (SQLNCLI11): the data adapter (Fill/Update through System.Data.Common,
' which raises DBConcurrencyException when an update or delete touches no row), the transaction and the provider's exception.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    Friend Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _conn As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _conn = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
        End Property

        ''' <summary>
        ''' Always reports ReadCommitted, whereas the real OleDbTransaction reports the isolation
        ''' level the transaction was begun with.
        ''' </summary>
        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.ReadCommitted
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
            _conn.Tx = Nothing
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
            _conn.Tx = Nothing
        End Sub
    End Class

    Friend Class OleDbException
        Inherits DbException

        Friend Const E_FAIL As Integer = &H80004005
        Friend Const DB_E_ERRORSINCOMMAND As Integer = &H80040E14
        Friend Const DB_E_INTEGRITYVIOLATION As Integer = &H80040E2F
        Friend Const DB_E_CANTCONVERTVALUE As Integer = &H80040E07

        ''' <summary>SQL Server's message number (Msg n), as sqlcmd shows it.</summary>
        Friend ReadOnly Number As Integer

        Friend Sub New(message As String, errorCode As Integer, number As Integer)
            MyBase.New(message, errorCode)
            Me.Number = number
        End Sub

        ''' <summary>SQLite's error told as SQL Server tells it. Through SQLNCLI a duplicate key, NOT NULL and CHECK violations
        ''' carry DB_E_INTEGRITYVIOLATION (0x80040E2F).</summary>
        Friend Shared Function FromSqlite(ex As SqliteException, cmd As OleDbCommand, toks As List(Of Tok), firstParam As Integer) As OleDbException
            Dim detail = ex.Message.Split(ChrW(10)).Last().Trim()
            Dim after = Function(prefix As String) detail.Substring(prefix.Length).Trim()
            If detail.StartsWith("UNIQUE constraint failed:") Then
                Dim cols = after("UNIQUE constraint failed:").Split(","c).Select(Function(c) c.Trim()).ToList()
                Dim table = cols(0).Split("."c)(0)
                Dim vals = cols.Select(Function(c) ValueOf(c.Split("."c).Last(), cmd, toks, firstParam))
                ' Every SQLite UNIQUE failure becomes message 2627 naming 'PK_' plus the table.
                ' SQL Server instead names the constraint actually declared, says UNIQUE KEY for a
                ' unique constraint, and gives message 2601 for a unique index.
                Return New OleDbException("Violation of PRIMARY KEY constraint 'PK_" & table & "'. Cannot insert duplicate key in object 'dbo." & table &
                                          "'. The duplicate key value is (" & String.Join(", ", vals) & ").", DB_E_INTEGRITYVIOLATION, 2627)
            End If
            If detail.StartsWith("NOT NULL constraint failed:") Then
                Dim c = after("NOT NULL constraint failed:").Split("."c)
                ' The text always ends with INSERT fails, whereas SQL Server says UPDATE fails
                ' when an UPDATE sets the null.
                Return New OleDbException("Cannot insert the value NULL into column '" & c.Last() & "', table '" & cmd.Connection.Database & ".dbo." & c(0) &
                                          "'; column does not allow nulls. INSERT fails.", DB_E_INTEGRITYVIOLATION, 515)
            End If
            If detail.StartsWith("CHECK constraint failed:") Then
                ' SQL Server's message 547 also names the kind of statement and the database,
                ' table and column of the conflict; this one gives only the constraint text SQLite
                ' reports.
                Return New OleDbException("The statement conflicted with the CHECK constraint """ & after("CHECK constraint failed:") & """.", DB_E_INTEGRITYVIOLATION, 547)
            End If
            If detail.StartsWith("no such table:") Then Return New OleDbException("Invalid object name '" & after("no such table:") & "'.", DB_E_ERRORSINCOMMAND, 208)
            If detail.StartsWith("no such column:") Then Return New OleDbException("Invalid column name '" & after("no such column:") & "'.", DB_E_ERRORSINCOMMAND, 207)
            If detail.StartsWith("table ") AndAlso detail.EndsWith(" already exists") Then
                Return New OleDbException("There is already an object named '" & detail.Substring(6, detail.Length - 21).Trim() & "' in the database.", DB_E_ERRORSINCOMMAND, 2714)
            End If
            If detail.StartsWith("near """) AndAlso detail.EndsWith(""": syntax error") Then
                Return New OleDbException("Incorrect syntax near '" & detail.Substring(6, detail.Length - 21) & "'.", DB_E_ERRORSINCOMMAND, 102)
            End If
            If detail = "incomplete input" Then
                Return New OleDbException("Incorrect syntax near '" & toks.Last(Function(x) x.Sig).Name & "'.", DB_E_ERRORSINCOMMAND, 102)
            End If
            If detail.Contains("datatype mismatch") Then
                Return New OleDbException("Conversion failed when converting the value to the column's data type.", DB_E_CANTCONVERTVALUE, 245)
            End If
            If detail.Contains("locked") OrElse detail.Contains("busy") Then Return New OleDbException("Lock request time out period exceeded.", DB_E_ERRORSINCOMMAND, 1222)
            ' Any SQLite error not matched above keeps SQLite's own text under number 50000, which
            ' SQL Server uses for errors raised by user code.
            Return New OleDbException(detail, DB_E_ERRORSINCOMMAND, 50000)
        End Function

        ''' <summary>The value the failed INSERT gave a column: from its VALUES list, else from the parameter bound to that column.</summary>
        Private Shared Function ValueOf(col As String, cmd As OleDbCommand, toks As List(Of Tok), firstParam As Integer) As String
            Dim s = toks.Where(Function(x) x.Sig).ToList()
            Dim open = s.FindIndex(Function(x) x.Text = "(")
            Dim vAt = s.FindIndex(Function(x) x.Is_("VALUES"))
            If s.Count > 0 AndAlso s(0).Is_("INSERT") AndAlso open > 0 AndAlso vAt > open Then
                Dim names = s.GetRange(open + 1, vAt - open - 2).Where(Function(x) x.IsName).Select(Function(x) x.Name).ToList()
                Dim n = names.FindIndex(Function(x) x.Equals(col, StringComparison.OrdinalIgnoreCase))
                Dim vals = s.Skip(vAt + 2).ToList()
                Dim k = 0, p = firstParam
                For Each v In vals
                    If v.Text = "," Then
                        k += 1
                    ElseIf k = n Then
                        If v.Kind = TokKind.Param Then Return Convert.ToString(cmd.Parameters(p).Value)
                        Return If(v.Kind = TokKind.Str, v.Name, v.Text)
                    End If
                    If v.Kind = TokKind.Param Then p += 1
                Next
            End If
            For Each p As OleDbParameter In cmd.Parameters
                If col.Equals(p.SourceColumn, StringComparison.OrdinalIgnoreCase) Then Return Convert.ToString(p.Value)
            Next
            Return ""
        End Function
    End Class

End Namespace
