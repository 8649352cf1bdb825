Imports System.IO
Imports Xunit

<Collection("database")>
Public Class PrivateInvoiceTests

    ''' <summary>A private billing run up to the invoice: filled from the Privatrechnung template, one invoice row.</summary>
    <Fact>
    Public Sub WritesThePrivateInvoiceFromItsTemplate()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim user As String = DatabaseFixture.Insert("Benutzer", {"BerName1", "Vorname", "BerIK", "Zusatzoption"}, {"'Praxis Mond'", "'MondPrivat'", "'123456784'", "0"})
        Dim doctor As String = DatabaseFixture.Insert("Aerzteverzeichnis", {"Nachname", "IKArzt", "BetrNr"}, {"'Dr. Weiss'", "'123456700'", "'987654300'"})
        For Each template In {"Begleitschein", "Privatrechnung"}
            DatabaseFixture.Insert("Formulare", {"Name"}, {"'" & template & "'"})
        Next
        Dim patient As String = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Strasse", "PLZ", "Ort", "Frei", "Rg_Empf"},
                                       {"'Krause'", "'Kurt'", "CONVERT(DATETIME,'01.05.1960', 104)", "'Gartenweg 3'", "'10117'", "'Berlin'", "0", "0"})
        Dim rezept As String = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Arzt", "Rezept_Datum", "Indikationsschluessel", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Zuzahlungsbefreit"},
                                      {patient, doctor, "CONVERT(DATETIME,'01.12.2026', 104)", "'EN1'", "1", "0", "0", "3", user, "0"})
        Dim remedy As String = DatabaseFixture.Insert("Heilmittel", {"Behandlung_IDX", "Anzahl", "Leistung", "Beschreibung", "EPreis", "GPreis", "HMType"}, {rezept, "2", "'54104'", "'Ergotherapie'", "40", "80", "0"})
        For Each day In {"03.12.2026", "10.12.2026"}
            DatabaseFixture.Insert("Termin", {"Behandlung_IDX", "Patient", "Datum", "Kategorie"}, {remedy, patient, "CONVERT(DATETIME,'" & day & "', 104)", "2"})
        Next
        Dim dir As String = Path.Combine(Path.GetTempPath(), "privrg_" & Guid.NewGuid().ToString("N"))
        Dim form As New FormPrivatRechnung
        form.SetDTAPath(dir)
        form.setTemplatePath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "initFiles"))
        form.Show()
        form.ComboBox1.SelectedItem = "MondPrivat"
        form.ComboBoxVorlageBegleitschein.SelectedItem = "Begleitschein"
        form.ComboBoxVorlageUrbeleg.SelectedItem = "Privatrechnung"

        form.ToolStripButtonCreateList.PerformClick()
        form.ToolStripButtonDTA.PerformClick()
        form.ToolStripButtonUrbelege.PerformClick()
        form.Close()

        Dim nr As String = multiPrivat.rechng(0).Rechng_Nr.ToString
        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, "Rechnung_" & nr & ".rtf", SearchOption.AllDirectories).Single())
        Assert.Contains("Kurt Krause", text)
        Assert.Contains("Rechnung " & nr, text)
        Assert.Equal("Privatrechnung", sql.runSelectAtomicSql("Minezo", "SELECT [Typ] FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ?", rezept))
    End Sub

End Class
