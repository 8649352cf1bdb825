''' <summary>
''' Lists the IDX values of Termin rows whose Behandlung_IDX matches a Verordnung, sorted by Datum.
''' </summary>
Module termin
    Public Function getTermineFuerVerordnung(Verordnung_IDX As Integer) As String()
        Dim sqlString As String = "SELECT [IDX]  FROM [DALDEMEX].[dbo].[Termin] where Behandlung_IDX = " + Verordnung_IDX.ToString + " order by [Datum]"
        Return runSelectSql("Minezo", sqlString)
    End Function

End Module
