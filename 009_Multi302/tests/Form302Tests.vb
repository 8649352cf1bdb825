Imports Xunit

<Collection("database")>
Public Class Form302Tests

    <Fact>
    Public Sub ListsTheOpenPrescriptionsOfAMandantWithTheirDataOffice()
        ' The user is selected below by Vorname, "Mond".
        Dim user As String = DatabaseFixture.Insert("Benutzer", {"BerName1", "Vorname", "BerIK", "Zusatzoption", "Schluessel"}, {"'Praxis Mond'", "'Mond'", "'123456780'", "26", "'00'"})
        Dim office As String = DatabaseFixture.Insert("Datenannahmestellen", {"Name_1", "IKDatenstelle", "Email"}, {"'Datenstelle'", "'109876540'", "'dta@datenstelle.example'"})
        DatabaseFixture.Insert("Krankenkassen", {"Kassennr", "Kassenname", "Datenstelle"}, {"'101234560'", "'Testkasse'", office})
        Dim doctor As String = DatabaseFixture.Insert("Aerzteverzeichnis", {"Nachname", "IKArzt", "BetrNr"}, {"'Dr. Weiss'", "'123456700'", "'987654300'"})
        For Each template In {"Begleitschein", "Kassenrechnung"}
            DatabaseFixture.Insert("Formulare", {"Name"}, {"'" & template & "'"})
        Next
        Dim form As New Form302
        form.SetDTAPath(IO.Path.GetTempPath())
        form.Show()
        form.ComboBox1.SelectedItem = "Mond"
        form.ComboBoxVorlageBegleitschein.SelectedItem = "Begleitschein"
        form.ComboBoxVorlageUrbeleg.SelectedItem = "Kassenrechnung"

        ' With no prescriptions yet, the list reports "keine Verordnungen gefunden" and DTA stays
        ' disabled.
        form.ToolStripButtonCreateList.PerformClick()
        Assert.Equal("keine Verordnungen gefunden", form.ToolStripStatusLabel1.Text)
        Assert.False(form.ToolStripButtonDTA.Enabled)

        ' Two patients, each with one released, unbilled prescription of 10 units of 54102.
        For Each name In {"Berger", "Krause"}
            Dim patient As String = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Kasse", "IKKostentr", "Mitgliedsnr", "Status", "Frei"},
                                           {"'" & name & "'", "'Eva'", "CONVERT(DATETIME,'12.03.1950', 104)", "'101234560'", "'101234560'", "'A123456789'", "'1000'", "0"})
            Dim rezept As String = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Arzt", "Rezept_Datum", "Indikationsschluessel", "ICD", "Diagnose", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Zuzahlungsbefreit"},
                                          {patient, doctor, "CONVERT(DATETIME,'01.12.2026', 104)", "'EN1'", "'M75.1'", "'Schultersteife'", "1", "0", "0", "18", user, "0"})
            DatabaseFixture.Insert("Heilmittel", {"Behandlung_IDX", "Anzahl", "Leistung", "Beschreibung", "EPreis", "HMType"}, {rezept, "10", "'54102'", "'Ergotherapie'", "30.50", "0"})
        Next
        ' Rebuilding the list picks up the new rows and refills multi302.rechng.
        form.ToolStripButtonCreateList.PerformClick()

        Assert.Equal(2, form.SuperGridControl1.PrimaryGrid.Rows.Count)
        Assert.True(form.ToolStripButtonDTA.Enabled)
        ' The recipient key joins data office IK, insurer and cost bearer with underscores, giving
        ' 109876540_101234560_101234560 for both invoices.
        Assert.All(multi302.rechng, Sub(r) Assert.Equal("109876540_101234560_101234560", r.empfaenger.IK_DS_Kasse_Kostentraeger))
        Assert.Equal({"Berger", "Krause"}, multi302.rechng.Select(Function(r) r.Name))
        Assert.Equal("54102", multi302.rechng(0).leistung(0).Leistung)
        ' ICD code and diagnosis text pass from the prescription into the invoice's prescription
        ' data.
        Assert.Equal("M75.1", multi302.rechng(0).verordnung.Diagnoseschluessel)
        Assert.Equal("Schultersteife", multi302.rechng(0).verordnung.Diagnosetext)
        form.Close()
    End Sub

End Class
