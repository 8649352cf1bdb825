Imports System.IO
Imports Xunit

<Collection("database")>
Public Class PrescriptionTests

    Private Shared Function NeueVerordnung(menge As Integer) As Integer
        Dim patient As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse", "geboren", "Frei"}, {"'Lang'", "'Ida'", "'108310400'", "CONVERT(DATETIME,'04.03.1950', 104)", "0"})
        Dim arzt As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Aerzteverzeichnis]", {"Nachname", "Vorname", "Titel"}, {"'Huber'", "'Max'", "'Dr.'"})
        Dim vIdx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = patient, .Arzt = arzt, .Rezept_Datum = #12/1/2026#,
            .Indikationsschluessel = "EN1", .Erstverordnung = "Folgeverordnung", .Behandlungsbegin = #12/3/2026#, .HMVTyp = 18, .Eigentuemer = 1})
        HMVSql.InsertHeilmittel(New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = menge, .Leistung = "54102", .HMType = 0})
        Return vIdx
    End Function

    ''' <summary>The working folder and paths as the README starts Minezo: its build folder and the default settings.</summary>
    Friend Shared Sub InMinezoFolder()
        Dim sep As String = Path.DirectorySeparatorChar
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory.Replace(sep & "tests" & sep & "bin" & sep, sep & "src" & sep & "bin" & sep)
        Dim settings = Global.Minezo.My.MySettings.Default
        Jalnevan.Therapiebericht_Path = settings.MainBerichtePath
        Jalnevan.Genehmigung_Path = settings.GenehmigungenPath
        Jalnevan.ScannVerordnung_Path = settings.ScannVerordnungPath
    End Sub

    ''' <summary>The letter a click writes: shown with no error, saved from the editor to the file the program names (in the
    ''' folder given), addressed with the patient's and the doctor's names; its text.</summary>
    Private Shared Function Letter(click As Action, folder As String, name As String) As String
        Assert.Empty(HelpCommunicationTests.DialogsOf(click))
        Dim editor = Application.OpenForms.OfType(Of TX_Text_Control_Words_Express.FormMain)().Last()
        editor.FileSave()
        editor.Close()
        Dim text As String = File.ReadAllText(Path.Combine(folder, name))
        File.Delete(Path.Combine(folder, name))
        Assert.Contains("Ida Lang", text)
        Assert.Contains("Dr. Max Huber", text)
        Return text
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

    ''' <summary>HMV18 writes the therapy report of a stored prescription from the shipped template, with patient and doctor.</summary>
    <Fact>
    Public Sub HMV18WritesTheTherapyReport()
        InMinezoFolder()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim f As New FormHMV18
        f.Show()
        Dim grid = f.SuperGridControl1
        grid.PrimaryGrid.GetCell(Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Single(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, 0)) = vIdx.ToString), 0).SetActive()
        Letter(Sub() f.ButtonArztberichtAnlegen.PerformClick(), "Berichte", "Therapiebericht_" & vIdx & ".rtf")
        Assert.Equal("Berichte\Therapiebericht_" & vIdx & ".rtf", f.TextBoxArztbericht.Text)
        f.Close()
    End Sub

    ''' <summary>The approval request of a prescription: a new approval writes its letter from the shipped template.</summary>
    <Fact>
    Public Sub ApprovalRequestWritesItsLetter()
        InMinezoFolder()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim f As New FormGenehmigung
        f.setVerordnungIDX(vIdx)
        f.Show()
        Dim text As String = Letter(Sub() f.ToolStripButton1.PerformClick(), "Genehmigungen", "Genehmigung_" & vIdx & ".rtf")
        Assert.Equal("Genehmigungen\Genehmigung_" & vIdx & ".rtf", f.GenSchreibenFilePathTextBoxX.Text)
        f.Close()
        Assert.Contains("108310400", text)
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
    ''' The catalogue check finds too many units for a follow-up prescription of EN1: its feedback letter to the doctor
    ''' names the error; closing it marks the prescription faulty and lists it in the output bar; with the units back
    ''' within the catalogue it is cleared again.
    ''' </summary>
    <Fact>
    Public Sub MarksAPrescriptionWithTooManyUnitsFaultyInTheOutputBar()
        InMinezoFolder()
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
        Assert.Contains("Die Einzelmenge des", Letter(Sub() check.ButtonXRueckmeldung.PerformClick(), "Berichte", "Rueckmeldung_" & vIdx & ".rtf"))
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
