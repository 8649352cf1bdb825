' Reads one user's settings rows and applies them. The KalenderShowUsers row becomes a
' StringCollection passed to _Kalender.displayUsers, and the WorkTimeStart and WorkTimeEnd rows go
' together to setWorkDay. Each query selects all five columns and takes the stored value from
' index 4 of the first row. Each function returns True only when it applied something.
Imports System.Collections.Specialized

Module userSettingsLoad

    Public Function userColors(ByVal UserID As Integer, ByVal tableName As String) As Boolean
        Dim blnReturn As Boolean = False


        Dim MySqlSelect As String = "[ALGE].[dbo].[" + tableName + "]"
        Dim mySql As String = "SELECT [IDX],[UserIDX],[PropertyName],[Type],[Value] FROM " + MySqlSelect + " where UserIDX = " + UserID.ToString() + " and [PropertyName] = 'KalenderShowUsers' "
        Dim result As String(,) = sql.SQL.runSelectMultiColSql("Minezo", mySql, 5)

        If (result IsNot Nothing) AndAlso sql.SQL.getAnzahlDatensaetze(result) <> 0 Then

            Dim s As String() = sql.SQL.getDatensatz(result, 0)
            Dim col As StringCollection
            col = New StringCollection()
            ' The stored value has a slash after every ID, so "3/7/" splits into "3", "7" and an
            ' empty last piece, which the loop stops before. An empty value gives one piece and
            ' adds nothing.
            Dim ids As String() = s(4).Split("/"c)

            For I As Integer = 0 To ids.Length() - 2
                col.Add(ids(I))
            Next
            _Kalender.displayUsers(col)
            blnReturn = True
        End If
        Return blnReturn
    End Function

    Public Function workTimeStartEnd(ByVal UserID As Integer, ByVal tableName As String) As Boolean
        Dim tmpStart As String = ""
        Dim tmpEnd As String = ""
        Dim blnReturn As Boolean = False


        Dim MySqlSelect As String = "[ALGE].[dbo].[" + tableName + "]"
        Dim mySql As String = "SELECT [IDX],[UserIDX],[PropertyName],[Type],[Value] FROM " + MySqlSelect + " where UserIDX = " + UserID.ToString() + " and [PropertyName] = 'WorkTimeStart' "
        Dim result As String(,) = sql.SQL.runSelectMultiColSql("Minezo", mySql, 5)

        If (result IsNot Nothing) AndAlso sql.SQL.getAnzahlDatensaetze(result) <> 0 Then

            Dim s1 As String() = sql.SQL.getDatensatz(result, 0)
            tmpStart = s1(4)

            'jetzt endtime laden
            mySql = "SELECT [IDX],[UserIDX],[PropertyName],[Type],[Value] FROM " + MySqlSelect + " where UserIDX = " + UserID.ToString() + " and [PropertyName] = 'WorkTimeEnd' "
            result = sql.SQL.runSelectMultiColSql("Minezo", mySql, 5)
            If (result IsNot Nothing) AndAlso sql.SQL.getAnzahlDatensaetze(result) <> 0 Then

                Dim s2 As String() = sql.SQL.getDatensatz(result, 0)
                tmpEnd = s2(4)
                FormKalender.kalenderProperties.setWorkDay(tmpStart, tmpEnd)
                blnReturn = True
            End If
        End If
        Return blnReturn
    End Function

End Module
