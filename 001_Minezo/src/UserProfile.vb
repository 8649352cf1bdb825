''' <summary>
''' Stores each user's settings in a separate table named from the user index, with one row per
''' setting holding a property name, type and value. saveUserSettings drops any existing table,
''' recreates it through createUserProfileForUser and then has userSettingsSave insert every
''' setting, so each save rebuilds the table whole. loadUserSetting reads only when the table
''' answers a test select, and it hands the table name to userSettingsLoad. All statements run on
''' the "Minezo" connection through sql.SQL.
''' </summary>
Public Module UserProfile
    ''' <summary>
    ''' The table name goes into both the table and the primary key constraint name, so
    ''' UserProfile_5 gets the constraint PK_UserProfile_5.
    ''' </summary>
    Public Function createUserProfileSQLScript(ByVal tableName As String) As String
        Return "
           CREATE TABLE [ALGE].[dbo].[" + tableName + "](
	[IDX] [int] IDENTITY(1,1) NOT NULL,
	[UserIDX] [int] NOT NULL,
	[PropertyName] [nvarchar](50) NULL,
	[Type] [nvarchar](50) NULL,
	[Value] [nvarchar](1000) NULL,
 CONSTRAINT [PK_" + tableName + "] PRIMARY KEY CLUSTERED 
(
	[IDX] ASC
)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]
) ON [PRIMARY]
"
    End Function

    Public Function createUserTable(ByVal TableName As String) As Boolean
        Dim sqlCreateTable As String = createUserProfileSQLScript(TableName)
        Try
            sql.SQL.runUpdateAtomicSql("Minezo", sqlCreateTable)
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    Public Function dropUserTable(ByVal TableName As String) As Boolean
        Dim sqlDropTable As String = "DROP TABLE [ALGE].[dbo].[" + TableName + "];"
        Try
            sql.SQL.runSelectAtomicSql("Minezo", sqlDropTable)
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Any exception from the test query counts as a missing table, so a failed connection looks
    ''' the same as having no profile.
    ''' </summary>
    Public Function userProfileExists(ByVal TableName As String) As Boolean
        Dim sqlTestTable As String = "SELECT TOP 1 [IDX]  FROM [ALGE].[dbo].[" + TableName + "]"
        Try
            If sql.SQL.runTestSql("Minezo", sqlTestTable) = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function createTableName(ByVal UserIDX As Integer) As String
        Return ("UserProfile_" + UserIDX.ToString())
    End Function

    ''' <summary>
    ''' Returns -1 only when the table was missing and then created. A return of 0 means it already
    ''' existed or creation failed, which is why saveUserSettings drops it first.
    ''' </summary>
    Public Function createUserProfileForUser(ByVal UserID As Integer) As Integer
        Dim TableName As String = createTableName(UserID)

        If userProfileExists(TableName) = False Then
            If createUserTable(TableName) = True Then
                Return -1
            Else
                Return 0
            End If
        Else
            Return 0
        End If
    End Function

    Public Function loadUserSetting(ByVal UserID As Integer) As Boolean
        Dim TableName As String = createTableName(UserID)

        If userProfileExists(TableName) = True Then
            userSettingsLoad.userColors(UserID, TableName)

            ' When the start or end row is missing, setWorkDay is still called with the values
            ' already held in kalenderProperties.
            If userSettingsLoad.workTimeStartEnd(UserID, TableName) = False Then
                FormKalender.kalenderProperties.setWorkDay(FormKalender.kalenderProperties.WorkTimeStart, FormKalender.kalenderProperties.WorkTimeEnd)
            End If
        End If
        Return True
    End Function

    Public Function saveUserSettings(ByVal UserID As Integer) As Boolean
        Dim TableName As String = createTableName(UserID)

        If userProfileExists(TableName) = True Then
            If UserProfile.dropUserTable(TableName) = False Then
                Return False
            End If
        End If

        If createUserProfileForUser(UserID) = 0 Then
            Return False
        Else
            'Hier die einzelnen Einstellungen anlegen.
            userSettingsSave.userColors(UserID, TableName)
            userSettingsSave.workTimeStart(UserID, TableName)
            userSettingsSave.workTimeEnd(UserID, TableName)
        End If
        Return True
    End Function
End Module
