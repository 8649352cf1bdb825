' Stands in for SQL Server and its OLE DB provider (SQLNCLI11): runs the T-SQL text statement by statement on SQLite
' (through Mono.Data.Sqlite), with positional ? parameters, and reports errors as SQL Server would.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbCommand
        Inherits DbCommand

        Private _conn As OleDbConnection
        Private ReadOnly _params As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _conn = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' Kept but never read: the text always runs as T-SQL text, whereas OleDbCommand calls a
        ''' stored procedure for StoredProcedure and opens a table for TableDirect.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _conn
            End Get
            Set(value As OleDbConnection)
                _conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _conn
            End Get
            Set(value As DbConnection)
                _conn = DirectCast(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As DbTransaction)
                Transaction = DirectCast(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _params
            End Get
        End Property

        ''' <summary>
        ''' Does nothing in this stub; OleDbCommand tries to cancel the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return Execute(True)
        End Function

        ''' <summary>
        ''' The behavior is ignored here, so options such as CloseConnection or SingleRow have no
        ''' effect, unlike in OleDbCommand.
        ''' </summary>
        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Return Execute(True)
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Execute(True)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Execute(False).RecordsAffected
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Dim r = Execute(True)
            Dim v As Object = Nothing
            If r.FieldCount > 0 AndAlso r.Read() Then v = r.GetValue(0)
            r.Close()
            Return v
        End Function

        Private Function Execute(wantRows As Boolean) As OleDbDataReader
            If _conn Is Nothing OrElse _conn.State <> ConnectionState.Open Then
                ' The message names ExecuteReader for every execute method, also when no
                ' connection is set; OleDbCommand names the calling method and has a message of
                ' its own for an unset connection.
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim total = -1, pIndex = 0
            Dim reader As DbDataReader = Nothing
            RunList(TSql.Split(TSql.Tokenize(If(CommandText, ""))), wantRows, pIndex, total, reader)
            Dim res = New OleDbDataReader(If(reader, New DataTable().CreateDataReader()), total)
            If reader IsNot Nothing Then _conn.Readers.Add(res)
            Return res
        End Function

        Private Sub RunList(stmts As List(Of List(Of Tok)), wantRows As Boolean, ByRef pIndex As Integer, ByRef total As Integer, ByRef reader As DbDataReader)
            For idx = 0 To stmts.Count - 1
                Dim toks = stmts(idx)
                Dim nParams = toks.Where(Function(x) x.Kind = TokKind.Param).Count()
                Dim st As Stmt = Nothing
                Try
                    st = TSql.Translate(toks, _conn)
                    Select Case st.Kind
                        Case StmtKind.Fail
                            Throw New OleDbException(st.Sql, OleDbException.DB_E_ERRORSINCOMMAND, st.Number)
                        Case StmtKind.Use
                            _conn.ChangeDatabase(st.Name)
                        Case StmtKind.CreateDb
                            _conn.CreateDatabase(st.Name)
                        Case StmtKind.DropDb
                            _conn.DropDatabase(st.Name)
                        Case StmtKind.SetDefault
                            _conn.SetDefault(st.Name, st.Column, st.Sql)
                        Case StmtKind.IfBlock
                            Dim body = TSql.Split(st.Body)
                            If Not body.All(Function(b) TSql.Translate(b, _conn).Kind = StmtKind.Ignore) Then
                                Dim cond = TSql.Emit(TSql.Rewrite(st.Cond, _conn, st))
                                For Each a In st.Attach : _conn.Attach(a) : Next
                                If Convert.ToInt64(_conn.Scalar("SELECT CASE WHEN " & cond & " THEN 1 ELSE 0 END")) = 1 Then
                                    RunList(body, wantRows, pIndex, total, reader)
                                End If
                            End If
                        Case StmtKind.Sql
                            For Each a In st.Attach : _conn.Attach(a) : Next
                            Dim c As New SqliteCommand(st.Sql, _conn.Inner)
                            ' Uses the connection's open transaction even when the command's
                            ' Transaction is unset; OleDbCommand throws InvalidOperationException
                            ' when the connection has a pending local transaction that the command
                            ' does not carry.
                            If _conn.Tx IsNot Nothing Then c.Transaction = _conn.Tx.Inner
                            If pIndex + nParams > _params.Count Then Throw New OleDbException("No value given for one or more required parameters.", &H80040E10, 0)
                            For k = 0 To nParams - 1
                                c.Parameters.Add(New SqliteParameter() With {.Value = ToDb(_params(pIndex + k))})
                            Next
                            If st.Returns AndAlso wantRows AndAlso idx = stmts.Count - 1 Then
                                reader = c.ExecuteReader()
                            Else
                                Dim n = c.ExecuteNonQuery()
                                c.Dispose()
                                Dim w = st.Sql.TrimStart().Split({" "c, "("c, ChrW(10), ChrW(13), ChrW(9)}, 2)(0).ToUpperInvariant()
                                If w = "INSERT" OrElse w = "UPDATE" OrElse w = "DELETE" Then total = Math.Max(total, 0) + n
                            End If
                    End Select
                Catch ex As SqliteException
                    Throw OleDbException.FromSqlite(ex, Me, toks, pIndex)
                Finally
                    pIndex += nParams
                End Try
            Next
        End Sub

        ''' <summary>A parameter value as SQLite is to store it: dates in the one text form, bits as 0/1.</summary>
        Private Shared Function ToDb(p As OleDbParameter) As Object
            Dim v = p.Value
            If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return TSql.DbDate(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Single Then Return Double.Parse(CSng(v).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
            If TypeOf v Is Decimal Then Return CDbl(v)
            If TypeOf v Is TimeSpan OrElse TypeOf v Is Guid OrElse TypeOf v Is Char Then Return v.ToString()
            If TypeOf v Is String AndAlso (p.OleDbType = OleDbType.Date OrElse p.OleDbType = OleDbType.DBDate OrElse p.OleDbType = OleDbType.DBTimeStamp) Then
                Return If(TSql.ParseDate(CStr(v)), v)
            End If
            Return v
        End Function
    End Class

End Namespace
