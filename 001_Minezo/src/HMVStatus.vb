''' <summary>
''' Keeps a four-character status of "0"/"1" flags per row of Behandlungen_ERGO_64 and reports
''' flagged rows to errorProvider. Reading right to left, the characters are Rezeptstatus,
''' Fehlerstatus, Genehmigungspflicht and Genehmigungsstatus. Single flags change by reading the
''' whole string, replacing one character and writing all four back. The same positions yield LIKE
''' patterns for selecting rows. Rows are added to errorProvider under their IDX plus 1000 or plus
''' 2000, and removal has to use the same offset.
''' </summary>
Public Module HMVStatus

    Public Enum eStatusBit
        Rezeptstatus = 0
        Fehlerstatus = 1
        Genehmigungspflicht = 2
        Genehmigungsstatus = 3
        ' Archived is the Rezeptstatus flag, as FormRezeptListe's "archivieren" column sets it.
        status_archiviert = Rezeptstatus
    End Enum


    Public Function getHMVStatusString(ByVal idx As Integer) As String

        Dim sqlString As String
        Dim res As String

        sqlString = "SELECT Status FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " & idx.ToString()
        res = sql.SQL.runSelectAtomicSql("Minezo", sqlString)
        Return res
    End Function

    ''' <summary>
    ''' Builds a quoted LIKE pattern in which "_" matches any character and only the chosen flag is
    ''' fixed. Any nonzero value counts as "1". For example, Fehlerstatus with value 5 gives '__1_'
    ''' and the quotes are included. An unknown bit gives '____', which matches any four-character
    ''' status.
    ''' </summary>
    Public Function getSQLSelectString(ByVal bit As eStatusBit, ByVal value As Integer) As String

        Dim chr As String
        Dim res As String

        If value = 0 Then
            chr = "0"
        Else
            chr = "1"
        End If

        res = ""
        Select Case bit
            Case eStatusBit.Rezeptstatus : res = "'___" & chr & "'"
            Case eStatusBit.Fehlerstatus : res = "'__" & chr & "_'"
            Case eStatusBit.Genehmigungspflicht : res = "'_" & chr & "__'"
            Case eStatusBit.Genehmigungsstatus : res = "'" & chr & "___'"
            Case Else : res = "'____'"
        End Select
        Return res
    End Function

    Public Sub setHMVStatusString(ByVal idx As Integer, ByVal val As String)

        Dim sqlString As String

        ' Single quotes are doubled so the value stays inside its SQL literal.
        sqlString = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Set Status = '" & Replace(val, "'", "''") & "' Where IDX = " & idx.ToString()
        sql.SQL.runUpdateAtomicSql("Minezo", sqlString)
    End Sub

    ''' <summary>
    ''' Takes a plain integer, where 0 to 3 map to string positions 3 down to 0. Any other number
    ''' reads the Rezeptstatus position. Every character except "0" counts as True. The status must
    ''' have at least four characters, or Substring throws.
    ''' </summary>
    Public Function getHMVStatus(ByVal idx As Integer, ByVal bit As Integer) As Boolean

        Dim val As String
        Dim chr As String

        val = getHMVStatusString(idx)
        chr = ""
        Select Case bit
            Case 0 : chr = val.Substring(3, 1)
            Case 1 : chr = val.Substring(2, 1)
            Case 2 : chr = val.Substring(1, 1)
            Case 3 : chr = val.Substring(0, 1)
            Case Else : chr = val.Substring(3, 1)
        End Select
        If chr = "0" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Works like setHMVStatus but on the string passed in, so no database access happens. ByRef
    ''' returns the rebuilt string to the caller, for example "0100" with Fehlerstatus set to 1
    ''' becomes "0110".
    ''' </summary>
    Public Sub setBit(ByVal bit As eStatusBit, ByVal value As Integer, ByRef status As String)

        Dim newStatus As String
        Dim chr As String
        Dim p0, p1, p2, P3 As String

        If value = 0 Then
            chr = "0"
        Else
            chr = "1"
        End If

        p0 = status
        newStatus = ""
        p0 = p0.Substring(3, 1)
        p1 = status.Substring(2, 1)
        p2 = status.Substring(1, 1)
        P3 = status.Substring(0, 1)
        Select Case bit
            Case eStatusBit.Rezeptstatus : p0 = chr
            Case eStatusBit.Fehlerstatus : p1 = chr
            Case eStatusBit.Genehmigungspflicht : p2 = chr
            Case eStatusBit.Genehmigungsstatus : P3 = chr
            Case Else : p0 = chr
        End Select
        ' Rebuilds the status in stored order, leftmost position first, so position 3 stays
        ' Rezeptstatus.
        newStatus = P3 & p2 & p1 & p0

        status = newStatus
    End Sub

    Public Function getBit(ByVal bit As eStatusBit, ByVal status As String) As Boolean

        Dim p0, p1, p2, P3 As String

        p0 = status.Substring(3, 1)
        p1 = status.Substring(2, 1)
        p2 = status.Substring(1, 1)
        P3 = status.Substring(0, 1)
        Select Case bit
            Case eStatusBit.Rezeptstatus : bit = p0
            Case eStatusBit.Fehlerstatus : bit = p1
            Case eStatusBit.Genehmigungspflicht : bit = p2
            Case eStatusBit.Genehmigungsstatus : bit = P3
            Case Else : bit = p0
        End Select
        If bit = "0" Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Reads the stored status, replaces one character and writes all four back. The other three
    ''' flags keep their stored values.
    ''' </summary>
    Public Sub setHMVStatus(ByVal idx As Integer, ByVal bit As eStatusBit, ByVal value As Integer)

        Dim newStatus As String
        Dim status As String
        Dim chr As String
        Dim p0, p1, p2, P3 As String

        If value = 0 Then
            chr = "0"
        Else
            chr = "1"
        End If

        status = getHMVStatusString(idx)
        newStatus = ""
        p0 = status.Substring(3, 1)
        p1 = status.Substring(2, 1)
        p2 = status.Substring(1, 1)
        P3 = status.Substring(0, 1)
        Select Case bit
            Case eStatusBit.Rezeptstatus : p0 = chr
            Case eStatusBit.Fehlerstatus : p1 = chr
            Case eStatusBit.Genehmigungspflicht : p2 = chr
            Case eStatusBit.Genehmigungsstatus : P3 = chr
            Case Else : p0 = chr
        End Select
        newStatus = P3 & p2 & p1 & p0

        setHMVStatusString(idx, newStatus)
    End Sub

    Public Function getListFehlerhaft() As String()
        Dim sqlString As String
        Dim res As String()

        ' Matches rows whose third character, the Fehlerstatus flag, is "1".
        sqlString = "SELECT [IDX]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] WHERE Status like '__1_'"
        res = sql.SQL.runSelectSql("Minezo", sqlString)
        Return res
    End Function

    Public Sub addHMVErrorToAusgabe(ByVal idx As Integer)

        Dim newIdx As Integer
        Dim bez As String
        Dim pat As String
        Dim text2 As String
        Dim sData As String()
        Dim sDataArzt As String()

        ' The 1000 offset is the errorProvider key and must match removeHMVErrorFromAusgabe. For
        ' example, row 42 is listed as 1042.
        newIdx = idx + 1000
        bez = "Fehlerhafte Verordnung Nr.: " & idx.ToString()
        ' sData(1) holds the doctor ID and sData(2) a date whose first ten characters are shown. A
        ' shorter date value is shown as it is.
        sData = sql.verordnung.LoadVerordnungDataFromID(newIdx - 1000)
        sDataArzt = sql.SQL.LoadArztFromID(tools.tools.saveCastToInteger(sData(1)))
        ' Joins doctor fields 1, 3 and 2 with spaces, followed by the date.
        pat = sDataArzt(1) & " " & sDataArzt(3) & " " & sDataArzt(2) & ", Datum: " & Left(sData(2), 10)
        text2 = ""
        ' The unshifted idx is also passed so the entry can refer back to its row.
        errorProvider.AddError(newIdx, eErrorKind.HMVError, bez, text2, pat, idx)
    End Sub

    Public Sub removeHMVErrorFromAusgabe(ByVal idx As Integer)

        Dim newIdx As Integer

        newIdx = idx + 1000

        errorProvider.RemoveError(newIdx)
    End Sub

    Public Sub genUeberichtHMVFehlerhaft()

        Dim istr As String()
        Dim i As Integer

        istr = getListFehlerhaft()
        ' A Nothing result adds no entries. Each IDX text goes through saveCastToInteger before
        ' use.
        If istr IsNot Nothing Then
            For i = 0 To istr.Length - 1
                addHMVErrorToAusgabe(tools.tools.saveCastToInteger(istr(i)))
            Next
        End If
    End Sub

    Public Sub removeHMVGenPflichtFromAusgabe(ByVal idx As Integer)
        Dim newIdx As Integer

        ' Uses the 2000 offset that addHMGenehmigungspflichtigToAusgabe uses when it adds the
        ' entry.
        newIdx = idx + 2000
        errorProvider.RemoveError(newIdx)
    End Sub

    Public Sub addHMGenehmigungspflichtigToAusgabe(ByVal idx As Integer)

        Dim newIdx As Integer
        Dim bez As String
        Dim pat As String
        Dim text2 As String
        Dim sData As String()
        Dim sDataArzt As String()


        newIdx = idx + 2000
        bez = "Genehmigungspflichtige Verordnung Nr.: " & idx.ToString()
        ' Subtracting 2000 gives back the original idx, so the data comes from the row itself.
        sData = sql.verordnung.LoadVerordnungDataFromID(newIdx - 2000)
        sDataArzt = sql.SQL.LoadArztFromID(tools.tools.saveCastToInteger(sData(1)))
        pat = sDataArzt(1) & " " & sDataArzt(3) & " " & sDataArzt(2) & ", Datum: " & Left(sData(2), 10)
        text2 = ""
        errorProvider.AddError(newIdx, eErrorKind.HMVGenehmigungspflichtig, bez, text2, pat, idx)
    End Sub


    Public Function getListGenehmigugspflichtig() As String()
        Dim sqlString As String
        Dim res As String()

        ' Matches rows with Genehmigungspflicht set to "1" and Genehmigungsstatus set to "0". The
        ' two rightmost flags can take any value.
        sqlString = "SELECT [IDX]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] WHERE Status like '01__'"
        res = sql.SQL.runSelectSql("Minezo", sqlString)
        Return res
    End Function

    Public Sub genUeberichtHMVGenehmigungspflichtig()

        Dim istr As String()
        Dim i As Integer

        istr = getListGenehmigugspflichtig()
        If istr IsNot Nothing Then
            ' Each matched row is added under idx plus 2000, for example row 7 becomes key 2007.
            For i = 0 To istr.Length - 1
                addHMGenehmigungspflichtigToAusgabe(tools.tools.saveCastToInteger(istr(i)))
            Next
        End If
    End Sub

End Module
