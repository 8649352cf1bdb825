' Stands in for SQL Server and its OLE DB provider (SQLNCLI11): a connection to database X (Initial Catalog) is the SQLite
' file X.db in the folder named by MINEZO_DB_DIR (default ~/.minezo/db); the Data Source host is never contacted.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbConnection
        Inherits DbConnection
        Implements ISchema

        Private _cs As String = ""
        Private _db As String = ""
        Private ReadOnly _attached As New List(Of String)
        Friend Inner As SqliteConnection
        Friend Tx As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _cs
            End Get
            Set(value As String)
                _cs = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return If(Inner Is Nothing, Keys("initial catalog"), _db)
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Keys("data source")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' A fixed value here, given even on a closed connection; OleDbConnection reports
                ' the server's own version and throws InvalidOperationException while closed.
                Return "12.00.2000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>The value of a connection string keyword, "" when absent; Nothing when the string is no list of key=value.</summary>
        Private Function Keys(key As String) As String
            For Each part In _cs.Split(";"c)
                Dim eq = part.IndexOf("="c)
                If eq < 0 Then
                    If part.Trim() <> "" Then Return Nothing
                    Continue For
                End If
                If part.Substring(0, eq).Trim().Equals(key, StringComparison.OrdinalIgnoreCase) Then Return part.Substring(eq + 1).Trim()
            Next
            Return ""
        End Function

        ''' <summary>The folder holding the database files.</summary>
        Friend Shared Function Folder() As String
            Dim d = Environment.GetEnvironmentVariable("MINEZO_DB_DIR")
            If String.IsNullOrEmpty(d) Then d = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), ".minezo", "db")
            Directory.CreateDirectory(d)
            Return d
        End Function

        ''' <summary>The file of a database, matched without regard to case like SQL Server's names; Nothing when there is none
        ''' (master always exists).</summary>
        Friend Shared Function DbFile(name As String) As String
            Dim f = Directory.GetFiles(Folder(), "*.db").FirstOrDefault(Function(x) Path.GetFileNameWithoutExtension(x).Equals(name, StringComparison.OrdinalIgnoreCase))
            If f Is Nothing AndAlso name.Equals("master", StringComparison.OrdinalIgnoreCase) Then
                f = Path.Combine(Folder(), "master.db")
                SqliteConnection.CreateFile(f)
            End If
            Return f
        End Function

        Public Overrides Sub Open()
            If Inner IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim provider = Keys("provider")
            ' A malformed string fails only here at Open, as OleDbException; OleDbConnection
            ' rejects it with ArgumentException as soon as ConnectionString is set.
            If provider Is Nothing Then Throw New OleDbException("Format of the initialization string does not conform to specification starting at index 0.", OleDbException.E_FAIL, 0)
            If provider = "" Then Throw New OleDbException("An OLE DB Provider was not specified in the ConnectionString.  An example would be, 'Provider=SQLOLEDB;'.", OleDbException.E_FAIL, 0)
            ' Any server name passes and none is contacted; only a missing Data Source and Server
            ' fails, with a fixed message, whereas OleDbConnection tries to reach the named
            ' server.
            If Keys("data source") = "" AndAlso Keys("server") = "" Then
                Throw New OleDbException("[DBNETLIB][ConnectionOpen (Connect()).]SQL Server does not exist or access denied.", OleDbException.E_FAIL, 17)
            End If
            Dim cat = Keys("initial catalog")
            If cat = "" Then cat = Keys("database")
            OpenFile(If(cat = "", "master", cat), 4060)
        End Sub

        Private Sub OpenFile(name As String, number As Integer)
            Dim f = DbFile(name)
            If f Is Nothing Then
                If number = 4060 Then Throw New OleDbException("Cannot open database """ & name & """ requested by the login. The login failed.", OleDbException.E_FAIL, 4060)
                Throw New OleDbException("Database '" & name & "' does not exist. Make sure that the name is entered correctly.", OleDbException.DB_E_ERRORSINCOMMAND, 911)
            End If
            Dim c As New SqliteConnection("Data Source=" & f & ";Pooling=False;FailIfMissing=True;Default Timeout=30")
            c.Open()
            Using p = c.CreateCommand()
                p.CommandText = "PRAGMA busy_timeout = 30000"
                p.ExecuteNonQuery()
            End Using
            Inner = c
            _db = Path.GetFileNameWithoutExtension(f)
            _attached.Clear()
        End Sub

        ''' <summary>Readers handed out on this connection; closing the connection closes them (and ends their read locks).</summary>
        Friend ReadOnly Readers As New List(Of OleDbDataReader)

        Public Overrides Sub Close()
            If Inner Is Nothing Then Return
            For Each r In Readers
                r.Close()
            Next
            Readers.Clear()
            Inner.Close()
            Inner = Nothing
            Tx = Nothing
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            ' On a closed connection this opens the named database instead of throwing;
            ' OleDbConnection's ChangeDatabase throws InvalidOperationException when the
            ' connection is not open.
            If DbFile(databaseName) Is Nothing Then OpenFile(databaseName, 911)
            Close()
            OpenFile(databaseName, 911)
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return DirectCast(BeginDbTransaction(IsolationLevel.ReadCommitted), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            ' The isolation level is not passed on; on a closed connection Inner is Nothing, so
            ' this fails with NullReferenceException where OleDbConnection throws
            ' InvalidOperationException.
            Tx = New OleDbTransaction(Me, Inner.BeginTransaction())
            Return Tx
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ''' <summary>A database named in a three-part name while master is the current one.</summary>
        Friend Sub Attach(name As String)
            If _attached.Contains(name, StringComparer.OrdinalIgnoreCase) Then Return
            Dim f = DbFile(name)
            If f Is Nothing Then Throw New OleDbException("Database '" & name & "' does not exist. Make sure that the name is entered correctly.", OleDbException.DB_E_ERRORSINCOMMAND, 911)
            Run("ATTACH DATABASE " & "'" & f.Replace("'", "''") & "' AS [" & name & "]")
            _attached.Add(name)
        End Sub

        Friend Sub CreateDatabase(name As String)
            If DbFile(name) IsNot Nothing Then Throw New OleDbException("Database '" & name & "' already exists. Choose a different database name.", OleDbException.DB_E_ERRORSINCOMMAND, 1801)
            SqliteConnection.CreateFile(Path.Combine(Folder(), name & ".db"))
        End Sub

        Friend Sub DropDatabase(name As String)
            Dim f = DbFile(name)
            If f Is Nothing OrElse name.Equals("master", StringComparison.OrdinalIgnoreCase) Then
                Throw New OleDbException("Cannot drop the database '" & name & "', because it does not exist or you do not have permission.", OleDbException.DB_E_ERRORSINCOMMAND, 3701)
            End If
            If name.Equals(_db, StringComparison.OrdinalIgnoreCase) Then
                Throw New OleDbException("Cannot drop database """ & name & """ because it is currently in use.", OleDbException.DB_E_ERRORSINCOMMAND, 3702)
            End If
            File.Delete(f)
        End Sub

        ''' <summary>ALTER TABLE ... ADD DEFAULT ... FOR col: SQLite keeps defaults only in the stored CREATE text, which is edited in place
        ''' (a change that leaves the stored rows as they are).</summary>
        Friend Sub SetDefault(table As String, column As String, expr As String)
            Dim sql As String = Nothing, name As String = Nothing
            Using c = Inner.CreateCommand()
                c.CommandText = "SELECT sql, name FROM sqlite_master WHERE type = 'table' AND name = @t COLLATE NOCASE"
                c.Parameters.Add(New SqliteParameter("@t", table))
                Using r = c.ExecuteReader()
                    If r.Read() Then sql = r.GetString(0) : name = r.GetString(1)
                End Using
            End Using
            If sql Is Nothing Then Throw New OleDbException("Cannot find the object """ & table & """ because it does not exist or you do not have permissions.", OleDbException.DB_E_ERRORSINCOMMAND, 4902)
            Dim lines = sql.Split(ChrW(10))
            Dim i = Array.FindIndex(lines, Function(l) l.TrimStart().StartsWith("[" & column & "]", StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New OleDbException("Invalid column name '" & column & "'.", OleDbException.DB_E_ERRORSINCOMMAND, 1911)
            Dim l0 = lines(i)
            Dim comma = l0.EndsWith(",")
            If comma Then l0 = l0.Substring(0, l0.Length - 1)
            Dim d = l0.IndexOf(" DEFAULT (", StringComparison.Ordinal)
            If d >= 0 Then l0 = l0.Substring(0, d)
            lines(i) = l0 & " DEFAULT (" & expr & ")" & If(comma, ",", "")
            Dim version = Convert.ToInt64(Scalar("PRAGMA schema_version"))
            Run("PRAGMA writable_schema = ON")
            Using c = Inner.CreateCommand()
                c.CommandText = "UPDATE sqlite_master SET sql = @s WHERE type = 'table' AND name = @n"
                c.Parameters.Add(New SqliteParameter("@s", String.Join(vbLf, lines)))
                c.Parameters.Add(New SqliteParameter("@n", name))
                c.ExecuteNonQuery()
            End Using
            Run("PRAGMA writable_schema = OFF")
            Run("PRAGMA schema_version = " & (version + 1))
        End Sub

        Friend Sub Run(sql As String)
            Using c = Inner.CreateCommand()
                c.CommandText = sql
                c.ExecuteNonQuery()
            End Using
        End Sub

        Friend Function Scalar(sql As String) As Object
            Using c = Inner.CreateCommand()
                c.CommandText = sql
                If Tx IsNot Nothing Then c.Transaction = Tx.Inner
                Return c.ExecuteScalar()
            End Using
        End Function

        ' ---- what the T-SQL translation needs to know of the schema (cached per file and schema version) ----

        Private Class SchemaInfo
            Public Version As Long
            Public Tables As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
            Public Order As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
            Public All As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        End Class

        Private Shared ReadOnly Cache As New Dictionary(Of String, SchemaInfo)

        Private Function Info() As SchemaInfo
            Dim key = Inner.DataSource & "|" & Inner.ConnectionString
            Dim v = Convert.ToInt64(Scalar("PRAGMA schema_version"))
            SyncLock Cache
                Dim s As SchemaInfo = Nothing
                If Cache.TryGetValue(key, s) AndAlso s.Version = v Then Return s
                s = New SchemaInfo With {.Version = v}
                Using c = Inner.CreateCommand()
                    c.CommandText = "SELECT m.name, p.name, upper(p.type) FROM sqlite_master m JOIN pragma_table_info(m.name) p WHERE m.type IN ('table', 'view') ORDER BY m.name, p.cid"
                    If Tx IsNot Nothing Then c.Transaction = Tx.Inner
                    Using r = c.ExecuteReader()
                        While r.Read()
                            Dim t = r.GetString(0), col = r.GetString(1), ty = If(r.IsDBNull(2), "", r.GetString(2))
                            Dim k = If(ty = "BIT", "B", If(ty = "DATETIME", "D", ""))
                            If Not s.Tables.ContainsKey(t) Then s.Tables(t) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) : s.Order(t) = New List(Of String)
                            s.Tables(t)(col) = k
                            s.Order(t).Add(col)
                            Dim prev As String = Nothing
                            If s.All.TryGetValue(col, prev) AndAlso prev <> k Then s.All(col) = "" Else s.All(col) = k
                        End While
                    End Using
                End Using
                Cache(key) = s
                Return s
            End SyncLock
        End Function

        Private ReadOnly Property IsMaster As Boolean Implements ISchema.IsMaster
            Get
                Return _db.Equals("master", StringComparison.OrdinalIgnoreCase)
            End Get
        End Property

        Private Function ColType(table As String, column As String) As String Implements ISchema.ColType
            Dim s = Info()
            Dim cols As Dictionary(Of String, String) = Nothing
            Dim r As String = Nothing
            If table IsNot Nothing AndAlso s.Tables.TryGetValue(table, cols) AndAlso cols.TryGetValue(column, r) Then Return r
            If s.All.TryGetValue(column, r) Then Return r
            Return Nothing
        End Function

        Private Function Columns(table As String) As List(Of String) Implements ISchema.Columns
            Dim r As List(Of String) = Nothing
            If Info().Order.TryGetValue(table, r) Then Return r
            Return New List(Of String)
        End Function
    End Class

End Namespace
