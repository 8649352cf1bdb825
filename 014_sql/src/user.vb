''' <summary>
''' Reads Benutzer and smtpProfile data by building SELECT text and passing it, with a connection
''' name, to the SQL module's runner functions. Name-keyed lookups match on Vorname or BerIK and
''' double every single quote in the input before placing it in a quoted literal. ID-keyed lookups
''' match on lfdnr, with the Integer written out by ToString. Single-value queries go through
''' runSelectAtomicSql. Full-row queries fetch a table with runSelectMultiColSql and take its first
''' row with getDatensatz. LoadUserNameTable and LookupUserName work as a pair: the id-to-name table
''' is loaded once, then many ids are resolved against it in memory.
''' </summary>
Public Module user
    Public Function LoadUsersKalenderColor(ByVal userName As String) As String
        Dim sqlString As String
        ' Replace turns a'b into a''b, so the name stays inside the quoted literal.
        sqlString = "SELECT Kalenderfarbe FROM Benutzer WHERE Vorname = '" + Replace(userName, "'", "''") + "'"
        Return SQL.runSelectAtomicSql("Jalnevan32", sqlString)
    End Function

    Public Function LoadAllUsers() As String()
        Dim sqlString As String

        sqlString = "SELECT Vorname FROM Benutzer"

        Return SQL.runSelectSql("Jalnevan32", sqlString)
    End Function

    Public Function LoadIKForUser(ByVal user As String) As String
        ' A String argument resolves to this overload and matches on Vorname. The Integer overload
        ' below matches on lfdnr.
        Dim sqlString As String = "SELECT  [BerIK]  FROM [DALDEMEX].[dbo].[Benutzer] Where Vorname = '" + Replace(user, "'", "''") + "'"

        Return SQL.runSelectAtomicSql("Jalnevan32", sqlString)

    End Function

    Public Function LoadIKForUser(ByVal userID As Integer) As String
        Dim sqlString As String = "SELECT  [BerIK]  FROM [DALDEMEX].[dbo].[Benutzer] Where lfdnr = " + userID.ToString

        Return SQL.runSelectAtomicSql("Jalnevan32", sqlString)

    End Function

    Public Function LoadNameForUser(userID As Integer) As String
        Dim sqlString As String = "SELECT  [Vorname]  FROM [DALDEMEX].[dbo].[Benutzer] Where lfdnr = " + userID.ToString

        Return SQL.runSelectAtomicSql("Jalnevan32", sqlString)
    End Function

    Public Function LoadUserNameTable() As String(,)
        Dim sqlString As String = "SELECT  [lfdnr],[Vorname]  FROM [DALDEMEX].[dbo].[Benutzer] "

        ' Two columns are requested, so the table holds lfdnr at column index 0 and Vorname at
        ' index 1, the layout LookupUserName indexes.
        Return SQL.runSelectMultiColSql("ERGO_32", sqlString, 2)
    End Function

    ''' <summary>
    ''' Does a linear scan of a table from LoadUserNameTable. Dimension 1 counts rows, and row i
    ''' keeps the id at (0, i) and the name at (1, i). Matching uses string equality, so IDX "7"
    ''' returns the Vorname of the row whose lfdnr reads 7. When nothing matches, the result is an
    ''' empty string.
    ''' </summary>
    Public Function LookupUserName(IDX As String, table As String(,)) As String
        Dim i As Integer = 0
        Dim tableLngth As Integer = table.GetLongLength(1)
        Try
            For i = 0 To tableLngth - 1
                ' The first matching row wins if an id appears more than once.
                If table(0, i) = IDX Then Return table(1, i)
            Next
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Function LoadNameForUser(IK As String) As String
        ' Works in the reverse direction of LoadIKForUser, mapping BerIK to Vorname.
        Dim sqlString As String = "SELECT  [Vorname]  FROM [DALDEMEX].[dbo].[Benutzer] Where BerIK = '" + Replace(IK, "'", "''") + "'"

        Return SQL.runSelectAtomicSql("Jalnevan32", sqlString)

    End Function

    Public Function LoadIDForUser(ByVal user As String) As String
        Dim sqlString As String = "SELECT  [lfdnr]  FROM [DALDEMEX].[dbo].[Benutzer] Where Vorname = '" + Replace(user, "'", "''") + "'"

        Return SQL.runSelectAtomicSql("Jalnevan32", sqlString)

    End Function

    Public Function LoadDataForUser(ByVal user As String) As String()

        ' Only row 0 of the result is kept, so if several users share a Vorname, the first row
        ' returned is used. Callers index the returned fields with eUserTableFullRow.
        Dim sqlString As String = "SELECT * FROM [DALDEMEX].[dbo].[Benutzer] Where Vorname = '" + Replace(user, "'", "''") + "'"
        Return SQL.getDatensatz(SQL.runSelectMultiColSql("ERGO_32", sqlString, rows.eUserTableFullRow.__Length), 0)
    End Function

    Public Function LoadDataForUser(ByVal userID As Integer) As String()

        Dim sqlString As String = "SELECT * FROM [DALDEMEX].[dbo].[Benutzer] Where lfdnr = " + userID.ToString
        Return SQL.getDatensatz(SQL.runSelectMultiColSql("ERGO_32", sqlString, rows.eUserTableFullRow.__Length), 0)

    End Function

    Public Function getSkontoForUser(ByVal userIDX As Integer) As tools.skonto.sSkonto()
        Dim sqlString As String = "SELECT [skonto]  FROM [DALDEMEX].[dbo].[Benutzer] where lfdnr = " + userIDX.ToString
        ' The skonto column is handed as raw text to tools.skonto.getSkonto, which produces the
        ' returned sSkonto array.
        Return tools.skonto.getSkonto(SQL.runSelectAtomicSql("Jalnevan32", sqlString))

    End Function

    Public Function getEmailProfileForUser(ByVal userIDX As Integer) As String()
        Dim sqlString As String = "SELECT  *  FROM [DALDEMEX].[dbo].[smtpProfile] where User_IDX =  " + userIDX.ToString
        ' Returns the first profile row only, even when a user has several. Fields are indexed
        ' with eEmailProfileTableFullRow.
        Return SQL.getDatensatz(SQL.runSelectMultiColSql("Minezo", sqlString, rows.eEmailProfileTableFullRow.__Length), 0)

    End Function

End Module
