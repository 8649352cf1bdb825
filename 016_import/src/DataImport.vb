Imports System.IO
Imports System.Text

''' <summary>
''' Reads a list file as FormExport writes it (ISO-8859-1, one row per line, the fields split by the separator last used
''' in FormExport, optionally a header line) and inserts its rows through a table adapter.
''' </summary>
Public Class DataImport

    Private ReadOnly file As String

    Public Sub New(file As String)
        Me.file = file
    End Sub

    ' The file's lines; ErrorFileOpen when it can't be read (e.g. locked by another program).
    Private Function readLines(ByRef lines As String(), ByRef separator As String) As eDataImportError
        If Not IO.File.Exists(file) Then Return eDataImportError.FileNotExist
        separator = My.Settings.LastTrennzeichen
        Try
            lines = IO.File.ReadAllLines(file, Encoding.GetEncoding("ISO-8859-1"))
        Catch ex As IOException
            Return eDataImportError.ErrorFileOpen
        End Try
        Return eDataImportError.ok
    End Function

    ''' <summary>The n column names of the header line.</summary>
    Public Function readHeader(n As Integer, ByRef names As String()) As eDataImportError
        Dim lines As String() = Nothing, separator As String = Nothing
        Dim result As eDataImportError = readLines(lines, separator)
        If result <> eDataImportError.ok Then Return result
        If lines.Length = 0 Then Return eDataImportError.ErrorFileFormat
        Dim fields As String() = lines(0).Split({separator}, StringSplitOptions.None)
        If fields.Length <> n Then Return eDataImportError.ErrorFileFormat
        names = fields
        Return eDataImportError.ok
    End Function

    ''' <summary>
    ''' Inserts every row (cols fields; an empty field is inserted as NULL) with tableAdapter.Insert. All rows are checked
    ''' first: a row with another number of fields gives ErrorFileFormat, a first field seen before ErrorDuplicateRecords,
    ''' a failed insert TableAdapterError; errRow is then that row's line number in the file. beforeInsert (e.g. clearing the
    ''' table) runs only once all rows have passed these checks, before the first insert.
    ''' </summary>
    Public Function read(tableAdapter As Object, cols As Integer, header As Boolean, ByRef errRow As Integer, Optional beforeInsert As Action = Nothing) As eDataImportError
        Dim lines As String() = Nothing, separator As String = Nothing
        Dim result As eDataImportError = readLines(lines, separator)
        If result <> eDataImportError.ok Then Return result

        Dim first As Integer = If(header, 1, 0)
        Dim keys As New HashSet(Of String)
        For i As Integer = first To lines.Length - 1
            Dim fields As String() = lines(i).Split({separator}, StringSplitOptions.None)
            errRow = i + 1
            If fields.Length <> cols Then Return eDataImportError.ErrorFileFormat
            If Not keys.Add(fields(0)) Then Return eDataImportError.ErrorDuplicateRecords
        Next
        If beforeInsert IsNot Nothing Then beforeInsert()

        For i As Integer = first To lines.Length - 1
            Dim values As Object() = lines(i).Split({separator}, StringSplitOptions.None).Select(Function(f) If(f = "", Nothing, CObj(f))).ToArray()
            errRow = i + 1
            Try
                CallByName(tableAdapter, "Insert", CallType.Method, values)
            Catch ex As Exception
                Return eDataImportError.TableAdapterError
            End Try
        Next
        errRow = 0
        Return eDataImportError.ok
    End Function
End Class
