Imports Xunit

<Collection("database")>
Public Class StammdatenTests
    <Fact>
    Public Sub Probe()
        sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Aerzteverzeichnis]", {"Nachname", "Vorname", "Zahnartzt"}, {"'Alt'", "'Eva'", "0"})
        Dim f As FormAerzte = Global.Minezo.My.MyProject.Forms.FormAerzte
        f.Show()
        Application.DoEvents()
        Console.WriteLine("rows " & f.SuperGridControl1.PrimaryGrid.Rows.Count & " vorname " & f.VornameTextBoxX.Text)
        f.loadData()
        Console.WriteLine("rows " & f.SuperGridControl1.PrimaryGrid.Rows.Count & " vorname " & f.VornameTextBoxX.Text)
        f.Close()
    End Sub
End Class
