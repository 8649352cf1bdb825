Imports Xunit

''' <summary>
''' Tests in one xUnit collection never run in parallel, so they do not interfere through the shared
''' database.
''' </summary>
<Collection("database")>
Public Class SollaRixTests

    <Fact>
    Public Sub MarksAPrescriptionPaid()
        ' insertIntoSql returns the new row's IDX, used below as the foreign key and in the WHERE
        ' clauses.
        Dim patient As Integer = SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse"}, {"'Roth'", "'Ida'", "'108310400'"})
        ' Released (freigegeben 1) and not yet billed (abgerechnet 0).
        Dim prescription As Integer = SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Behandlungen_ERGO_64]", {"Patient", "Rezept_Datum", "Eigentuemer", "freigegeben", "abgerechnet"},
                                                        {patient.ToString, "CONVERT(DATETIME,'01.12.2026', 104)", "1", "1", "0"})
        Using f As New Form1
            f.Show()                            ' creates P1_CYVABEX_Abrechnung and the prescription's row in it
            f.ToolStripButton1.PerformClick()   ' reload: the grid row now holds that row
            Dim grid = f.SuperGridControl1.PrimaryGrid
            Assert.Equal(prescription.ToString, grid.GetCell(0, grid.Columns("Verordng_Nr").ColumnIndex).Value)
            Dim cell = grid.GetCell(0, grid.Columns("Ausbezahlt").ColumnIndex)
            ' The cell is made active before its value changes, as in an edit by the user.
            cell.SetActive()
            cell.Value = "voll"
            f.ToolStripButtonSave.PerformClick()
        End Using
        Assert.Equal("voll", SQL.runSelectAtomicSql("Minezo", "SELECT Ausbezahlt FROM [ALGE].[dbo].[P1_CYVABEX_Abrechnung] WHERE Verordnung_IDX = " & prescription))
        ' Saving "voll" as paid also sets the prescription's abgerechnet to True.
        Assert.Equal("True", SQL.runSelectAtomicSql("Minezo", "SELECT abgerechnet FROM [ALGE].[dbo].[Behandlungen_ERGO_64] WHERE IDX = " & prescription))
    End Sub

End Class
