Imports System.IO
Imports Xunit

<Collection("database")>
Public Class FormPrivatRechnungTests

    <Fact>
    Public Sub WritesTheInvoiceFilesOfAPrivateBillingRun()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim user As String = DatabaseFixture.Insert("Benutzer", {"BerName1", "Vorname", "BerIK", "Zusatzoption"}, {"'Praxis Stern'", "'Stern'", "'123456781'", "0"})
        Dim doctor As String = DatabaseFixture.Insert("Aerzteverzeichnis", {"Nachname", "IKArzt", "BetrNr"}, {"'Dr. Weiss'", "'123456700'", "'987654300'"})
        For Each template In {"Begleitschein", "Privatrechnung"}
            DatabaseFixture.Insert("Formulare", {"Name"}, {"'" & template & "'"})
        Next
        ' The second prescription names a doctor who is not in the directory.
        For Each p In {({"Berger", doctor}), ({"Krause", "9999"})}
            Dim patient As String = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Strasse", "PLZ", "Ort", "Frei", "Rg_Empf"},
                                           {"'" & p(0) & "'", "'Eva'", "CONVERT(DATETIME,'12.03.1950', 104)", "'Hauptstr. 1'", "'10115'", "'Berlin'", "0", "0"})
            Dim rezept As String = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Arzt", "Rezept_Datum", "Indikationsschluessel", "ICD", "Diagnose", "Anzahl", "Hausbesuch", "Entfernung", "Hausbesuch_Schl", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Zuzahlungsbefreit"},
                                          {patient, p(1), "CONVERT(DATETIME,'01.12.2026', 104)", "'EN1'", "'F03'", "'Demenz'", "2", "1", "10", "'54901'", "1", "0", "0", "3", user, "0"})
            Dim remedy As String = DatabaseFixture.Insert("Heilmittel", {"Behandlung_IDX", "Anzahl", "Leistung", "Beschreibung", "EPreis", "GPreis", "HMType"}, {rezept, "2", "'54102'", "'Ergotherapie'", "30.50", "61.00", "0"})
            For Each day In {"02.12.2026", "09.12.2026"}
                DatabaseFixture.Insert("Termin", {"Behandlung_IDX", "Patient", "Datum"}, {remedy, patient, "CONVERT(DATETIME,'" & day & "', 104)"})
            Next
        Next
        Dim dir As String = Path.Combine(Path.GetTempPath(), "privat_" & Guid.NewGuid().ToString("N"))
        Dim form As New FormPrivatRechnung
        form.SetDTAPath(dir)
        form.setTemplatePath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "initFiles"))
        form.Show()
        form.ComboBox1.SelectedItem = "Stern"
        form.ComboBoxVorlageBegleitschein.SelectedItem = "Begleitschein"
        form.ComboBoxVorlageUrbeleg.SelectedItem = "Privatrechnung"

        form.ToolStripButtonCreateList.PerformClick()
        form.ToolStripButtonDTA.PerformClick()
        form.ToolStripButtonUrbelege.PerformClick()

        Assert.Equal(2, form.SuperGridControl1.PrimaryGrid.Rows.Count)
        Assert.Equal("", multiPrivat.rechng(1).verordnung.Arztnummer)
        form.Close()
        ' Each patient gets an invoice of his own, numbered one after the other in the EDIFACT file and the Rechnung row.
        Assert.Equal(multiPrivat.rechng(0).Rechng_Nr + 1, multiPrivat.rechng(1).Rechng_Nr)
        For Each r In multiPrivat.rechng
            Assert.True(r.verarbeitung.DTAgespeichert)
            ' The diagnosis as stored; the net sum of 2 x 30.50 and two home visits of 10 km each at the mileage rate of 0.30.
            Assert.Equal("F03", r.verordnung.Diagnoseschluessel)
            Assert.Equal("Demenz", r.verordnung.Diagnosetext)
            Assert.Equal(67.0, r.summen.Ges_Netto)
            Dim edifact As String = File.ReadAllText(r.Path & r.empfaenger.Dateiname)
            Assert.Contains("INV+", edifact)
            Assert.Contains("REC+" & r.Rechng_Nr & ":0", edifact)
            Assert.Equal(r.Rechng_Nr.ToString, sql.runSelectAtomicSql("Minezo", "SELECT [Nummer] FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ?", r.Rezept_Nr))
            Assert.True(File.Exists(r.Path & r.empfaenger.Dateiname & "AUF"))
            ' The invoice itself, filled from the Privatrechnung template, and its Rechnung row of that type.
            Dim invoice As String = File.ReadAllText(r.Path & "Rechnung_" & r.Rechng_Nr & ".rtf")
            Assert.Contains(r.Vorname & " " & r.Name, invoice)
            Assert.Contains("Rechnung " & r.Rechng_Nr, invoice)
            Assert.Equal("Privatrechnung", sql.runSelectAtomicSql("Minezo", "SELECT [Typ] FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ?", r.Rezept_Nr))
        Next
        Assert.Single(Directory.GetFiles(dir, "Abrechnungsfall.xml", SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub TemplateSelectionOffersTheFormTemplates()
        DatabaseFixture.Insert("Formulare", {"Name"}, {"'Urbeleg Vorlage'"})
        Using form As New FormFormularAuswahl
            form.Show()
            Assert.Contains("Urbeleg Vorlage", form.ComboBoxEx1.Items.Cast(Of String))
        End Using
    End Sub

    ''' <summary>
    ''' A loaded billing case with an HMV 18 prescription is printed onto the prescription (item "Verordnungen taxieren"),
    ''' the prompt and the print dialog confirmed; the PDF printer (CUPS with cups-pdf, README) writes the page into ~/PDF.
    ''' </summary>
    <Fact>
    Public Sub TaxationPrintsTheHomeVisitQuantity()
        Dim r As New Einzel302.EDI.PrivRechng With {.Rechng_Nr = 4711, .Belegnummer = "815"}
        r.verordnung.HMVType = "18"
        r.leistung = {New Einzel302.EDI.Leistung With {.Typ = 2, .Leistung = "54901", .Anzahl = 6}}
        multiPrivat.rechng = {r}
        Dim start As Date = Date.Now.AddSeconds(-1)
        Using form As New FormPrivatRechnung, t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       f.DialogResult = DialogResult.Yes
                                   Next
                               End Sub
            t.Start()
            form.VerordnungenTaxierenToolStripMenuItem.PerformClick()
        End Using
        Dim dir As String = Path.Combine(File.ReadLines("/etc/passwd").Select(Function(l) l.Split(":"c)).First(Function(u) u(0) = Environment.UserName)(5), "PDF")
        Dim words() As String = {}
        For i As Integer = 1 To 120
            For Each pdf In If(Directory.Exists(dir), Directory.GetFiles(dir, "*.pdf"), {}).Where(Function(f) File.GetLastWriteTime(f) >= start)
                Using p = Process.Start(New ProcessStartInfo("pdftotext", pdf & " -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Dim w() As String = p.StandardOutput.ReadToEnd().Split(DirectCast(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries)
                    If w.Contains("4711") AndAlso w.Contains("815") Then words = w
                End Using
            Next
            If words.Length > 0 Then Exit For
            Threading.Thread.Sleep(500)
        Next
        ' The home-visit position once, its quantity as the factor.
        Assert.Equal(1, words.Count(Function(w) w = "54901"))
        Assert.Contains("6", words)
    End Sub

End Class
