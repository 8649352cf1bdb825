Imports System.IO
Imports Xunit

<Collection("database")>
Public Class PrescriptionTests

    Private Shared Function NeueVerordnung(menge As Integer) As Integer
        Dim patient As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse"}, {"'Lang'", "'Ida'", "'108310400'"})
        Dim arzt As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Aerzteverzeichnis]", {"Nachname", "Vorname", "Titel"}, {"'Huber'", "'Max'", "'Dr.'"})
        Dim vIdx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = patient, .Arzt = arzt, .Rezept_Datum = #12/1/2026#,
            .Indikationsschluessel = "EN1", .Erstverordnung = "Folgeverordnung", .Behandlungsbegin = #12/3/2026#, .HMVTyp = 18, .Eigentuemer = 1})
        HMVSql.InsertHeilmittel(New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = menge, .Leistung = "54102", .HMType = 0})
        Return vIdx
    End Function

    ''' <summary>HMV18 opened as from its ribbon button lists the stored prescriptions.</summary>
    <Fact>
    Public Sub HMV18ListsItsPrescriptions()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim f As New FormHMV18
        f.Show()
        Dim grid = f.SuperGridControl1
        Assert.Contains(vIdx.ToString, Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Select(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, 0))))
        f.Close()
    End Sub

    ''' <summary>HMV14: a remedy asked for before a patient is chosen is refused with the "choose a patient" hint.</summary>
    <Fact>
    Public Sub HMV14RefusesARemedyWithoutPatient()
        Dim f As New FormHMV14
        f.Show()
        f.ToolStripButtonNeueVerordnung1.PerformClick()
        f.TextBoxHeilmittelMenge1.Text = "10"
        DirectCast(f.TextBoxLeistung1.Controls(0), Button).PerformClick()
        Assert.Equal("", f.TextBoxLeistung1.Text)
        Assert.NotNull(Global.Minezo.My.MyProject.Forms.mainForm.AdvTreeErrorProvider.FindNodeByName(CStr(StaticText.Idx_PatientAuswaehlen)))
        f.Close()
    End Sub

    ''' <summary>
    ''' The catalogue check finds too many units for a follow-up prescription of EN1: closing it marks the prescription
    ''' faulty and lists it in the output bar; with the units back within the catalogue it is cleared again.
    ''' </summary>
    <Fact>
    Public Sub MarksAPrescriptionWithTooManyUnitsFaultyInTheOutputBar()
        Dim vIdx As Integer = NeueVerordnung(15)
        ' the catalogue database, made as dbCreate makes it (once; DataSetTests does the same)
        If Not File.Exists(Path.Combine(Environment.GetEnvironmentVariable("MINEZO_DB_DIR"), "hmk.db")) Then
            Dim stdout As TextWriter = Console.Out
            Console.SetOut(New StringWriter())
            AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sqlcmd.exe"), {"-S", "localhost", "-i", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "hmk.sql")})
            Console.SetOut(stdout)
        End If
        Dim daten As New HMKCheckvb.HMVData With {.HMVIdx = vIdx, .hmvTyp = 18, .indikationsschluessel = "EN1", .hmvArt = "Folgeverordnung",
            .rezeptDatum = #12/1/2026#, .behandlStart = #12/3/2026#, .Menge_1 = 15, .Leistung_1 = "54102"}
        Dim tree = Global.Minezo.My.MyProject.Forms.mainForm.AdvTreeErrorProvider
        Dim check As New HMKCheckvb
        check.setHMVData(daten)
        check.Show()
        check.Close()
        Assert.True(HMVStatus.getHMVStatus(vIdx, HMVStatus.eStatusBit.Fehlerstatus))
        Assert.NotNull(tree.FindNodeByName(CStr(vIdx + 1000)))
        errorProvider.ClearErrors()
        HMVStatus.genUeberichtHMVFehlerhaft()
        Assert.NotNull(tree.FindNodeByName(CStr(vIdx + 1000)))

        daten.Menge_1 = 10
        check = New HMKCheckvb
        check.setHMVData(daten)
        check.Show()
        check.Close()
        Assert.False(HMVStatus.getHMVStatus(vIdx, HMVStatus.eStatusBit.Fehlerstatus))
        Assert.Null(tree.FindNodeByName(CStr(vIdx + 1000)))
    End Sub

    ''' <summary>
    ''' The approval of a prescription, opened as FormHMV18 opens it (modal): a new approval with its letter, the number
    ''' typed and the note typed last are stored as the dialog shows them (Mono kept the new row's 1s), and an approval
    ''' number that is no number does not keep the dialog from closing.
    ''' </summary>
    <Fact>
    Public Sub ApprovalIsStoredAsEnteredAndItsDialogCloses()
        Dim vIdx As Integer = NeueVerordnung(10)
        Jalnevan.Genehmigung_Path = Path.Combine(Path.GetTempPath(), "minezo_gen_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Jalnevan.Genehmigung_Path)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "initFiles", "Begleitschein.rtf"), Jalnevan.Genehmigung_Path & "\Genehmigung.rtf")
        Dim f As FormGenehmigung = Global.Minezo.My.MyProject.Forms.FormGenehmigung
        Dim closed As Boolean
        AddHandler f.FormClosed, Sub() closed = True
        Dim enter As New Timer With {.Interval = 200}
        AddHandler enter.Tick, Sub()
                                   enter.Stop()
                                   f.ToolStripButton1.PerformClick()
                                   f.GenKennzeichenTextBoxX.Text = "4711"
                                   f.GenKennzeichenTextBoxX.DataBindings(0).WriteValue()
                                   f.Reserve1TextBoxX.Text = "Eilt"
                                   f.GenehmigungBindingNavigatorSaveItem.PerformClick()
                                   f.GenKennzeichenTextBoxX.Text = "A-17"
                                   f.Close()
                                   ' a refused close would leave the dialog open
                                   If f.Visible Then f.Hide()
                               End Sub
        enter.Start()
        f.setVerordnungIDX(vIdx)
        f.ShowDialog()
        enter.Dispose()
        Assert.True(closed)
        Dim stored = Function(column As String) sql.SQL.runSelectAtomicSql("Minezo", "SELECT " & column & " FROM [ALGE].[dbo].[Genehmigung] WHERE VerordngIDX = " & vIdx)
        Assert.Equal("4711", stored("GenKennzeichen"))
        Assert.Equal("Eilt", stored("Reserve1"))
        Assert.Equal(Jalnevan.Genehmigung_Path & "\Genehmigung_" & vIdx & ".rtf", stored("GenSchreibenFilePath"))
    End Sub

    ''' <summary>The billing centre lists the entered prescription with its patient.</summary>
    <Fact>
    Public Sub BillingCentreFindsTheEnteredPrescription()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim f As New FormRezeptListe
        f.Show()
        Dim grid = f.SuperGridControl1
        Dim row As Integer = Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Single(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, "IDX")) = vIdx.ToString)
        Assert.Equal("Lang", tools.SuperGrid.getCellContent(grid, row, "PatientName"))
        f.Close()
    End Sub

End Class
