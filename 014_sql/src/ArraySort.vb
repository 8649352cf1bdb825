''' <summary>
''' Helpers over the results of runSelectMultiColSql: String(column, row).
''' </summary>
Public Module ArraySort

    ''' <summary>
    ''' Sorts the rows by one column: dates by date, other text by text.
    ''' </summary>
    Public Sub ArraySort(ByRef arr As String(,), ByVal col As Integer)
        Dim a As String(,) = arr
        Dim order = Enumerable.Range(0, getAnzahlDatensaetze(a)).OrderBy(Function(i) sortDate(a(col, i))).ThenBy(Function(i) a(col, i)).ToArray()
        Dim res(a.GetUpperBound(0), a.GetUpperBound(1)) As String
        For i = 0 To order.Length - 1
            For c = 0 To a.GetUpperBound(0)
                res(c, i) = a(c, order(i))
            Next
        Next
        arr = res
    End Sub

    Private Function sortDate(ByVal s As String) As Date
        Dim d As Date
        Date.TryParse(s, d)
        Return d
    End Function

    ''' <summary>
    ''' One column of the result, one element per row (empty when there are no rows).
    ''' </summary>
    Public Function CopyArrayCollumnToArray(ByVal arr As String(,), ByVal col As Integer) As String()
        Dim res(getAnzahlDatensaetze(arr) - 1) As String
        For i = 0 To res.Length - 1
            res(i) = arr(col, i)
        Next
        Return res
    End Function

End Module
