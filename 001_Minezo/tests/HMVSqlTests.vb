Imports DevComponents.DotNetBar.SuperGrid
Imports Xunit

<Collection("database")>
Public Class HMVSqlTests

    ''' <summary>
    ''' A prescription as the HMV forms save it: the prescription, two remedies, one undated appointment per unit of the
    ''' first remedy; read back into the grid, changed, deleted with everything hanging on it.
    ''' </summary>
    <Fact>
    Public Sub EntersReadsChangesAndDeletesAPrescriptionWithItsSeries()
        ' insertIntoSql takes values already written as quoted SQL literals. It returns the new
        ' patient's key, which every later record refers to.
        Dim patient As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse"}, {"'Berger'", "'Eva'", "'108310400'"})
        Dim v As New HMVSql.sVerordnung With {.Patient = patient, .Arzt = 1, .Rezept_Datum = New Date(2026, 12, 1), .Indikationsschluessel = "EN1",
            .Diagnose = "Arthrose", .Erstverordnung = "Erstverordnung", .Behandlungsbegin = New Date(2026, 12, 3), .HMVTyp = 18, .Eigentuemer = 1}
        ' The returned prescription index links the remedies to this prescription through
        ' Behandlung_IDX.
        Dim vIdx As Integer = HMVSql.InsertVerordnung(v)
        Dim hm As New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = 3, .Leistung = "54102", .EPreis = 30.0, .GPreis = 90.0, .Zuzahlg = 9.0, .HMType = 0}
        Dim hm1 As Integer = HMVSql.InsertHeilmittel(hm)
        hm.Leistung = "54105" : hm.HMType = 1
        Dim hm2 As Integer = HMVSql.InsertHeilmittel(hm)
        ' Date.MinValue for both date and time marks each appointment as undated. Behandlung_IDX
        ' here holds the first remedy's key, not the prescription's, so the series hangs on that
        ' remedy.
        Dim t As New HMVSql.sTermin With {.Therapeut = 1, .Datum = Date.MinValue, .Uhrzeit = Date.MinValue, .Behandlung_IDX = hm1,
            .Bemerkung = "Eva Berger", .Zugeordnet = True, .Patient = patient, .kategorie = sql.KategTermin.dummy_Termin, .HMVTyp = 18}
        For i As Integer = 1 To 3
            Assert.NotEqual(0, HMVSql.InsertBehandlungstermin(t))
        Next

        Dim grid As New SuperGridControl()
        ' SelectOne returns a string array indexed (column, row). FillGrid shows it, and the
        ' checks read grid columns 0, 10, 26, 29 and 32 of row 0.
        Dim row As GridRow = HMVSql.FillGrid(HMVSql.SelectOne(vIdx), grid)
        Assert.NotNull(row)
        Assert.Equal(vIdx.ToString, tools.SuperGrid.getCellContent(grid, 0, 0))
        Assert.Equal("Arthrose", tools.SuperGrid.getCellContent(grid, 0, 10))
        Assert.Equal(New Date(2026, 12, 3), Date.Parse(tools.SuperGrid.getCellContent(grid, 0, 26)))
        Assert.Equal("Berger", tools.SuperGrid.getCellContent(grid, 0, 29))
        Assert.False(CBool(tools.SuperGrid.getCellContent(grid, 0, 32)))
        Assert.Equal(2, sql.SQL.getAnzahlDatensaetze(sql.SQL.GetHeilmittelData(vIdx)))
        ' the calendar books the series' undated appointments one after the other
        Assert.NotEqual(0, sql.SQL.insertBehandlungsTermin(hm1, 1, New Date(2026, 12, 3, 9, 0, 0), New Date(2026, 12, 3, 9, 45, 0), 0, 0))
        Dim termine(,) As String = sql.SQL.GetTermineFromHeilmittelIDX(hm1)
        Assert.Equal(3, sql.SQL.getAnzahlDatensaetze(termine))
        Assert.Equal(2, Enumerable.Range(0, 3).Count(Function(i) termine(2, i) = ""))

        v.Diagnose = "Coxarthrose"
        HMVSql.UpdateVerordnung(v, vIdx)
        hm.Anzahl = 6
        HMVSql.UpdateHeilmittel(hm, hm2)
        ' (10, 0) reads column 10, the diagnosis, of the only row.
        Assert.Equal("Coxarthrose", HMVSql.SelectOne(vIdx)(10, 0))
        Dim alle(,) As String = HMVSql.SelectAll("18")
        Assert.Contains(vIdx.ToString, Enumerable.Range(0, sql.SQL.getAnzahlDatensaetze(alle)).Select(Function(i) alle(0, i)))
        Assert.Equal("6", sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Anzahl] FROM [ALGE].[dbo].[Heilmittel] WHERE IDX = ?", hm2))

        ' The three checks that follow show that one delete removes the prescription, its remedies
        ' and the first remedy's appointments.
        HMVSql.DeleteVerordnungFromDB(vIdx)
        Assert.Equal(0, sql.SQL.getAnzahlDatensaetze(HMVSql.SelectOne(vIdx)))
        Assert.Equal(0, sql.SQL.getAnzahlDatensaetze(sql.SQL.GetHeilmittelData(vIdx)))
        Assert.Equal(0, sql.SQL.getAnzahlDatensaetze(sql.SQL.GetTermineFromHeilmittelIDX(hm1)))
    End Sub

    ''' <summary>A new prescription saved with its fields empty: the form refuses, writes nothing and shows the "missing data" hint.</summary>
    <Fact>
    Public Sub RefusesToSaveAPrescriptionWithMissingData()
        ' My.Forms supplies the form's default instance.
        Dim f As FormHMV18 = Global.Minezo.My.MyProject.Forms.FormHMV18
        f.Show()
        Dim vorher As Integer = sql.SQL.getAnzahlDatensaetze(HMVSql.SelectAll("18"))
        f.ToolStripButtonNeueVerordnung1.PerformClick()
        f.ToolStripButtonSpeichern1.PerformClick()
        Assert.Equal(vorher, sql.SQL.getAnzahlDatensaetze(HMVSql.SelectAll("18")))
        ' The error tree gets a node named after the index of the "data incomplete" text. Finding
        ' that node shows the hint was raised.
        Assert.NotNull(Global.Minezo.My.MyProject.Forms.mainForm.AdvTreeErrorProvider.FindNodeByName(CStr(StaticText.Idx_DatenUnvollstaendig)))
        f.Close()
    End Sub

End Class
