''' <summary>
''' Small shared helpers: German month names by number, the current month and year from the system
''' clock, and reading a SuperGrid cell as a 1/0 flag, where the grid overloads find the cell and
''' pass it to the single-cell overload.
''' </summary>
Module helper

    ''' <summary>
    ''' Index 0 holds the invalid-month text, so indexes 1 to 12 line up with month numbers.
    ''' </summary>
    Private monthString() As String = "ungültig,Januar,Februar,März,April,Mai,Juni,Juli,August,September,Oktober,November,Dezember".Split(",")

    Public Function getMonth(m As Integer) As String

        ' Out-of-range input such as 0 or 13 returns entry 0 instead of throwing.
        If m > 12 Then Return monthString(0)
        If m < 1 Then Return monthString(0)

        Return monthString(m)
    End Function
    Public Function getMonth() As Integer
        Return DateTime.Now.Month
    End Function
    Public Function getYear() As Integer
        Return DateTime.Now.Year
    End Function

    Public Function getBooleanCellValue(cell As DevComponents.DotNetBar.SuperGrid.GridCell) As Integer

        If cell IsNot Nothing Then
            Try

                ' If the value cannot be compared with True, it throws and the catch returns 0, so
                ' callers only ever get 1 or 0.
                If cell.Value = True Then Return 1
                Return 0
            Catch ex As Exception
                Return 0
            End Try
        Else
            Return 0
        End If

    End Function
    Public Function getBooleanCellValue(grid As DevComponents.DotNetBar.SuperGrid.SuperGridControl, row As Integer, collumn As String) As Integer

        Dim col = grid.PrimaryGrid.GridPanel.Columns.Item(collumn)
        Dim cell = grid.GetCell(row, col.ColumnIndex)
        Return getBooleanCellValue(cell)

    End Function

    Public Function getBooleanCellValue(grid As DevComponents.DotNetBar.SuperGrid.SuperGridControl, row As Integer, collumn As Integer) As Integer


        Dim cell = grid.GetCell(row, collumn)
        Return getBooleanCellValue(cell)

    End Function

End Module
