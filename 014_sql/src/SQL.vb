Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Globalization

''' <summary>
''' Data access over OleDb: each call opens a new connection from the one shared connection string
''' and turns SQL text into a string, a string array or a (column, row) string matrix. Init must run
''' first, because getConnectionString throws while sqlConnectionString is Nothing, and every
''' logical database name it accepts resolves to that same string. All database access goes through
''' the run* helpers; the domain functions below build SQL text, mostly by concatenation with
''' sqlText escaping, and hand it to them. Errors while opening or executing are caught, logged
''' through logEvent and classified through DBError, and callers get a fallback value instead.
''' </summary>
Public Module SQL
    Public ReadOnly sql_dll_Version As String = "3.4" ' 11.04.2019 - Eigenen log defekt
    ''' <summary>
    ''' Logical name used by most Termin, Startparameter, Datenaustausch and DTAFile statements;
    ''' getConnectionString maps it, like the other accepted names, to sqlConnectionString.
    ''' </summary>
    Public Const DefaultConnection As String = "Minezo"
    ''' <summary>
    ''' Shared by every call and Nothing until Init runs; while it is Nothing, getConnectionString
    ''' throws, so no query helper can run before Init.
    ''' </summary>
    Public sqlConnectionString As String = Nothing

    ''' <summary>
    ''' Raised only by log, with a LogEventArgs carrying both message parts and a sender of Nothing.
    ''' </summary>
    Public Event logEvent(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised by DBErrorMessage after a caught database exception; it carries the function name,
    ''' the SQL text, the full exception text and a SQLErrors code.
    ''' </summary>
    Public Event DBError(ByVal sender As Object, ByVal e As ErrorEventArgs)
    ''' <summary>
    ''' Set by the two-argument Init and by ReInitZuzahlung; the one-argument Init leaves it
    ''' unchanged. Nothing in this module reads it, so it is stored for other code.
    ''' </summary>
    Public zuzahlungTermingenau As Boolean = False
    ''' <summary>
    ''' When True, each run* query helper passes its SQL text to log before opening the connection.
    ''' </summary>
    Public ErweitertesDebugging As Boolean = False

    Public Sub DebgMsg(ByVal msg As String, ByVal msg1 As String)
    End Sub

    ''' <summary>
    ''' Packs both strings into LogEventArgs and raises logEvent; without a subscriber the message
    ''' is lost. The helpers' catch blocks call it twice per failure, once with the exception text
    ''' and once with the SQL text.
    ''' </summary>
    Public Sub log(msg As String, msg1 As String)

        Dim args As New LogEventArgs
        args.msg = msg
        args.msg1 = msg1
        RaiseEvent logEvent(Nothing, args)
    End Sub
    ''' <summary>
    ''' Classifies a caught exception and raises DBError. The code starts at UnknownErr, and only an
    ''' OleDbException can change that: ErrorCode &amp;H80040E2F becomes KeyDuplicate and
    ''' &amp;H80004005 becomes DataTypeMismatch. Any other exception type or code keeps UnknownErr.
    ''' </summary>
    Public Sub DBErrorMessage(ex As Exception, sql As String, fName As String)

        Dim oleDbEx As OleDb.OleDbException
        oleDbEx = TryCast(ex, OleDb.OleDbException)
        Dim args As New ErrorEventArgs
        args.funName = fName
        args.sqlCommand = sql
        args.ErrCode = SQLErrors.UnknownErr
        args.exceptionText = ex.ToString
        If oleDbEx IsNot Nothing Then
            If oleDbEx.ErrorCode = &H80040E2F Then
                args.ErrCode = SQLErrors.KeyDuplicate
            End If
            If oleDbEx.ErrorCode = &H80004005 Then
                args.ErrCode = SQLErrors.DataTypeMismatch
            End If
        End If
        RaiseEvent DBError(Nothing, args)
    End Sub

    ''' <summary>
    ''' Escapes text for use inside a single-quoted SQL literal by doubling each apostrophe, so it's
    ''' becomes it''s. The caller writes the surrounding quotes. Nothing comes back unchanged; when
    ''' a caller places it between quotes, VB concatenation treats it as empty and the literal
    ''' becomes ''.
    ''' </summary>
    Private Function sqlText(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' One Begleitschein row. InsertBegleitschein writes each field as a quoted string into the
    ''' column of the same name.
    ''' </summary>
    Public Structure sBegleitschein
        Public IK_Kasse As String
        Public Name_Kasse As String
        Public Name_LE As String
        Public Vorname_LE As String
        Public PLZ_LE As String
        Public Ort_LE As String
        Public Strasse_LE As String
        Public IK_LE As String
        Public Rechnungsnummer As String
        Public Rechnungsdatum As String
        Public Anzahl_Anlagen As String
        Public Erzeugt As String
        Public Anrede_Adresse As String
        Public Name_Adresse As String
        Public Name2_Adresse As String
        Public Strasse_Adresse As String
        Public PLZ_Adresse As String
        Public Ort_Adresse As String
        Public PLZ_Postfach As String
        Public Nummer_Postfach As String
        Public DTAFile As String
        Public DTAPath As String
    End Structure

    ''' <summary>
    ''' Must run before any query. It stores the connection string used for every logical database
    ''' name, together with the zuzahlung flag.
    ''' </summary>
    Public Sub Init(ByVal connectionString As String, zuzahlung As Boolean)
        sqlConnectionString = connectionString
        zuzahlungTermingenau = zuzahlung
    End Sub
    ''' <summary>
    ''' Sets only the connection string; zuzahlungTermingenau keeps its current value.
    ''' </summary>
    Public Sub Init(ByVal connectionString As String)
        sqlConnectionString = connectionString
    End Sub
    Public Sub ReInitZuzahlung(ByVal zuzahlung As Boolean)
        zuzahlungTermingenau = zuzahlung
    End Sub

    Public Sub MyOnChanged(ByVal caller As Object, ByVal e As SqlNotificationEventArgs)
    End Sub
    ''' <summary>
    ''' Goes through runSelectAtomicSql, so an empty DB_Version table or a failed query returns a
    ''' single space instead of throwing.
    ''' </summary>
    Public Function sqlReadBDVersion() As String
        Dim sql As String
        sql = "SELECT DB_Version FROM DB_Version"
        Return runSelectAtomicSql("BEHANDLUNG_64", sql)

    End Function

    ''' <summary>
    ''' Same path as sqlReadBDVersion: only the first row of DB_Version is read, and a single space
    ''' means no row or an error.
    ''' </summary>
    Public Function sqlReadBDBuildscript() As String
        Dim sql As String
        sql = "SELECT DB_Buildscript FROM DB_Version"
        Return runSelectAtomicSql("BEHANDLUNG_64", sql)

    End Function
    ''' <summary>
    ''' Maps a logical database name to a connection string. All four names in the Select resolve to
    ''' sqlConnectionString, so the name only has to be one of them; any other name leaves the
    ''' result as the text NOTHING.
    ''' </summary>
    Public Function getConnectionString(dbName As String) As String
        Dim con As String = "NOTHING"
        ' The helpers call this before their Try block, so this exception reaches the caller
        ' directly instead of being logged or raised through DBError.
        If (sqlConnectionString Is Nothing) Then
            Throw New Exception("SQL:ConnectionStringNotSet")
        End If

        Select Case dbName
            Case DefaultConnection

                con = sqlConnectionString

            Case "Jalnevan32"

                con = sqlConnectionString
            Case "ERGO_32"

                con = sqlConnectionString
            Case "BEHANDLUNG_64"

                con = sqlConnectionString

        End Select

        Return con
    End Function
    ''' <summary>
    ''' Returns the first column of the first row as text; for example, SELECT DB_Version on a row
    ''' holding 12 returns "12". A NULL column gives "". When there is no row, or any step inside
    ''' the Try fails, the result is a single space, and several callers test for that value.
    ''' </summary>
    Public Function runSelectAtomicSql(ByVal dbname As String, ByVal Sqlcmd As String, ByVal ParamArray values() As Object) As String

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim res As String
        ' The single space is the marker for "no row or failed", and callers compare against it,
        ' so it must not change to "" or Nothing.
        res = " "
        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runSelectAtomicSql: ", Sqlcmd)

        Try


            conn.Open()
            cmd.CommandText = Sqlcmd
            ' OleDb binds parameters by position, so each value fills the next ? in Sqlcmd in
            ' order. The "?" name given to AddWithValue plays no part, and the count of values
            ' must match the count of placeholders.
            For Each v In values : cmd.Parameters.AddWithValue("?", v) : Next

            Dim reader As OleDb.OleDbDataReader

            reader = cmd.ExecuteReader
            ' One Read is enough. HasRows then tells an empty result apart from a real first row,
            ' so the column is only read when a row exists.
            reader.Read()

            If reader.HasRows Then

                res = reader.Item(0).ToString
            End If
            conn.Close()

        Catch ex As Exception
            log("sql", ex.ToString)
            log("sql-Information sqlCommand:", Sqlcmd)
            DBErrorMessage(ex, Sqlcmd, "runSelectAtomicSql")
        Finally
            ' Runs after success and after an exception alike, so the connection is closed even
            ' when Open or ExecuteReader threw.
            conn.Close()
        End Try
        runSelectAtomicSql = res

    End Function
    ''' <summary>
    ''' Returns True when the statement opens and executes without an exception and False otherwise.
    ''' No rows are read, and unlike the other helpers a failure is neither logged nor raised
    ''' through DBError.
    ''' </summary>
    Public Function runTestSql(ByVal dbname As String, ByVal Sqlcmd As String) As Boolean

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand

        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runTestSql: ", Sqlcmd)

        Try

            conn.Open()
            cmd.CommandText = Sqlcmd

            Dim reader As OleDb.OleDbDataReader

            reader = cmd.ExecuteReader
            conn.Close()

        Catch ex As Exception
            Return False
        Finally
            conn.Close()
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Collects the first column of every row into an array that grows by one element per row; rows
    ''' 4, 7 and 9 give {"4","7","9"}. Both an empty result and a failure before the first row
    ''' return Nothing, so callers test for Nothing rather than for length zero.
    ''' </summary>
    Public Function runSelectSql(ByVal dbname As String, ByVal Sqlcmd As String) As String()

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim res() As String = Nothing
        Dim i As Integer = 0
        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runSelectSql: ", Sqlcmd)

        Try


            conn.Open()
            cmd.CommandText = Sqlcmd

            Dim reader As OleDb.OleDbDataReader

            reader = cmd.ExecuteReader

            Do While reader.Read()
                ' ReDim Preserve keeps the earlier rows. Before the increment, i is both the new
                ' upper bound and the number of rows read so far.
                ReDim Preserve res(i)
                res(i) = reader.Item(0).ToString
                i += 1
            Loop
            conn.Close()

        Catch ex As Exception
            ' Rows read before the failure stay in res and are returned after the logging.
            log("sql", ex.ToString)
            log("sql-Information sqlCommand:", Sqlcmd)
            DBErrorMessage(ex, Sqlcmd, "runSelectSql")
        Finally
            conn.Close()
        End Try


        runSelectSql = res

    End Function

    ''' <summary>
    ''' Executes a statement that returns no data, binding values to ? placeholders in order, as
    ''' runSelectAtomicSql does. It returns True when the statement ran and False after logging and
    ''' raising DBError.
    ''' </summary>
    Public Function runUpdateAtomicSql(ByVal dbname As String, ByVal Sqlcmd As String, ByVal ParamArray values() As Object) As Boolean

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand


        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runUpdateAtomicSql: ", Sqlcmd)

        Try

            conn.Open()
            cmd.CommandText = Sqlcmd
            For Each v In values : cmd.Parameters.AddWithValue("?", v) : Next

            Dim reader As OleDb.OleDbDataReader
            ' ExecuteReader also runs INSERT, UPDATE and DELETE here; the reader it returns is
            ' never read.
            reader = cmd.ExecuteReader
            conn.Close()
        Catch ex As Exception
            log("sql", ex.ToString)
            log("sql-Information sqlCommand:", Sqlcmd)
            DBErrorMessage(ex, Sqlcmd, "runUpdateAtomicSql")
            Return False
        Finally
            conn.Close()
        End Try
        Return True

    End Function

    Public Function runUpdateAtomicSqlGetIDentity(ByVal dbname As String, ByVal Sqlcmd As String) As Integer

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand


        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runUpdateAtomicSqlGetIDentity: ", Sqlcmd)

        Try

            conn.Open()
            cmd.CommandText = Sqlcmd

            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()

            cmd.CommandText = "SELECT @@Identity "
            ' ExecuteScalar returns an Object, which is converted implicitly to the Integer return
            ' value. If that conversion throws, the Catch leaves the result at 0.
            runUpdateAtomicSqlGetIDentity = cmd.ExecuteScalar
            conn.Close()
        Catch ex As Exception
            log("sql", ex.ToString)
            log("sql-Information sqlCommand:", Sqlcmd)
            DBErrorMessage(ex, Sqlcmd, "runUpdateAtomicSqlGetIDentity")

        Finally
            conn.Close()
        End Try


    End Function

    ''' <summary>
    ''' Raised once per row read by both runSelectMultiColSql overloads; n is the zero-based row
    ''' index, and sender and e are always Nothing, so it serves only as a progress counter.
    ''' </summary>
    Public Event LoadEvent(ByVal sender As Object, ByVal e As EventArgs, ByVal n As Integer)


    ''' <summary>
    ''' Reads the first r columns of every row into a matrix indexed (column, row). Rows sit on the
    ''' second dimension because ReDim Preserve can only resize the last dimension. The first
    ''' dimension has upper bound r, one slot more than the columns filled, and that spare slot
    ''' stays Nothing. An empty result still returns res(r,0) filled with Nothing;
    ''' getAnzahlDatensaetze tells this apart from one row.
    ''' </summary>
    Public Function runSelectMultiColSql(ByVal dbname As String, ByVal Sqlcmd As String, ByVal r As Integer) As String(,)

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader

        Dim i As Integer = 0
        Dim j As Integer

        Dim res(r, 0) As String


        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runSelectMultiColSql: ", Sqlcmd)

        Try
            conn.Open()
            cmd.CommandText = Sqlcmd

            reader = cmd.ExecuteReader

            While reader.Read()
                ' Example with r = 2 and rows (A,B) and (C,D): after the second pass the array is
                ' res(2,1), with res(0,0)=A, res(1,0)=B, res(0,1)=C, res(1,1)=D, and res(2,0) and
                ' res(2,1) still Nothing.
                ReDim Preserve res(r, i)
                For j = 0 To r - 1
                    ' Convert.ToString turns DBNull into "", so NULL columns read back as "" while
                    ' unfilled slots stay Nothing. If r exceeds the query's column count,
                    ' reader(j) throws and the read ends in the Catch with the rows read so far.
                    res(j, i) = Convert.ToString(reader(j))
                Next
                RaiseEvent LoadEvent(Nothing, Nothing, i)
                i += 1
            End While
            conn.Close()

        Catch ex As Exception
            log("sql", ex.ToString)
            log("sql-Information sqlCommand:", Sqlcmd)
            DBErrorMessage(ex, Sqlcmd, "runSelectMultiColSql")
        Finally
            conn.Close()
        End Try

        Return res

    End Function

    ''' <summary>
    ''' Same (column, row) layout, but the matrix is allocated once as res(r, size) and never grown.
    ''' It holds size+1 rows, and a further row throws inside the Try, so later rows are dropped
    ''' after logging. The callers pass a COUNT(*) taken just before, so a count of 3 gives four row
    ''' slots, the last left Nothing, and getAnzahlDatensaetze reports 4.
    ''' </summary>
    Public Function runSelectMultiColSql(ByVal dbname As String, ByVal Sqlcmd As String, ByVal r As Integer, ByVal size As Integer) As String(,)

        Dim conn As New OleDb.OleDbConnection
        Dim cmd As New OleDb.OleDbCommand
        Dim reader As OleDb.OleDbDataReader

        Dim i As Integer = 0
        Dim j As Integer
        Dim res(r, size) As String


        conn.ConnectionString = getConnectionString(dbname)
        cmd.Connection = conn

        If ErweitertesDebugging Then log("runSelectMultiColSql: ", Sqlcmd)

        Try
            conn.Open()
            cmd.CommandText = Sqlcmd

            reader = cmd.ExecuteReader

            While reader.Read()

                For j = 0 To r - 1
                    res(j, i) = Convert.ToString(reader(j))
                Next
                RaiseEvent LoadEvent(Nothing, Nothing, i)
                i += 1
            End While
            conn.Close()

        Catch ex As Exception
            log("sql", ex.ToString)
            log("sql-Information sqlCommand:", Sqlcmd)
            DBErrorMessage(ex, Sqlcmd, "runSelectMultiColSql")
        Finally
            conn.Close()
        End Try

        Return res

    End Function


    ''' <summary>
    ''' Joins two equally long arrays element by element with a space between them, so
    ''' {"10:00","11:00"} and {"A","B"} give {"10:00 A","11:00 B"}. Either array Nothing, or
    ''' different lengths, returns Nothing. For two empty arrays the write to res(0) throws inside
    ''' the Try, is logged, and an empty array is returned.
    ''' </summary>
    Public Function arrayMerge(ByRef array1() As String, ByRef array2() As String) As String()
        Dim i = 0
        Dim res(), str As String
        If array1 Is Nothing Or array2 Is Nothing Then
            Return Nothing
        End If
        If array1.Length <> array2.Length Then
            Return Nothing
        End If
        Try
            ReDim res(array1.Length - 1)
            res(0) = " "
        Catch ex As Exception
            log("sql", ex.ToString)
        End Try
        ' str only drives the number of passes; i addresses the same position in both arrays.
        For Each str In array1
            res(i) = array1(i) & " " & array2(i)
            i += 1
        Next

        Return res
    End Function

    ''' <summary>
    ''' Counts the rows of a matrix from runSelectMultiColSql by dividing its total length by the
    ''' size of the first dimension; res(4,2) has Length 15 and GetUpperBound(0) 4, giving 15 / 5 =
    ''' 3. A count of 1 is ambiguous, because an empty result also has one row slot, so
    ''' checkSingleDataset decides between 1 and 0. Nothing gives 0.
    ''' </summary>
    Public Function getAnzahlDatensaetze(ByVal s As String(,))

        If s Is Nothing Then
            Return 0
        End If

        Dim rows As Integer = s.GetUpperBound(0) 'Anzahl Spalten
        ' The division is exact, because Length is always a multiple of the first dimension's
        ' size.
        Dim AnzahlDatensaetze As Integer = s.Length / (rows + 1)
        If AnzahlDatensaetze = 1 Then AnzahlDatensaetze = checkSingleDataset(s)

        Return AnzahlDatensaetze

    End Function


    ''' <summary>
    ''' Returns 1 if any of row 0's filled column slots holds text, otherwise 0. The loop stops
    ''' before the last first-dimension slot because runSelectMultiColSql never fills that spare
    ''' slot. VB compares Nothing and "" as equal, so a single row whose columns are all NULL also
    ''' counts as 0.
    ''' </summary>
    Public Function checkSingleDataset(ByVal s As String(,)) As Integer
        Dim i As Integer
        Dim Anzahl As Integer = 0
        For i = 0 To s.GetUpperBound(0) - 1
            If s(i, 0) <> vbNullString Then Anzahl = 1
        Next
        Return Anzahl

    End Function


    ''' <summary>
    ''' Copies row ds of a (column, row) matrix into a one-dimensional array with one element per
    ''' first-dimension slot, including the spare slot, so a matrix from runSelectMultiColSql(…, 4)
    ''' yields five elements with the fifth Nothing. A ds beyond the row count throws to the caller.
    ''' For an empty result, row 0 exists and comes back filled with Nothing, so the Load…FromID
    ''' functions return a non-empty array even when nothing matched.
    ''' </summary>
    Public Function getDatensatz(ByVal s(,) As String, ByVal ds As Integer) As String()

        If s Is Nothing Then
            Return Nothing
        End If

        Dim rows As Integer = s.GetUpperBound(0) 'Anzahl Spalten
        Dim cur(rows) As String
        For i = 0 To rows
            cur(i) = s(i, ds)
        Next

        Return cur

    End Function

    ''' <summary>
    ''' Builds INSERT INTO table(c1,…) VALUES (v1,…) and returns the new identity from
    ''' runUpdateAtomicSqlGetIDentity. The values go into the SQL text exactly as given, so strings
    ''' must already carry quotes and escaping; colls {"A","B"} and values {"'x'","1"} give INSERT
    ''' INTO T(A,B) VALUES ('x',1). A length mismatch shows a message box and returns 0 without
    ''' touching the database.
    ''' </summary>
    Public Function insertIntoSql(ByVal dbName As String, table As String, ByVal colls As String(), ByVal values As String()) As Integer
        Dim i As Integer = 0
        If colls.Length <> values.Length Then
            MsgBox("Assertion bei insertIntoSQL, Längen sind unterschiedlich", MsgBoxStyle.OkOnly, "Assertion")
            Return 0
        End If

        Dim sql As String = "INSERT INTO " & table & "("
        For i = 0 To colls.Length - 1
            If i < colls.Length - 1 Then
                sql = sql & colls(i) & ","
            Else
                sql = sql & colls(i)
            End If
        Next
        sql = sql & ") VALUES ("
        For i = 0 To values.Length - 1
            ' Comparing with colls.Length works here because the lengths were checked equal above;
            ' only the last value is written without a trailing comma.
            If i < colls.Length - 1 Then
                sql = sql & values(i) & ","
            Else
                sql = sql & values(i)
            End If
        Next
        sql = sql & ")"

        insertIntoSql = runUpdateAtomicSqlGetIDentity(dbName, sql)
        Return insertIntoSql

    End Function


    ''' <summary>
    ''' Follows three links. The Heilmittel row gives its Behandlung_IDX, that Behandlungen_ERGO_64
    ''' row gives the patient number, and the Patienten row gives the name. If a link finds no row,
    ''' runSelectAtomicSql returns a single space and Convert.ToInt32 throws a FormatException to
    ''' the caller.
    ''' </summary>
    Public Function LoadPatientNameForTerminBehaIDX(ByVal BehaIDX As Integer) As String

        Dim sqlcmd As String

        sqlcmd = "SELECT Behandlung_IDX FROM Heilmittel WHERE IDX = " & Convert.ToString(BehaIDX)
        Dim VerordnungsID As Integer = Convert.ToInt32(runSelectAtomicSql("BEHANDLUNG_64", sqlcmd))
        sqlcmd = "SELECT Patient FROM Behandlungen_ERGO_64 WHERE IDX = " & Convert.ToString(VerordnungsID)
        Dim PatientenId As Integer = Convert.ToInt32(runSelectAtomicSql("BEHANDLUNG_64", sqlcmd))
        sqlcmd = "SELECT Vorname, Nachname FROM Patienten WHERE Satz_Nr = " & Convert.ToString(PatientenId)


        Dim sres As String(,) = runSelectMultiColSql("ERGO_32", sqlcmd, 2)

        ' sres is (column, row), so (0,0) is Vorname and (1,0) Nachname of the first row. With no
        ' patient row both are Nothing and the result is a single space.
        Return sres(0, 0) & " " & sres(1, 0)

    End Function

    ''' <summary>
    ''' Looks up the user's lfdnr by first name in Benutzer, counts that therapist's Termin rows,
    ''' then loads 14 columns through the runSelectMultiColSql overload that preallocates by the
    ''' count. If several Benutzer rows share the first name, only the first lfdnr is used.
    ''' </summary>
    Public Function LoadTermineForUser(ByVal user As String) As String(,)
        Dim sqlcmd As String

        Dim s As String(,)

        sqlcmd = "SELECT lfdnr FROM Benutzer WHERE Vorname = '" & sqlText(Convert.ToString(user)) & "'"
        Dim UserIDX As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql("Jalnevan32", sqlcmd))
        ' The count sizes the result array, so its WHERE must match the SELECT below; a looser
        ' SELECT loses the rows beyond the array.
        sqlcmd = "SELECT COUNT(*) FROM [ALGE].[dbo].[Termin] where Therapeut = " & UserIDX.ToString
        Dim tAnzahl As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, sqlcmd))
        sqlcmd = "SELECT [IDX],[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text],[Kategorie],[Standort],[Resource] FROM Termin WHERE Therapeut = " & Convert.ToString(UserIDX)
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 14, tAnzahl)

        Return s

    End Function

    ''' <summary>
    ''' The range version, loading 16 columns (adding HMVTyp and faktor). Both dates are sent as
    ''' dd.MM.yyyy and read with CONVERT style 104, so only the day counts. Datum must fall on or
    ''' after von's midnight, and Uhrzeit, which InsertTermin fills with the end time, on or before
    ''' bis's midnight.
    ''' </summary>
    Public Function LoadTermineForUser(ByVal user As String, ByVal von As DateTime, ByVal bis As DateTime) As String(,)
        Dim sqlcmd As String

        Dim s As String(,)

        sqlcmd = "SELECT lfdnr FROM Benutzer WHERE Vorname = '" & sqlText(Convert.ToString(user)) & "'"
        Dim UserIDX As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql("Jalnevan32", sqlcmd))
        ' Repeats the SELECT's filter exactly; changing one without the other breaks the sizing of
        ' the result array.
        sqlcmd = "SELECT COUNT(*) FROM [ALGE].[dbo].[Termin] where Therapeut = " & UserIDX.ToString & " and Datum >= CONVERT(DATETIME,'" & von.ToString("dd.MM.yyyy") & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & bis.ToString("dd.MM.yyyy") & "', 104)"
        Dim tAnzahl As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, sqlcmd))
        sqlcmd = "SELECT [IDX],[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text],[Kategorie],[Standort],[Resource],[HMVTyp],[faktor] FROM Termin WHERE Therapeut = " & Convert.ToString(UserIDX) & " and Datum >= CONVERT(DATETIME,'" & von.ToString("dd.MM.yyyy") & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & bis.ToString("dd.MM.yyyy") & "', 104)"
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 16, tAnzahl)

        Return s

    End Function

    ''' <summary>
    ''' Adds a Standort filter to the range version; the same filter must appear in both the count
    ''' and the SELECT.
    ''' </summary>
    Public Function LoadTermineForUser(ByVal user As String, ByVal von As DateTime, ByVal bis As DateTime, ByVal standort As Integer) As String(,)
        Dim sqlcmd As String

        Dim s As String(,)

        sqlcmd = "SELECT lfdnr FROM Benutzer WHERE Vorname = '" & sqlText(Convert.ToString(user)) & "'"
        Dim UserIDX As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql("Jalnevan32", sqlcmd))
        sqlcmd = "SELECT COUNT(*) FROM [ALGE].[dbo].[Termin] where Standort = " & standort.ToString & " and Therapeut = " & UserIDX.ToString & " and Datum >= CONVERT(DATETIME,'" & von.ToString("dd.MM.yyyy") & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & bis.ToString("dd.MM.yyyy") & "', 104)"
        Dim tAnzahl As Integer = tools.tools.saveCastToInteger(runSelectAtomicSql(DefaultConnection, sqlcmd))
        sqlcmd = "SELECT [IDX],[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text],[Kategorie],[Standort],[Resource],[HMVTyp],[faktor] FROM Termin WHERE Standort = " & standort.ToString & " and Therapeut = " & Convert.ToString(UserIDX) & " and Datum >= CONVERT(DATETIME,'" & von.ToString("dd.MM.yyyy") & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & bis.ToString("dd.MM.yyyy") & "', 104)"
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 16, tAnzahl)

        Return s

    End Function

    ''' <summary>
    ''' Takes the therapist number directly, so no Benutzer lookup happens. It loads 12 columns with
    ''' the growing overload, which needs no prior count; the date rule is the same as above.
    ''' </summary>
    Public Function LoadTermineForUser(ByVal userId As Integer, ByVal von As DateTime, ByVal bis As DateTime) As String(,)
        Dim sqlcmd As String
        Dim s As String(,)
        sqlcmd = "SELECT  [IDX], [Therapeut], [Datum], [Uhrzeit], [Behandlung_IDX], [Behandlung_2], [Bemerkung], [Zugeordnet], [Patient], [Subject], [Text], [Kategorie]" & _
                 " FROM [ALGE].[dbo].[Termin] WHERE Therapeut = " & Convert.ToString(userId) & " and Datum >= CONVERT(DATETIME,'" & von.ToString("dd.MM.yyyy") & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & bis.ToString("dd.MM.yyyy") & "', 104)"
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 12)

        Return s

    End Function

    ''' <summary>
    ''' von and bis must already be text in the dd.mm.yyyy form that CONVERT style 104 reads; they
    ''' are escaped with sqlText. Rows whose alarm is not NULL are left out, and 13 columns are
    ''' loaded, ending with Standort.
    ''' </summary>
    Public Function LoadTermineForUserTime(ByVal userId As Integer, ByVal von As String, ByVal bis As String) As String(,)
        Dim sqlcmd As String
        Dim s As String(,)

        sqlcmd = "SELECT  [IDX], [Therapeut], [Datum], [Uhrzeit], [Behandlung_IDX], [Behandlung_2], [Bemerkung], [Zugeordnet], [Patient], [Subject], [Text], [Kategorie],[Standort]" & _
                 "FROM Termin WHERE alarm is NULL and Therapeut = " & Convert.ToString(userId) & " and Datum >= CONVERT(DATETIME,'" & sqlText(von) & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & sqlText(bis) & "', 104)"
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 13)

        Return s

    End Function

    ''' <summary>
    ''' Covers all therapists: the Termin rows in the range whose reminder is still NULL, with
    ''' reminder itself as the 14th column.
    ''' </summary>
    Public Function LoadTermineToday(ByVal von As String, ByVal bis As String) As String(,)
        Dim sqlcmd As String
        Dim s As String(,)

        sqlcmd = "SELECT  [IDX], [Therapeut], [Datum], [Uhrzeit], [Behandlung_IDX], [Behandlung_2], [Bemerkung], [Zugeordnet], [Patient], [Subject], [Text], [Kategorie],[Standort],[reminder]" & _
                 " FROM Termin WHERE reminder is NULL  and Datum >= CONVERT(DATETIME,'" & sqlText(von) & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & sqlText(bis) & "', 104)"
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 14)

        Return s

    End Function

    ''' <summary>
    ''' userId is compared with the Patient column. It loads 12 columns, with the same day-based
    ''' range rule as LoadTermineForUser.
    ''' </summary>
    Public Function LoadTermineForPatient(ByVal userId As Integer, ByVal von As DateTime, ByVal bis As DateTime) As String(,)
        Dim sqlcmd As String
        Dim s As String(,)
        sqlcmd = "SELECT  [IDX], [Therapeut], [Datum], [Uhrzeit], [Behandlung_IDX], [Behandlung_2], [Bemerkung], [Zugeordnet], [Patient], [Subject], [Text], [Kategorie] FROM Termin WHERE Patient = " & Convert.ToString(userId) & " and Datum >= CONVERT(DATETIME,'" & von.ToString("dd.MM.yyyy") & "', 104) and Uhrzeit <= CONVERT(DATETIME,'" & bis.ToString("dd.MM.yyyy") & "', 104)"
        s = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 12)

        Return s

    End Function

    ''' <summary>
    ''' Convert.ToBoolean accepts "True" or "False". A missing row (a single space) or any other
    ''' text ends in the Catch and returns False.
    ''' </summary>
    Public Function isTerminZugeordnet(ByVal IDX As Integer) As Boolean
        Dim sqlcmd As String
        Dim item As String

        sqlcmd = "SELECT  [Zugeordnet] FROM Termin WHERE IDX = " & IDX.ToString
        item = runSelectAtomicSql(DefaultConnection, sqlcmd)
        Try
            isTerminZugeordnet = Convert.ToBoolean(item)
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Returns the first name for that lfdnr, or a single space when no row matches.
    ''' </summary>
    Public Function LoadUserFromIDX(ByVal idx As Integer) As String

        Dim sqlcmd As String
        sqlcmd = "SELECT Vorname FROM Benutzer WHERE lfdnr = " & Convert.ToString(idx)

        Return runSelectAtomicSql("Jalnevan32", sqlcmd)

    End Function

    ''' <summary>
    ''' Takes the first 26 columns of SELECT *, so the element positions follow the table's column
    ''' order. The array has 27 elements, the last Nothing.
    ''' </summary>
    Public Function LoadUserDataFullRowFromIDX(ByVal idx As Integer) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT * FROM Benutzer WHERE lfdnr = " & Convert.ToString(idx)

        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 26), 0)

    End Function

    ''' <summary>
    ''' Returns the rates for one position in the fixed order AOK, VDAK, Sonstige to Sonstige_3,
    ''' Privat_1, Privat_2, followed by the spare ninth element.
    ''' </summary>
    Public Function LoadAbrechnungssatz(ByVal Leistung As String) As String()

        Dim s As String(,)
        Dim num As Integer
        Dim sqlcmd As String
        sqlcmd = "SELECT  [AOK],[VDAK],[Sonstige],[Sonstige_1],[Sonstige_2],[Sonstige_3],[Privat_1],[Privat_2] FROM Verguetungssaetze_Neu WHERE [Position] = '" & sqlText(Convert.ToString(Leistung)) & "'"
        s = runSelectMultiColSql("ERGO_32", sqlcmd, 8)
        num = s.Length
        Return getDatensatz(s, 0)

    End Function

    ''' <summary>
    ''' Returns the Selbstbeteiligung of the position, or a single space when the position is not
    ''' listed.
    ''' </summary>
    Public Function LoadSelbstbeteiligung(ByVal Leistung As String) As String

        Dim sqlcmd As String

        sqlcmd = "SELECT Selbstbeteiligung FROM Verguetungssaetze_Neu WHERE [Position] = '" & sqlText(Convert.ToString(Leistung)) & "'"
        Return runSelectAtomicSql("ERGO_32", sqlcmd)

    End Function

    ''' <summary>
    ''' Returns the Leistung text for the position, or a single space when there is none.
    ''' </summary>
    Public Function LoadAbrechnungssatzLeitungsbeschreibung(ByVal Leistung As String) As String
        Dim sqlcmd As String
        sqlcmd = "SELECT [Leistung] FROM [ALGE].[dbo].[Verguetungssaetze_Neu] Where Position = '" & sqlText(Leistung) & "'"
        Return runSelectAtomicSql("Jalnevan32", sqlcmd)

    End Function


    ''' <summary>
    ''' Resolves the patient's Kasse number, then that Kasse's Saetze value, and returns it minus
    ''' one as a zero-based index, so Saetze 3 gives 2. Anything CDbl cannot parse, including the
    ''' single space for a missing row, also gives 0, the same as Saetze 1.
    ''' </summary>
    Public Function LoadVSatzForPatientNo(ByVal patient As Integer) As Integer

        Dim VSid As Integer
        Dim vsnr As String
        Dim Kasse As String
        Dim sqlcmd As String
        sqlcmd = "SELECT Mitgliedsnr FROM Patienten Where Satz_Nr = " & Convert.ToString(patient)
        vsnr = runSelectAtomicSql("ERGO_32", sqlcmd)
        sqlcmd = "SELECT Kasse FROM Patienten Where Satz_Nr = " & Convert.ToString(patient)
        Kasse = runSelectAtomicSql("ERGO_32", sqlcmd)
        sqlcmd = "SELECT Saetze FROM Krankenkassen Where Kassennr = '" & sqlText(Kasse) & "'"
        Kasse = runSelectAtomicSql("ERGO_32", sqlcmd)

        Try
            VSid = Convert.ToInt32(CDbl(Kasse) - 1)
        Catch ex As Exception
            VSid = 0
        End Try

        Return VSid

    End Function
    ''' <summary>
    ''' Returns the stored reference for a sender/receiver pair as five digits, so 42 becomes
    ''' "00042". When no row exists yet, one is inserted with 0 and "00000" is returned. This
    ''' function only reads; SetDatenaustauschreferenz stores the next value.
    ''' </summary>
    Public Function GetDatenaustauschreferenz(ByVal Sender As String, ByVal Empfaenger As String) As String

        Dim refNr As Integer
        Dim sqlcmd As String
        sqlcmd = "SELECT [Datenaustauschreferenz]  FROM [ALGE].[dbo].[Datenaustausch] where Absender = '" & sqlText(Sender) & "' and Empfaenger = '" & sqlText(Empfaenger) & "'"
        Dim dsVersion As String = runSelectAtomicSql(DefaultConnection, sqlcmd)

        ' A missing row arrives as a single space and a NULL value as ""; both count as "not
        ' present" here.
        If dsVersion Is Nothing Or dsVersion = " " Or dsVersion = "" Then
            sqlcmd = "INSERT INTO  [ALGE].[dbo].[Datenaustausch] (Absender,Empfaenger,Datenaustauschreferenz)" &
                " VALUES ('" & sqlText(Sender) & "','" & sqlText(Empfaenger) & "',0 )"
            runUpdateAtomicSql(DefaultConnection, sqlcmd)
        End If
        Try
            refNr = Convert.ToInt32(dsVersion)
        Catch
            refNr = 0
        End Try

        Return refNr.ToString("D5")

    End Function

    ''' <summary>
    ''' Overwrites the reference for the pair. If GetDatenaustauschreferenz has not created the pair
    ''' first, no row matches and nothing changes.
    ''' </summary>
    Public Sub SetDatenaustauschreferenz(ByVal Sender As String, ByVal Empfaenger As String, ByVal Ref As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Datenaustausch] SET [Datenaustauschreferenz] = " & Ref.ToString & " where Absender = '" & sqlText(Sender) & "' and Empfaenger = '" & sqlText(Empfaenger) & "'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' After the row is removed, the next GetDatenaustauschreferenz recreates it at 0.
    ''' </summary>
    Public Sub DeleteDatenaustauschreferenz(ByVal Sender As String, ByVal Empfaenger As String)

        Dim sqlcmd As String
        sqlcmd = "DELETE FROM [ALGE].[dbo].[Datenaustausch]  where Absender = '" & sqlText(Sender) & "' and Empfaenger = '" & sqlText(Empfaenger) & "'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Reads the File_ID counter from Startparameter; a missing row or non-numeric text gives 0.
    ''' The caller reads it here and writes the new value back with SetFileID, in two separate
    ''' statements.
    ''' </summary>
    Public Function GetFileID() As Integer

        Dim iid As Integer = 0
        Dim sqlcmd As String
        sqlcmd = "SELECT [Parameter_Value] FROM [ALGE].[dbo].[Startparameter] where Parameter_Name = 'File_ID'"
        Dim dsVersion As String = runSelectAtomicSql(DefaultConnection, sqlcmd)

        Try
            iid = Convert.ToInt32(dsVersion)
        Catch
            iid = 0
        End Try

        Return iid

    End Function

    ''' <summary>
    ''' Stores id as the new File_ID; the integer is written without quotes.
    ''' </summary>
    Public Sub SetFileID(ByVal id As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = " & id.ToString & "WHERE Parameter_Name = 'File_ID'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Sets File_ID back to 0, so the next GetFileID returns 0.
    ''' </summary>
    Public Sub ResetFileID()

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = 0 WHERE Parameter_Name = 'File_ID'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Same counter pattern as GetFileID, for the Beleg_ID row.
    ''' </summary>
    Public Function GetBelegID() As Integer

        Dim iid As Integer = 0
        Dim sqlcmd As String
        sqlcmd = "SELECT [Parameter_Value] FROM [ALGE].[dbo].[Startparameter] where Parameter_Name = 'Beleg_ID'"
        Dim dsVersion As String = runSelectAtomicSql(DefaultConnection, sqlcmd)

        Try
            iid = Convert.ToInt32(dsVersion)
        Catch
            iid = 0
        End Try

        Return iid

    End Function

    ''' <summary>
    ''' Stores id as the new Beleg_ID; the integer is written without quotes.
    ''' </summary>
    Public Sub SetBelegID(ByVal id As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = " & id.ToString & "WHERE Parameter_Name = 'Beleg_ID'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Sets Beleg_ID back to 0.
    ''' </summary>
    Public Sub ResetBelegID()

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = 0 WHERE Parameter_Name = 'Beleg_ID'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub


    ''' <summary>
    ''' Adds one DTAFile row per call; ReadDTAFile later returns the PathFile of the first matching
    ''' row.
    ''' </summary>
    Public Sub InsertDTAFile(ByVal Verordnung As String, ByVal FileURL As String)

        Dim sqlcmd As String
        sqlcmd = "INSERT INTO  [ALGE].[dbo].[DTAFile] (Verordnung,PathFile) VALUES ( '" & sqlText(Verordnung) & "','" & sqlText(FileURL) & "')"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Same as above, also storing RechngsNr as a quoted string.
    ''' </summary>
    Public Sub InsertDTAFile(ByVal Verordnung As String, ByVal FileURL As String, ByVal RechngsNr As String)

        Dim sqlcmd As String
        sqlcmd = "INSERT INTO  [ALGE].[dbo].[DTAFile] (Verordnung,PathFile,RechngsNr) VALUES ( '" & sqlText(Verordnung) & "','" & sqlText(FileURL) & "','" & sqlText(RechngsNr.ToString) & "')"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Returns the stored path for the Verordnung, or a single space when there is none.
    ''' </summary>
    Public Function ReadDTAFile(ByVal Verordnung As String) As String

        Dim sqlcmd As String
        sqlcmd = "SELECT [PathFile] FROM [ALGE].[dbo].[DTAFile] WHERE [Verordnung] = '" & sqlText(Verordnung) & "'"
        Return runSelectAtomicSql(DefaultConnection, sqlcmd)

    End Function

    ''' <summary>
    ''' Removes every DTAFile row of that Verordnung.
    ''' </summary>
    Public Sub DeleteDTAFile(ByVal Verordnung As String)

        Dim sqlcmd As String
        sqlcmd = "DELETE FROM  [ALGE].[dbo].[DTAFile] WHERE [Verordnung] = '" & sqlText(Verordnung) & "'"
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub


    ''' <summary>
    ''' Builds 22 parallel column/value entries, each value wrapped in quotes after sqlText, and
    ''' inserts them through insertIntoSql, discarding the returned identity. colls(i) and values(i)
    ''' must stay paired by index, and the order need not follow the structure (Erzeugt is entry
    ''' 17). A field left Nothing is stored as ''.
    ''' </summary>
    Public Sub InsertBegleitschein(bs As sBegleitschein)

        Dim colls(21) As String
        Dim values(21) As String

        colls(0) = "IK_Kasse"
        values(0) = "'" & sqlText(bs.IK_Kasse) & "'"
        colls(1) = "Name_Kasse"
        values(1) = "'" & sqlText(bs.Name_Kasse) & "'"
        colls(2) = "Name_LE"
        values(2) = "'" & sqlText(bs.Name_LE) & "'"
        colls(3) = "Vorname_LE"
        values(3) = "'" & sqlText(bs.Vorname_LE) & "'"
        colls(4) = "PLZ_LE"
        values(4) = "'" & sqlText(bs.PLZ_LE) & "'"
        colls(5) = "Ort_LE"
        values(5) = "'" & sqlText(bs.Ort_LE) & "'"
        colls(6) = "Strasse_LE"
        values(6) = "'" & sqlText(bs.Strasse_LE) & "'"
        colls(7) = "IK_LE"
        values(7) = "'" & sqlText(bs.IK_LE) & "'"
        colls(8) = "Rechnungsnummer"
        values(8) = "'" & sqlText(bs.Rechnungsnummer) & "'"
        colls(9) = "Rechnungsdatum"
        values(9) = "'" & sqlText(bs.Rechnungsdatum) & "'"
        colls(10) = "Anzahl_Anlagen"
        values(10) = "'" & sqlText(bs.Anzahl_Anlagen) & "'"
        colls(11) = "Anrede_Adresse"
        values(11) = "'" & sqlText(bs.Anrede_Adresse) & "'"
        colls(12) = "Name_Adresse"
        values(12) = "'" & sqlText(bs.Name_Adresse) & "'"
        colls(13) = "Name2_Adresse"
        values(13) = "'" & sqlText(bs.Name2_Adresse) & "'"
        colls(14) = "Strasse_Adresse"
        values(14) = "'" & sqlText(bs.Strasse_Adresse) & "'"
        colls(15) = "PLZ_Adresse"
        values(15) = "'" & sqlText(bs.PLZ_Adresse) & "'"
        colls(16) = "Ort_Adresse"
        values(16) = "'" & sqlText(bs.Ort_Adresse) & "'"
        colls(17) = "Erzeugt"
        values(17) = "'" & sqlText(bs.Erzeugt) & "'"
        colls(18) = "PLZ_Postfach"
        values(18) = "'" & sqlText(bs.PLZ_Postfach) & "'"
        colls(19) = "Nummer_Postfach"
        values(19) = "'" & sqlText(bs.Nummer_Postfach) & "'"
        colls(20) = "DTAFile"
        values(20) = "'" & sqlText(bs.DTAFile) & "'"
        colls(21) = "DTAPath"
        values(21) = "'" & sqlText(bs.DTAPath) & "'"

        insertIntoSql(DefaultConnection, "[ALGE].[dbo].[Begleitschein]", colls, values)

    End Sub


    ''' <summary>
    ''' Returns Vorname, Strasse, PLZ and Ort of the Benutzer with that BerIK, plus the spare fifth
    ''' element.
    ''' </summary>
    Public Function LoadUserDataFromIK(ByVal ik As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT Vorname,Strasse,PLZ,Ort  FROM [ALGE].[dbo].[Benutzer] WHERE BerIK = '" & sqlText(ik) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 4), 0)

    End Function

    ''' <summary>
    ''' Returns Anrede, Kassenname, Strasse, Plz and Ort of the Kasse. An unknown ik yields an array
    ''' of Nothing, not Nothing itself.
    ''' </summary>
    Public Function LoadKasseDataFromIK(ByVal ik As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT Anrede,Kassenname,Strasse,Plz,Ort FROM [ALGE].[dbo].[Krankenkassen] where Kassennr = '" & sqlText(ik) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 5), 0)

    End Function

    ''' <summary>
    ''' Returns the Kassennr for a short name, or a single space when there is none.
    ''' </summary>
    Public Function LoadKasseDataFromKurzbez(ByVal kk As String) As String

        Dim sqlcmd As String
        sqlcmd = "SELECT Kassennr FROM [ALGE].[dbo].[Krankenkassen] where Kurzbez = '" & sqlText(kk) & "'"
        Return runSelectAtomicSql("ERGO_32", sqlcmd)

    End Function

    ''' <summary>
    ''' Takes the first 16 columns of SELECT *, in the table's column order.
    ''' </summary>
    Public Function LoadDatenstelleDataFromIK(ByVal ik As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT * FROM [ALGE].[dbo].[Datenannahmestellen] where IKDatenstelle =  '" & sqlText(ik) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 16), 0)

    End Function

    ''' <summary>
    ''' The Integer overload compares Satz_Nr with a bare number.
    ''' </summary>
    Public Function LoadPatientFromID(ByVal id As Integer) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT  [Anrede],[Nachname],[Vorname],[geboren] FROM [ALGE].[dbo].[Patienten] where Satz_Nr = " & id.ToString
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 4), 0)

    End Function

    ''' <summary>
    ''' Returns five values; Satz_Nr at index 4 gives the caller the patient number for the
    ''' insurance number.
    ''' </summary>
    Public Function LoadPatientFromVersNummer(ByVal id As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT  [Anrede],[Nachname],[Vorname],[geboren],[Satz_Nr] FROM [ALGE].[dbo].[Patienten] where Mitgliedsnr = '" & sqlText(id) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 5), 0)

    End Function

    ''' <summary>
    ''' The String overload compares Satz_Nr with an escaped, quoted literal.
    ''' </summary>
    Public Function LoadPatientFromID(ByVal id As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT  [Anrede],[Nachname],[Vorname],[geboren] FROM [ALGE].[dbo].[Patienten] where Satz_Nr = '" & sqlText(id) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 4), 0)

    End Function

    ''' <summary>
    ''' Returns "Vorname Nachname". With no match both parts are Nothing and the result is a single
    ''' space.
    ''' </summary>
    Public Function LoadPatientVornameNachnameFromID(ByVal id As String) As String

        Dim sqlcmd As String
        Dim Name As String()
        sqlcmd = "SELECT  [Vorname],[Nachname] FROM [ALGE].[dbo].[Patienten] where Satz_Nr = '" & sqlText(id) & "'"
        Name = getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 2), 0)
        Return Name(0) & " " & Name(1)

    End Function

    ''' <summary>
    ''' Takes the first 38 columns of SELECT *; LoadPatientEverythingFromID below takes 37.
    ''' </summary>
    Public Function LoadPatientFullRowFromID(ByVal id As Integer) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT * FROM [ALGE].[dbo].[Patienten] where Satz_Nr = " & id.ToString
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 38), 0)

    End Function

    ''' <summary>
    ''' Takes the first 37 columns of SELECT *, in the table's column order.
    ''' </summary>
    Public Function LoadPatientEverythingFromID(ByVal id As Integer) As String()

        Dim sqlcmd As String

        sqlcmd = "SELECT * FROM [ALGE].[dbo].[Patienten] where Satz_Nr = " & id.ToString
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 37), 0)

    End Function

    ''' <summary>
    ''' Takes the first 27 columns of SELECT * for the doctor row; the three Arzt lookups all read
    ''' this same width.
    ''' </summary>
    Public Function LoadArztFromID(ByVal id As Integer) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT *  FROM [ALGE].[dbo].[Aerzteverzeichnis] where satzzaehler = " & id.ToString
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 27), 0)

    End Function

    ''' <summary>
    ''' Same as above, with satzzaehler compared to an escaped, quoted string.
    ''' </summary>
    Public Function LoadArztFromID(ByVal id As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT *  FROM [ALGE].[dbo].[Aerzteverzeichnis] where satzzaehler = '" & sqlText(id) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 27), 0)

    End Function

    ''' <summary>
    ''' Same 27-column row, selected by IKArzt.
    ''' </summary>
    Public Function LoadArztFromLANR(ByVal LANR As String) As String()

        Dim sqlcmd As String
        sqlcmd = "SELECT *  FROM [ALGE].[dbo].[Aerzteverzeichnis] where IKArzt = '" & sqlText(LANR) & "'"
        Return getDatensatz(runSelectMultiColSql("ERGO_32", sqlcmd, 27), 0)

    End Function

    ''' <summary>
    ''' Reads BLOBPath, trims spaces and appends a backslash, so a stored X becomes X\. A missing
    ''' row yields the single space, which trims to empty, so just \ is returned. BackupFile builds
    ''' on this.
    ''' </summary>
    Public Function GetBLOBPath()

        Dim sqlcmd As String
        sqlcmd = "SELECT [BLOBPath]  FROM [ALGE].[dbo].[DB_Version]"
        Return runSelectAtomicSql("ERGO_32", sqlcmd).Trim(" "c) & "\"

    End Function

    ''' <summary>
    ''' Inserts a Termin and returns its new IDX, or 0 on failure. Start and end are written as
    ''' yyyy-MM-dd HH:mm:ss text with CONVERT style 120, a fixed format independent of the server's
    ''' date settings, and the end time goes into Uhrzeit. Behandlung_2 is always '0'; therapeut,
    ''' BehaIDX and cat are sent as quoted literals, standort and resource without quotes.
    ''' </summary>
    Public Function InsertTermin(ByVal therapeut As Integer, ByVal datum As DateTime, ByVal datumEnde As DateTime, ByVal BehaIDX As Integer, bemerkung As String, ByVal subject As String, ByVal text As String, ByVal cat As Integer, ByVal standort As Integer, ByVal resource As Integer) As Integer

        Dim sqlcmd As String
        Dim Sqldata As String = "'"

        Sqldata = Sqldata & therapeut.ToString & "',"
        ' HH gives the 24-hour hour, so half past two in the afternoon is sent as …14:30:00.
        Sqldata = Sqldata & "CONVERT(DATETIME,'" & datum.ToString("yyyy-MM-dd HH:mm:ss") & "', 120),"
        Sqldata = Sqldata & "CONVERT(DATETIME,'" & datumEnde.ToString("yyyy-MM-dd HH:mm:ss") & "', 120),'"
        Sqldata = Sqldata & BehaIDX.ToString & "','"
        Sqldata = Sqldata & "0','"
        Sqldata = Sqldata & sqlText(bemerkung) & "','"
        Sqldata = Sqldata & sqlText(subject) & "','"
        Sqldata = Sqldata & sqlText(text) & "','"
        Sqldata = Sqldata & cat.ToString & "',"
        Sqldata = Sqldata & standort.ToString & "," 'Standort
        Sqldata = Sqldata & resource.ToString 'Resource
        sqlcmd = "INSERT INTO  [ALGE].[dbo].[Termin] "
        sqlcmd += " (Therapeut,Datum,Uhrzeit,Behandlung_IDX,Behandlung_2,Bemerkung,Subject,Text,Kategorie,Standort,Resource) "
        ' The eleven values in Sqldata must follow the order of the eleven columns listed above.
        sqlcmd = sqlcmd & "VALUES (" & Sqldata & " )"

        Return runUpdateAtomicSqlGetIDentity(DefaultConnection, sqlcmd)

    End Function

    ''' <summary>
    ''' Same as InsertTermin, plus the Patient and faktor columns, so the values list has thirteen
    ''' entries.
    ''' </summary>
    Public Function InsertPatientenTermin(ByVal therapeut As Integer, ByVal datum As DateTime, ByVal datumEnde As DateTime, ByVal BehaIDX As Integer, bemerkung As String,
                                                 ByVal subject As String, ByVal text As String, ByVal cat As Integer, ByVal standort As Integer, ByVal resource As Integer, ByVal PatientIDX As Integer, ByVal faktor As Double) As Integer

        Dim sqlcmd As String
        Dim Sqldata As String = "'"

        Sqldata = Sqldata & therapeut.ToString & "',"
        Sqldata = Sqldata & "CONVERT(DATETIME,'" & datum.ToString("yyyy-MM-dd HH:mm:ss") & "', 120),"
        Sqldata = Sqldata & "CONVERT(DATETIME,'" & datumEnde.ToString("yyyy-MM-dd HH:mm:ss") & "', 120),'"
        Sqldata = Sqldata & BehaIDX.ToString & "','"
        Sqldata = Sqldata & "0','"
        Sqldata = Sqldata & sqlText(bemerkung) & "','"
        Sqldata = Sqldata & sqlText(subject) & "','"
        Sqldata = Sqldata & sqlText(text) & "','"
        Sqldata = Sqldata & cat.ToString & "',"
        Sqldata = Sqldata & standort.ToString & "," 'Standort
        Sqldata = Sqldata & resource.ToString & "," 'Resource
        Sqldata = Sqldata & PatientIDX.ToString & "," 'PatientIDX
        ' Invariant culture writes faktor with a decimal point, so 1.5 stays 1.5. Under a German
        ' culture it would become 1,5 and be read as two separate values in the VALUES list.
        Sqldata = Sqldata & faktor.ToString("G", CultureInfo.InvariantCulture)
        sqlcmd = "INSERT INTO  [ALGE].[dbo].[Termin] "
        sqlcmd += " (Therapeut,Datum,Uhrzeit,Behandlung_IDX,Behandlung_2,Bemerkung,Subject,Text,Kategorie,Standort,Resource,Patient,faktor) "
        sqlcmd = sqlcmd & "VALUES (" & Sqldata & " )"

        Return runUpdateAtomicSqlGetIDentity(DefaultConnection, sqlcmd)

    End Function

    ''' <summary>
    ''' Removes one Termin by IDX.
    ''' </summary>
    Public Sub RemoveTermin(ByVal id As Integer)

        Dim sqlcmd As String
        sqlcmd = "DELETE FROM  [ALGE].[dbo].[Termin] WHERE IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Moves a Termin: sets therapist, start, end (in Uhrzeit), Standort and Resource.
    ''' insertBehandlungsTermin uses this to refill a cleared row.
    ''' </summary>
    Public Sub UpdateTermin(ByVal id As Integer, ByVal therapeut As Integer, ByVal datum As DateTime, ByVal datumEnde As DateTime, ByVal standort As Integer, ByVal resource As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Therapeut = " & therapeut.ToString & ", Datum = CONVERT(DATETIME,'" & datum.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), Uhrzeit =CONVERT(DATETIME,'" & datumEnde.ToString("yyyy-MM-dd HH:mm:ss") & "', 120) ,Standort = " & standort.ToString & " ,Resource = " & resource.ToString & " Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub
    ''' <summary>
    ''' Changes only therapist and times; Standort and Resource keep their values.
    ''' </summary>
    Public Sub UpdateTermin(ByVal id As Integer, ByVal therapeut As Integer, ByVal datum As DateTime, ByVal datumEnde As DateTime)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Therapeut = " & therapeut.ToString & ", Datum = CONVERT(DATETIME,'" & datum.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), Uhrzeit =CONVERT(DATETIME,'" & datumEnde.ToString("yyyy-MM-dd HH:mm:ss") & "', 120) Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub
    ''' <summary>
    ''' Same as above, and also writes Klasse into Kategorie.
    ''' </summary>
    Public Sub UpdateTermin(ByVal id As Integer, ByVal therapeut As Integer, ByVal datum As DateTime, ByVal datumEnde As DateTime, ByVal Klasse As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Therapeut = " & therapeut.ToString & ", Datum = CONVERT(DATETIME,'" & datum.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), Uhrzeit =CONVERT(DATETIME,'" & datumEnde.ToString("yyyy-MM-dd HH:mm:ss") & "', 120)  , Kategorie = " & Klasse.ToString & " Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub
    ''' <summary>
    ''' Changes only start and end.
    ''' </summary>
    Public Sub UpdateTermin(ByVal id As Integer, ByVal datum As DateTime, ByVal ende As DateTime)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Datum = CONVERT(DATETIME,'" & datum.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), Uhrzeit =CONVERT(DATETIME,'" & ende.ToString("yyyy-MM-dd HH:mm:ss") & "', 120) Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Empties both times but keeps the row. insertBehandlungsTermin later finds such rows by their
    ''' empty Datum and reuses them.
    ''' </summary>
    Public Sub ClearTermin(ByVal id As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Datum = NULL, Uhrzeit = NULL Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Sets Kategorie alone; insertBehandlungsTermin uses it to mark a refilled row with 6.
    ''' </summary>
    Public Sub UpdateTerminKategorie(ByVal id As Integer, ByVal cat As Integer)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Kategorie = " & cat.ToString & " Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' The text result is converted implicitly to Integer; if that conversion throws, the Catch
    ''' returns 0.
    ''' </summary>
    Public Function GetTerminKategorie(ByVal id As Integer) As Integer

        Dim sqlcmd As String
        sqlcmd = "SELECT [Kategorie] FROM [ALGE].[dbo].[Termin] Where IDX = " & id.ToString
        Try
            GetTerminKategorie = runSelectAtomicSql(DefaultConnection, sqlcmd)
        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Invariant culture keeps the decimal point, as in InsertPatientenTermin.
    ''' </summary>
    Public Sub UpdateTerminFaktor(ByVal id As Integer, ByVal faktor As Double)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET faktor = " & faktor.ToString("G", CultureInfo.InvariantCulture) & " Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Both texts are escaped with sqlText and written as quoted literals.
    ''' </summary>
    Public Sub UpdateTerminDescription(ByVal id As Integer, subject As String, text As String)

        Dim sqlcmd As String
        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Subject = '" & sqlText(subject) & "', text = '" & sqlText(text) & "' Where IDX = " & id.ToString
        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' standort arrives as a string and is written quoted, unlike the Integer written without
    ''' quotes by UpdateTermin.
    ''' </summary>
    Public Sub UpdateTerminStandort(ByVal id As Integer, standort As String)

        Dim sqlcmd As String

        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Standort = '" & sqlText(standort) & "'  Where IDX = " & id.ToString

        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' Links the Termin to a patient number, written without quotes.
    ''' </summary>
    Public Sub UpdateTerminPatientID(ByVal id As Integer, patientID As Integer)

        Dim sqlcmd As String

        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Patient = " & patientID.ToString & "  Where IDX = " & id.ToString

        runUpdateAtomicSql(DefaultConnection, sqlcmd)

    End Sub

    ''' <summary>
    ''' resource is written as an escaped, quoted string.
    ''' </summary>
    Public Sub UpdateTerminResource(ByVal id As Integer, resource As String)

        Dim sqlcmd As String

        sqlcmd = "UPDATE [ALGE].[dbo].[Termin] SET Resource = '" & sqlText(resource) & "'  Where IDX = " & id.ToString

        runUpdateAtomicSql(DefaultConnection, sqlcmd)


    End Sub

    ''' <summary>
    ''' Returns all 16 Termin columns of one row, in the same order as the range version of
    ''' LoadTermineForUser. An unknown id yields 17 Nothing elements.
    ''' </summary>
    Public Function GetTerminFromIDX(ByVal id As Integer) As String()

        Dim sqlcmd As String

        sqlcmd = "SELECT [IDX],[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text],[Kategorie],[Standort],[Resource],[HMVTyp],[faktor] FROM [ALGE].[dbo].[Termin] WHERE IDX = " & id.ToString
        Return getDatensatz(runSelectMultiColSql(DefaultConnection, sqlcmd, 16), 0)

    End Function

    ''' <summary>
    ''' Reuses an emptied Termin of the Heilmittel instead of inserting one. The first row whose
    ''' Datum is empty gets the new therapist, times, Standort, Resource and Kategorie 6, and its
    ''' IDX is returned. The function returns 0 when no such row exists or an update throws.
    ''' </summary>
    Public Function insertBehandlungsTermin(ByVal Heilmittel_IDX As Integer, ByVal therapeut_1 As Integer,
                                                   ByVal _datum As DateTime, ByVal _enddate As DateTime, ByVal standort As Integer, ByVal resource As Integer)
        Dim TerminIDX As Integer
        Dim found As Boolean = False
        ''Termine für diese Behandlung auslesen und auf Leere Termine prüfen
        Dim termine(,) As String
        termine = GetTermineFromHeilmittelIDX(Heilmittel_IDX)
        Dim term() As String
        ' An empty result counts as 0 rows, so the loop is skipped and found stays False.
        For i As Integer = 0 To getAnzahlDatensaetze(termine) - 1
            term = getDatensatz(termine, i)
            ' Datum is column 2 of GetTermineFromHeilmittelIDX's result; a NULL Datum reads as "",
            ' so only cleared rows match.
            If term(2) = "" Then
                found = True
                TerminIDX = tools.tools.saveCastToInteger(term(0))
                Exit For
            End If
        Next
        If found = True Then
            Try
                'LeerTermin updaten
                UpdateTermin(TerminIDX, therapeut_1, _datum, _enddate, standort, resource)
                UpdateTerminKategorie(TerminIDX, 6)
            Catch
                Return 0
            End Try
        Else
            Return 0
        End If
        Return TerminIDX
    End Function

    ''' <summary>
    ''' Collects the Datum text of every Termin of every Heilmittel of the Behandlung, block by
    ''' block in Heilmittel order. It returns an empty array, never Nothing, when there are none.
    ''' </summary>
    Public Function LoadTermine(ByVal IbehandlIdx As Integer) As String()

        Dim sqlcmd As String
        Dim HMIDX() As String = New String() {}
        Dim Termine() As String
        Dim AnzTermine() As String = New String() {}
        Dim Anzahl As Integer = 0
        Dim i As Integer
        Dim behandlungsIDX = Convert.ToInt32(IbehandlIdx)
        sqlcmd = "SELECT IDX FROM Heilmittel WHERE  Behandlung_IDX = " & Convert.ToString(behandlungsIDX)

        Try
            HMIDX = runSelectSql("BEHANDLUNG_64", sqlcmd)

        Catch ex As Exception
            log("LoadTermine1", ex.ToString)
        End Try
        If HMIDX IsNot Nothing Then
            For i = 0 To HMIDX.Length - 1
                sqlcmd = "SELECT Anzahl FROM Heilmittel WHERE IDX = " & Convert.ToString(HMIDX(i))
                Try
                    Anzahl += Convert.ToInt32(runSelectAtomicSql("BEHANDLUNG_64", sqlcmd))
                Catch ex As Exception
                    log("LoadTermine2", ex.ToString)
                End Try
                sqlcmd = "SELECT Datum FROM Termin WHERE  Behandlung_IDX = " & Convert.ToString(HMIDX(i))
                Try
                    Termine = runSelectSql("BEHANDLUNG_64", sqlcmd)
                    If Termine IsNot Nothing Then
                        ' Grows the array by the new block and copies the block to the end: with 3
                        ' dates already and 2 new, the length becomes 5 and the copy starts at
                        ' index 3.
                        ReDim Preserve AnzTermine(AnzTermine.Length + Termine.Length - 1)
                        Array.Copy(Termine, 0, AnzTermine, AnzTermine.Length - Termine.Length, Termine.Length)
                    End If

                Catch ex As Exception
                    log("LoadTermine3", ex.ToString)
                End Try
            Next
        End If
        Return AnzTermine

    End Function

    ''' <summary>
    ''' Same as LoadTermine, but only Termin rows with Kategorie 2 are collected.
    ''' </summary>
    Public Function LoadTermineWahrgenommen(ByVal IbehandlIdx As Integer) As String()

        Dim sqlcmd As String
        Dim HMIDX() As String = New String() {}
        Dim Termine() As String
        Dim AnzTermine() As String = New String() {}
        Dim Anzahl As Integer = 0
        Dim i As Integer
        Dim behandlungsIDX = Convert.ToInt32(IbehandlIdx)
        sqlcmd = "SELECT IDX FROM Heilmittel WHERE  Behandlung_IDX = " & Convert.ToString(behandlungsIDX)

        Try
            HMIDX = runSelectSql("BEHANDLUNG_64", sqlcmd)

        Catch ex As Exception
            log("LoadTermine1", ex.ToString)
        End Try
        If HMIDX IsNot Nothing Then
            For i = 0 To HMIDX.Length - 1
                sqlcmd = "SELECT Anzahl FROM Heilmittel WHERE IDX = " & Convert.ToString(HMIDX(i))
                Try
                    Anzahl += Convert.ToInt32(runSelectAtomicSql("BEHANDLUNG_64", sqlcmd))
                Catch ex As Exception
                    log("LoadTermine2", ex.ToString)
                End Try
                sqlcmd = "SELECT Datum FROM Termin WHERE Kategorie = 2 and Behandlung_IDX = " & Convert.ToString(HMIDX(i))
                Try
                    Termine = runSelectSql("BEHANDLUNG_64", sqlcmd)
                    If Termine IsNot Nothing Then
                        ReDim Preserve AnzTermine(AnzTermine.Length + Termine.Length - 1)
                        Array.Copy(Termine, 0, AnzTermine, AnzTermine.Length - Termine.Length, Termine.Length)
                    End If

                Catch ex As Exception
                    log("LoadTermine3", ex.ToString)
                End Try
            Next
        End If
        Return AnzTermine

    End Function

    ''' <summary>
    ''' Finds the first Heilmittel with HMType 0 of the Behandlung and returns its Termine (Datum,
    ''' Kategorie, IDX, Therapeut) sorted by Datum. It returns Nothing when no such Heilmittel
    ''' exists.
    ''' </summary>
    Public Function LoadTermineFuerPrimaeresHM(ByVal IbehandlIdx As Integer) As String(,)

        Dim sqlcmd As String
        Dim HMIDX As String = ""
        Dim Termine(,) As String = Nothing
        Dim AnzTermine() As String = New String() {}

        Dim behandlungsIDX = Convert.ToInt32(IbehandlIdx)
        sqlcmd = "SELECT IDX FROM Heilmittel WHERE  Behandlung_IDX = " & Convert.ToString(behandlungsIDX) & " and HMType = 0"

        Try
            HMIDX = runSelectAtomicSql("BEHANDLUNG_64", sqlcmd)

        Catch ex As Exception
            log("LoadTermine1", ex.ToString)
        End Try
        ' runSelectAtomicSql signals a missing row with a single space, so that value is checked
        ' along with empty text.
        If HMIDX IsNot Nothing And HMIDX <> "" And HMIDX <> " " Then

            sqlcmd = "SELECT Datum, Kategorie,IDX,Therapeut FROM Termin WHERE  Behandlung_IDX = " & Convert.ToString(HMIDX) & " order by Datum"
            Termine = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 4)

        End If
        Return Termine

    End Function

    ''' <summary>
    ''' Same as LoadTermineFuerPrimaeresHM, restricted to Kategorie 2.
    ''' </summary>
    Public Function LoadWTermineFuerPrimaeresHM(ByVal IbehandlIdx As Integer) As String(,)

        Dim sqlcmd As String
        Dim HMIDX As String = ""
        Dim Termine(,) As String = Nothing
        Dim AnzTermine() As String = New String() {}

        Dim behandlungsIDX = Convert.ToInt32(IbehandlIdx)
        sqlcmd = "SELECT IDX FROM Heilmittel WHERE  Behandlung_IDX = " & Convert.ToString(behandlungsIDX) & " and HMType = 0"

        Try
            HMIDX = runSelectAtomicSql("BEHANDLUNG_64", sqlcmd)

        Catch ex As Exception
            log("LoadTermine1", ex.ToString)
        End Try
        If HMIDX IsNot Nothing And HMIDX <> "" And HMIDX <> " " Then

            sqlcmd = "SELECT Datum, Kategorie,IDX,Therapeut FROM Termin WHERE  Kategorie = 2 and Behandlung_IDX = " & Convert.ToString(HMIDX) & " order by Datum"
            Termine = runSelectMultiColSql("BEHANDLUNG_64", sqlcmd, 4)

        End If
        Return Termine

    End Function

    ''' <summary>
    ''' Loads 12 Termin columns through the growing runSelectMultiColSql; insertBehandlungsTermin
    ''' relies on Datum being column 2.
    ''' </summary>
    Public Function GetTermineFromHeilmittelIDX(ByVal Heilmittel_IDX As Integer)

        Dim sqlcmd As String
        sqlcmd = "SELECT [IDX],[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text],[Kategorie]  FROM [ALGE].[dbo].[Termin] where Behandlung_IDX = " & Heilmittel_IDX.ToString
        Return runSelectMultiColSql("ERGO_32", sqlcmd, 12)

    End Function


    ''' <summary>
    ''' A Behandlung_IDX of 0 returns 0 without a query. Otherwise the first Heilmittel IDX is
    ''' returned; a missing row gives a single space, and Convert.ToInt32 throws to the caller.
    ''' </summary>
    Public Function GetHeilmittelIDX(ByVal Behandlung_IDX As Integer) As Integer

        If Behandlung_IDX = 0 Then Return 0
        Dim sqlcmd As String
        sqlcmd = "SELECT [IDX] FROM [ALGE].[dbo].[Heilmittel] Where Behandlung_IDX = " & Behandlung_IDX.ToString
        GetHeilmittelIDX = Convert.ToInt32(runSelectAtomicSql("ERGO_32", sqlcmd))
        Return GetHeilmittelIDX

    End Function

    ''' <summary>
    ''' Returns 9 Heilmittel columns for each row of the Behandlung, in (column, row) layout.
    ''' </summary>
    Public Function GetHeilmittelData(ByVal Behandlung_IDX As Integer) As String(,)

        Dim sqlcmd As String
        sqlcmd = "SELECT [IDX],[Behandlung_IDX],[Anzahl],[Leistung],[Beschreibung],[EPreis],[GPreis],[Zuzahlg],[HMType] FROM [ALGE].[dbo].[Heilmittel] Where Behandlung_IDX = " & Behandlung_IDX.ToString
        Return runSelectMultiColSql("ERGO_32", sqlcmd, 9)

    End Function

    ''' <summary>
    ''' Returns IDX and Beschreibung for each Standort.
    ''' </summary>
    Public Function getStandortTable() As String(,)
        Dim sqlcmd As String
        sqlcmd = "SELECT  [IDX],[Beschreibung] FROM [ALGE].[dbo].[Standorte]"
        Return runSelectMultiColSql("ERGO_32", sqlcmd, 2)
    End Function

    ''' <summary>
    ''' Returns 7 columns for each Resource row.
    ''' </summary>
    Public Function getResourceTable() As String(,)
        Dim sqlcmd As String
        sqlcmd = "SELECT [IDX],[ResourceNr],[RaumNr],[Standort],[Beschreibung],[Reserve1],[Reserve2] FROM [ALGE].[dbo].[Resource]"
        Return runSelectMultiColSql("ERGO_32", sqlcmd, 7)
    End Function

    ''' <summary>
    ''' Returns the Standort description, or a single space for an unknown IDX.
    ''' </summary>
    Public Function getStandortDescrFromIDX(ByVal IDX As Integer) As String

        Dim sqlcmd As String
        sqlcmd = "SELECT [Beschreibung] FROM [ALGE].[dbo].[Standorte] Where IDX = " & IDX.ToString
        Return runSelectAtomicSql(DefaultConnection, sqlcmd)

    End Function

    ''' <summary>
    ''' Returns the Resource description, or a single space for an unknown IDX.
    ''' </summary>
    Public Function getResourceDescrFromIDX(ByVal IDX As Integer) As String

        Dim sqlcmd As String
        sqlcmd = "SELECT [Beschreibung] FROM [ALGE].[dbo].[Resource] Where IDX = " & IDX.ToString
        Return runSelectAtomicSql(DefaultConnection, sqlcmd)

    End Function


    ''' <summary>
    ''' Hands out the next private invoice number: the current PrivRechnungNummer goes to iResult
    ''' and the value plus one is written back, so a stored 100 returns 100 and leaves 101. A
    ''' missing or non-numeric value sets iResult to 0 and returns False without writing.
    ''' </summary>
    Public Function getNextRechnungsnummer(ByRef iResult As Integer) As Boolean

        Dim sqlcmd As String
        sqlcmd = "SELECT [Parameter_Value] FROM [ALGE].[dbo].[Startparameter] where Parameter_Name = 'PrivRechnungNummer'"
        Dim dsVersion As String = runSelectAtomicSql(DefaultConnection, sqlcmd)
        Try
            iResult = Convert.ToInt32(dsVersion)
        Catch
            iResult = 0
            Return False
        End Try
        Try
            sqlcmd = "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = " & (iResult + 1).ToString & "WHERE Parameter_Name = 'PrivRechnungNummer'"
            runUpdateAtomicSql(DefaultConnection, sqlcmd)
        Catch
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Returns the same rows as getStandortTable.
    ''' </summary>
    Public Function LoadStandorte() As String(,)

        Dim s As String(,)
        Dim sqlcmd As String

        sqlcmd = "SELECT [IDX],[Beschreibung]  FROM [ALGE].[dbo].[Standorte]"
        s = runSelectMultiColSql("ERGO_32", sqlcmd, 2)
        Return s

    End Function

    ''' <summary>
    ''' Returns the IDX of the Standort with that description, or a single space when none matches.
    ''' </summary>
    Public Function LoadIDXForStandort(ByVal standort As String) As String

        Dim sqlcmd As String

        sqlcmd = "SELECT [IDX] FROM [ALGE].[dbo].[Standorte] where Beschreibung = '" & sqlText(standort) & "'"
        Return runSelectAtomicSql("ERGO_32", sqlcmd)

    End Function

    ''' <summary>
    ''' Set while the start-up routine (Jalnevan.AlgeMain) runs.
    ''' </summary>
    Public SystemPara As Boolean = False

    ''' <summary>
    ''' The database that the connection string names (Initial Catalog).
    ''' </summary>
    Public ReadOnly Property Databasename As String
        Get
            ' Parses sqlConnectionString on every access, so a later Init is reflected
            ' immediately.
            Return New Common.DbConnectionStringBuilder With {.ConnectionString = sqlConnectionString}("Initial Catalog").ToString
        End Get
    End Property

    ''' <summary>
    ''' The database backup: Databasename.bak in the BLOB folder.
    ''' </summary>
    Private Function BackupFile() As String
        ' With a stored BLOBPath X and catalog C the path is X\C.bak; the backslash comes from
        ' GetBLOBPath.
        Return GetBLOBPath() & Databasename & ".bak"
    End Function

    ''' <summary>
    ''' The path is rebuilt from a database read on each call, so Init must have run.
    ''' </summary>
    Public Sub DeleteBackupFile()
        IO.File.Delete(BackupFile())
    End Sub

    ''' <summary>
    ''' Returns True only if the .bak for the current catalog exists in the BLOB folder; building
    ''' the path needs a database read, so Init must have run.
    ''' </summary>
    Public Function CheckVisstatBackup() As Boolean
        Return IO.File.Exists(BackupFile())
    End Function

    ''' <summary>
    ''' A yes/no setting of the practice, kept as a Startparameter row (e.g. sicherungOk).
    ''' </summary>
    Public Function sqlSelectBooleanFromPraxis(ByVal name As String) As Boolean
        ' name is bound to the ? placeholder rather than concatenated, so it needs no sqlText. A
        ' missing row passes the single space on to saveCastToBoolean.
        Return tools.tools.saveCastToBoolean(runSelectAtomicSql(DefaultConnection, "SELECT [Parameter_Value] FROM [ALGE].[dbo].[Startparameter] WHERE Parameter_Name = ?", name))
    End Function

    ''' <summary>
    ''' Stores the current quarter by the system clock, e.g. "4/2026", as Startparameter Kvartal.
    ''' </summary>
    Public Sub sqlSetActiveKvartalFromSystem()
        ' The quarter is (Month + 2) \ 3 with integer division: months 1 to 3 give 1, and month 11
        ' gives 13 \ 3 = 4. The finished text fills the ? placeholder.
        runUpdateAtomicSql(DefaultConnection, "UPDATE [ALGE].[dbo].[Startparameter] SET Parameter_Value = ? WHERE Parameter_Name = 'Kvartal'", ((Today.Month + 2) \ 3).ToString & "/" & Today.Year.ToString)
    End Sub

End Module
