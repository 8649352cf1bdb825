Imports System.IO
Imports System.Text
Imports DevComponents.DotNetBar.SuperGrid
Imports Xunit

Public Class ImportTests

    ' As FormAerzte exports its grid: SetGrid, enter folder, file and separator, click "Exportieren"; an empty cell gives empty text.
    <Fact>
    Public Sub ExportGrid_WritesHeaderAndRows()
        ' A fresh random folder, so no earlier aerzte.csv can be read back.
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim grid As New SuperGridControl()
        grid.PrimaryGrid.Columns.Add(New GridColumn("Name") With {.HeaderText = "Name"})
        grid.PrimaryGrid.Columns.Add(New GridColumn("Ort") With {.HeaderText = "Ort"})
        grid.PrimaryGrid.Rows.Add(New GridRow("Müller", "Köln"))
        ' Nothing in the Ort cell; the expected third line "Schmidt;" shows how it is written.
        grid.PrimaryGrid.Rows.Add(New GridRow("Schmidt", Nothing))

        Dim frm As New FormExport()
        frm.SetGrid(grid)
        frm.Show()
        frm.TextBoxXPath.Text = dir
        frm.TextBoxXFile.Text = "aerzte.csv"
        frm.TextBoxXTrennzeichen.Text = ";"
        frm.CheckBoxHeader.Checked = True
        frm.CheckBoxSelectedOnly.Checked = False
        ' The export ends with a message box: close it once it is up.
        Dim t As New Timer() With {.Interval = 200}
        ' Runs inside the message box's own modal loop and closes every form but the export form.
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f IsNot frm Then f.Close()
                               Next
                           End Sub
        t.Start()
        frm.ButtonXExport.PerformClick()
        t.Stop()

        ' Read back as ISO-8859-1 so ü and ö compare as written; the header line comes first.
        Assert.Equal({"Name;Ort", "Müller;Köln", "Schmidt;"},
                     File.ReadAllLines(Path.Combine(dir, "aerzte.csv"), Encoding.GetEncoding("ISO-8859-1")))
    End Sub

    ''' <summary>
    ''' DataImport.read calls Insert by name with one argument per field, so this needs exactly
    ''' three parameters for three columns; every call is recorded in Rows.
    ''' </summary>
    Public Class FakeAdapter
        Public ReadOnly Rows As New List(Of Object())
        Public Sub Insert(position As String, leistung As String, preis As String)
            Rows.Add({position, leistung, preis})
        End Sub
    End Class

    Private Shared Function ListFile(ParamArray lines As String()) As String
        Dim file As String = Path.GetTempFileName()
        ' Written as ISO-8859-1, the encoding DataImport reads, so Ü survives the round trip.
        IO.File.WriteAllLines(file, lines, Encoding.GetEncoding("ISO-8859-1"))
        Return file
    End Function

    ' As FormVerguetungssaetze imports a price list: the header names, then the rows through the adapter.
    <Fact>
    Public Sub Import_ReadsHeaderAndInsertsRows()
        ' DataImport takes its separator from this setting, so it must be set before reading.
        Global.import.My.MySettings.Default.LastTrennzeichen = ";"
        Dim imp As New DataImport(ListFile("Position;Leistung;AOK", "X0101;Übungsbehandlung;12,50", "X0102;Befund;"))
        Dim names As String() = Nothing
        Assert.Equal(eDataImportError.ok, imp.readHeader(3, names))
        Assert.Equal("AOK", names(2))
        Dim adapter As New FakeAdapter(), errRow As Integer
        Assert.Equal(eDataImportError.ok, imp.read(adapter, 3, True, errRow))
        Assert.Equal({"X0101", "Übungsbehandlung", "12,50"}, adapter.Rows(0))
        Assert.Equal({"X0102", "Befund", Nothing}, adapter.Rows(1))
    End Sub

    <Fact>
    Public Sub Import_BadRowsStopBeforeAnyInsert()
        Global.import.My.MySettings.Default.LastTrennzeichen = ";"
        Dim adapter As New FakeAdapter(), errRow As Integer
        Dim dup As New DataImport(ListFile("Position;Leistung;AOK", "X0101;a;1", "X0101;b;2"))
        Assert.Equal(eDataImportError.ErrorDuplicateRecords, dup.read(adapter, 3, True, errRow))
        Assert.Equal(3, errRow)
        Dim short1 As New DataImport(ListFile("Position;Leistung;AOK", "X0101;a"))
        Assert.Equal(eDataImportError.ErrorFileFormat, short1.read(adapter, 3, True, errRow))
        Assert.Equal(2, errRow)
        ' Both files fail the checks that run before any insert, so the adapter never received a
        ' row.
        Assert.Empty(adapter.Rows)
    End Sub
End Class
