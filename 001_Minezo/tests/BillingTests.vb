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

    ''' <summary>The billing file explorer lists the invoices under IK\run\patient\address with number and run date.</summary>
    <Fact>
    Public Sub FileExplorerListsThePrivateInvoices()
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "privrg_" & Guid.NewGuid().ToString("N"))
        Dim dir As String = IO.Path.Combine(root, "123456789", "20261214153000", "Krause_Kurt", "Krause+Kurt")
        IO.Directory.CreateDirectory(dir)
        IO.File.WriteAllText(IO.Path.Combine(dir, "Rechnung_7.rtf"), "{\rtf1 x}")
        Dim f As New FormDateiExplorer With {.RootPathPrivRechng = root, .RootPath302 = root}
        f.Show()
        Dim g = f.SuperGridControlPrivatrechng
        Assert.Equal("7", tools.SuperGrid.getCellContent(g, 0, "Nummer"))
        Assert.Equal("Rechnung_7.rtf", tools.SuperGrid.getCellContent(g, 0, "Rechnung"))
        Assert.Equal(New Date(2026, 12, 14, 15, 30, 0).ToString, tools.SuperGrid.getCellContent(g, 0, "Datum"))
        f.Close()
    End Sub

    ''' <summary>Invoice list, open items and the check of private invoices read their tables; an open item added is saved.</summary>
    <Fact>
    Public Sub InvoiceListOpenItemsAndInvoiceCheckReadTheirRows()
        ' closing an invoice dialog or switching tabs saves the settings; the connection string stays readable
        Dim cs As String = Global.Minezo.My.MySettings.Default.MinezoConnectionString
        Global.Minezo.My.MySettings.Default.Save()
        Assert.Equal(cs, Global.Minezo.My.MySettings.Default.MinezoConnectionString)
        Insert("Rechnung", {"Nummer", "Eigner", "Typ", "Brutto", "Netto", "FilePath", "Verordng_IDX"}, {"9101", "1", "'Privatrechnung'", "11.9", "10", "'r.rtf'", "1"})
        Dim r As New FormRechnungen
        r.Show()
        Assert.Contains(r.DataSetRechnung.Rechnungen.Rows.Cast(Of DataRow), Function(x) x("Expr1").ToString = "9101")
        r.Close()

        Insert("PrivRechng", {"Rechng_Nr", "Rezept_Nr", "Name", "Erzeugt"}, {"9102", "1", "'Krause'", "0"})
        Dim d As New FormRechngDatenpruefung
        d.Show()
        Assert.Contains(d.DataSetRechnung.PrivRechng.Rows.Cast(Of DataRow), Function(x) x("Rechng_Nr").ToString = "9102")
        d.Close()

        Dim o As New FormOffenePosten
        o.Show()
        Dim row = o.DataSetKasseOffenePosten.KasseOffenePosten.NewRow()
        row("Bezeichnung") = "Zuzahlung 9103" : row("Betrag") = 10D
        o.DataSetKasseOffenePosten.KasseOffenePosten.Rows.Add(row)
        o.KasseOffenePostenBindingNavigatorSaveItem.PerformClick()
        o.Close()
        Assert.Equal("10", CDec(sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Betrag] FROM [ALGE].[dbo].[KasseOffenePosten] WHERE [Bezeichnung] = ?", "Zuzahlung 9103")).ToString)
    End Sub

End Class
