Imports Xunit

<Collection("database")>
Public Class StammdatenTests
    <Fact>
    Public Sub Probe()
        Dim ds As New ERGO32_2014DataSet()
        Dim ta As New ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter()
        Dim row = ds.Aerzteverzeichnis.NewAerzteverzeichnisRow()
        row.Nachname = "X" : row.Zahnartzt = False
        ds.Aerzteverzeichnis.AddAerzteverzeichnisRow(row)
        ta.Update(ds.Aerzteverzeichnis)
        Console.WriteLine("key " & row.satzzaehler & " state " & row.RowState.ToString)
        row.Vorname = "Y"
        ta.Update(ds.Aerzteverzeichnis)
        Console.WriteLine("ok")
    End Sub
End Class
