Imports Xunit

<Collection("database")>
Public Class BillingTests

    Private Shared Function Insert(table As String, cols() As String, vals() As String) As Integer
        Return sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[" & table & "]", cols, vals)
    End Function

    ''' <summary>The billing centre lists the active prescriptions; a flag cleared in its grid is written by "save".</summary>
    <Fact>
    Public Sub BillingCentreSavesTheBilledFlag()
        Dim patient As Integer = Insert("Patienten", {"Nachname", "Vorname", "Frei"}, {"'Abrecht'", "'Eva'", "0"})
        Dim rezept As Integer = Insert("Behandlungen_ERGO_64", {"Patient", "Rezept_Datum", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Status"},
                                       {patient.ToString, "CONVERT(DATETIME,'01.12.2026', 104)", "1", "1", "0", "18", "1", "'0000'"})
        Dim f As New FormRezeptListe
        f.Show()
        Dim grid = f.SuperGridControl1
        Dim row As Integer = Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).First(Function(i) tools.SuperGrid.getCellContent(grid, i, "IDX").ToString = rezept.ToString)
        tools.SuperGrid.setCellContent(grid, row, "abgerechnet", False)
        f.ToolStripButton1.PerformClick()
        f.Close()
        Assert.False(CBool(sql.SQL.runSelectAtomicSql("Minezo", "SELECT [abgerechnet] FROM [ALGE].[dbo].[Behandlungen_ERGO_64] WHERE IDX = ?", rezept)))
    End Sub

End Class
