Imports System.IO
Imports Xunit

''' <summary>
''' Shares the database collection, so it never runs alongside the other database tests.
''' </summary>
<Collection("database")>
Public Class Form302BillingTests

    ''' <summary>A collective run: DTA file with its transfer order, cover sheet and insurer invoice from the templates, invoice row.</summary>
    <Fact>
    Public Sub WritesDtaCoverSheetAndInvoiceOfAnInsurerRun()
        ' German culture for the amounts. The dates below use CONVERT style 104, dd.mm.yyyy.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ' Insert returns the new row's key as a string, used directly as a foreign key value
        ' below.
        Dim user As String = DatabaseFixture.Insert("Benutzer", {"BerName1", "Vorname", "BerIK", "Zusatzoption", "Schluessel"}, {"'Praxis Stern'", "'Stern302'", "'123456782'", "26", "'00'"})
        Dim office As String = DatabaseFixture.Insert("Datenannahmestellen", {"Name_1", "IKDatenstelle", "Email"}, {"'Datenstelle'", "'987654322'", "'dta@stelle.example'"})
        ' The insurer points at the data office through Datenstelle.
        DatabaseFixture.Insert("Krankenkassen", {"Kassennr", "Kassenname", "Datenstelle"}, {"'101234562'", "'Sternkasse'", office})
        Dim doctor As String = DatabaseFixture.Insert("Aerzteverzeichnis", {"Nachname", "IKArzt", "BetrNr"}, {"'Dr. Weiss'", "'123456700'", "'987654300'"})
        ' The template rows carry the names picked in the template combo boxes.
        For Each template In {"Begleitschein", "Kassenrechnung"}
            DatabaseFixture.Insert("Formulare", {"Name"}, {"'" & template & "'"})
        Next
        Dim patient As String = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Kasse", "IKKostentr", "Mitgliedsnr", "Status", "Frei"},
                                       {"'Berger'", "'Eva'", "CONVERT(DATETIME,'12.03.1950', 104)", "'101234562'", "'101234562'", "'A123456789'", "'1000'", "0"})
        ' A released, not yet billed, non-self-payer prescription owned by the user above.
        Dim rezept As String = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Arzt", "Rezept_Datum", "Indikationsschluessel", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Zuzahlungsbefreit"},
                                      {patient, doctor, "CONVERT(DATETIME,'01.12.2026', 104)", "'EN1'", "1", "0", "0", "18", user, "0"})
        ' Two units of 54102 at 30.50 each.
        Dim remedy As String = DatabaseFixture.Insert("Heilmittel", {"Behandlung_IDX", "Anzahl", "Leistung", "Beschreibung", "EPreis", "HMType"}, {rezept, "2", "'54102'", "'Ergotherapie'", "30.50", "0"})
        ' One appointment for each unit, both tied to the remedy row.
        For Each day In {"02.12.2026", "09.12.2026"}
            DatabaseFixture.Insert("Termin", {"Behandlung_IDX", "Patient", "Datum", "Kategorie"}, {remedy, patient, "CONVERT(DATETIME,'" & day & "', 104)", "2"})
        Next
        Dim dir As String = Path.Combine(Path.GetTempPath(), "dta_" & Guid.NewGuid().ToString("N"))
        Dim form As New Form302
        form.SetDTAPath(dir)
        ' Templates are read from initFiles next to the test assembly.
        form.setTemplatePath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "initFiles"))
        form.Show()
        ' The user is chosen by Vorname, "Stern302".
        form.ComboBox1.SelectedItem = "Stern302"
        form.ComboBoxVorlageBegleitschein.SelectedItem = "Begleitschein"
        form.ComboBoxVorlageUrbeleg.SelectedItem = "Kassenrechnung"

        ' Order matters: building the list fills multi302.rechng, which the DTA, cover sheet and
        ' invoice steps then work from.
        form.ToolStripButtonCreateList.PerformClick()
        form.ToolStripButtonDTA.PerformClick()
        form.ToolStripButtonCreateBegleitschein.PerformClick()
        form.ToolStripButtonUrbelege.PerformClick()
        form.Close()

        ' multi302.rechng is shared state and still holds the run's invoices after the form
        ' closes.
        Dim nr As String = multi302.rechng(0).Rechng_Nr.ToString
        ' The ESOL file without the AUF ending is the interchange itself, and exactly one AUF
        ' transfer order sits beside it.
        Assert.Contains("EHE+26:00000+54102", File.ReadAllText(Directory.GetFiles(dir, "ESOL*", SearchOption.AllDirectories).First(Function(f) Not f.EndsWith("AUF"))))
        Assert.Single(Directory.GetFiles(dir, "ESOL*AUF", SearchOption.AllDirectories))
        Assert.Contains("Sternkasse", File.ReadAllText(Directory.GetFiles(dir, "Begleitschein_" & nr & ".rtf", SearchOption.AllDirectories).Single()))
        Assert.Contains("Rechnung " & nr, File.ReadAllText(Directory.GetFiles(dir, "Rechnung_" & nr & ".rtf", SearchOption.AllDirectories).Single()))
        ' The run also stores an invoice row of type Kassenrechnung for the prescription.
        Assert.Equal("Kassenrechnung", sql.runSelectAtomicSql("Minezo", "SELECT [Typ] FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ?", rezept))
    End Sub

End Class
