''' <summary>
''' Writes the current settings into a user's profile table, with one insert per setting into the
''' columns UserIDX, PropertyName, Type and Value. Each function builds matching four-entry column
''' and value arrays and hands them to sql.SQL.insertIntoSql on the "Minezo" connection. It returns
''' False when that call reports 0. Values are passed as SQL literal text, so text values carry
''' their own single quotes and the numeric user index does not.
''' </summary>
Module userSettingsSave
    Public Function userColors(ByVal UserID As Integer, ByVal tableName As String) As Boolean

        Dim res As Boolean = False
        Dim InsertColumnName(3) As String
        Dim InsertValues(3) As String

        InsertColumnName(0) = "UserIDX"
        InsertColumnName(1) = "PropertyName"
        InsertColumnName(2) = "Type"
        InsertColumnName(3) = "Value"
        InsertValues(0) = UserID.ToString()
        InsertValues(1) = "'KalenderShowUsers'"
        InsertValues(2) = "'COLLECTION'"

        Dim str As String = ""
        ' Every user entry is followed by a slash, so "3" and "7" give "3/7/".
        ' userSettingsLoad.userColors drops that trailing separator when it reads the value back.
        For Each user As String In My.Settings.KalenderShowUsers()
            str = str + user + "/"
        Next
        ' Single quotes inside the joined value are doubled so the quoted literal stays intact;
        ' for example, a'b is stored as 'a''b'.
        InsertValues(3) = "'" + str.Replace("'", "''") + "'"

        Dim MySqlInsert As String = "[ALGE].[dbo].[" + tableName + "]"

        Dim resInsert As Integer = sql.SQL.insertIntoSql("Minezo", MySqlInsert, InsertColumnName, InsertValues)

        If resInsert = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    Public Function workTimeStart(ByVal UserID As Integer, ByVal tableName As String) As Boolean

        Dim res As Boolean = False
        Dim InsertColumnName(3) As String
        Dim InsertValues(3) As String

        InsertColumnName(0) = "UserIDX"
        InsertColumnName(1) = "PropertyName"
        InsertColumnName(2) = "Type"
        InsertColumnName(3) = "Value"
        InsertValues(0) = UserID.ToString()
        InsertValues(1) = "'WorkTimeStart'"
        InsertValues(2) = "'String'"
        ' CStr turns WorkTimeStart into text before escaping. The load side passes this stored
        ' string straight back to setWorkDay.
        InsertValues(3) = "'" + CStr(FormKalender.kalenderProperties.WorkTimeStart).Replace("'", "''") + "'"

        Dim MySqlInsert As String = "[ALGE].[dbo].[" + tableName + "]"

        Dim resInsert As Integer = sql.SQL.insertIntoSql("Minezo", MySqlInsert, InsertColumnName, InsertValues)

        If resInsert = 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    Public Function workTimeEnd(ByVal UserID As Integer, ByVal tableName As String) As Boolean

        Dim res As Boolean = False
        Dim InsertColumnName(3) As String
        Dim InsertValues(3) As String

        InsertColumnName(0) = "UserIDX"
        InsertColumnName(1) = "PropertyName"
        InsertColumnName(2) = "Type"
        InsertColumnName(3) = "Value"
        InsertValues(0) = UserID.ToString()
        InsertValues(1) = "'WorkTimeEnd'"
        InsertValues(2) = "'String'"
        InsertValues(3) = "'" + CStr(FormKalender.kalenderProperties.WorkTimeEnd).Replace("'", "''") + "'"

        Dim MySqlInsert As String = "[ALGE].[dbo].[" + tableName + "]"

        Dim resInsert As Integer = sql.SQL.insertIntoSql("Minezo", MySqlInsert, InsertColumnName, InsertValues)

        If resInsert = 0 Then
            Return False
        Else
            Return True
        End If

    End Function
End Module
