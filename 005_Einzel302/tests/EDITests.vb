' Checks the EDI writer against a real database: createEDIFile writes one EDIFACT interchange plus
' its order file (…AUF) for the chosen invoices, and createEDIStruct builds the message tree of a
' single invoice. The class joins the "database" collection, so DatabaseFixture creates the
' database once before these tests and shares it between them. NewInvoice supplies a complete
' PrivRechng, and each test then changes only the fields it probes. Every test sets de-DE first
' because amounts are expected with a decimal comma.
Imports System.IO
Imports Xunit
Imports Einzel302.EDI

<Collection("database")>
Public Class EDITests

    ''' <summary>
    ''' Builds one invoice with a single Leistung given on two dates, so Ges_Brutto and GPreis are
    ''' twice the price (30.5 gives 61). The sender IK 123456789, the file receiver 109876543 and
    ''' the insurer 101234567 match the rows the first test inserts.
    ''' </summary>
    Private Shared Function NewInvoice(rezept As Integer, name As String, leistung As String, preis As Double) As PrivRechng
        Dim r As New PrivRechng
        r.Rezept_Nr = rezept
        r.Name = name : r.Vorname = "Eva" : r.Geburtsdatum = New Date(1950, 3, 12)
        r.Strasse = "Hauptstr. 1" : r.PLZ = "10115" : r.Ort = "Berlin" : r.Steuernummer = "" : r.Versorgungsform = ""
        r.Versichertennummer = "A123456789" : r.Versichertenstatus = "10000"
        r.IK_Krankenkasse = "101234567" : r.IK_Kostentraeger = "101234567"
        r.Steuerindikator = "1" : r.Testindikator = "0" : r.TestindikatorTxt = "T"
        r.Rechnungsart = "1" : r.Verarbeitungskennzeichen = "01" : r.Leistungsbereich = "B" : r.Abrechnungsmonat = 12
        r.Rechnungsdatum = New Date(2026, 12, 14) : r.Rechng_Datum = r.Rechnungsdatum : r.Belegnummer = rezept.ToString
        r.sender.userID = 1 : r.sender.name1 = "Praxis Sonne" : r.sender.name2 = "" : r.sender.name3 = "" : r.sender.name4 = "" : r.sender.Abrechnungscode = "26" : r.sender.Tarifkennzeichen = "00"
        r.empfaenger.DateiSender = "123456789" : r.empfaenger.DateiEmpfaenger = "109876543"
        r.empfaenger.Dateiname = createPhysDateiname("T"c, 0)
        r.empfaenger.IK_DS_Kasse_Kostentraeger = "109876543_101234567_101234567"
        r.verordnung.Verordnungsdatum = "01.12.2026" : r.verordnung.Behandlungsbegin = "02.12.2026" : r.verordnung.Verordnungsart = "01"
        r.verordnung.Arztnummer = "123456700" : r.verordnung.Betriebsstaettennummer = "987654300" : r.verordnung.Zuzahlungskennzeichen = "3"
        r.verordnung.Indikationsschlüssel = "EN1" : r.verordnung.Kennzeichen_BVG = "" : r.verordnung.Unfallkennzeichen = "" : r.verordnung.Verordnungsbesonderheiten = ""
        r.summen.Ges_Brutto = 2 * preis
        Dim l As New Leistung
        l.Anzahl = 2 : l.Leistung = leistung : l.EPreis = preis : l.GPreis = 2 * preis
        l.BehaDatum = {New Date(2026, 12, 2), New Date(2026, 12, 9)} : l.Zuzahlung = {0.0, 0.0}
        r.leistung = {l}
        Return r
    End Function

    <Fact>
    Public Sub WritesOneInterchangeForTwoPrescriptionsWithItsTransferOrder()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ' Adds the practice, the insurer and the data receiver under the IKs NewInvoice uses, so
        ' the writer can look up their names and addresses.
        sql.runUpdateAtomicSql("ERGO_32", "INSERT INTO [ALGE].[dbo].[Benutzer] ([BerName1],[BerIK],[Vorname],[Strasse],[PLZ],[Ort],[Zusatzoption]) VALUES (?,?,?,?,?,?,?)",
                               "Sonne", "123456789", "Praxis Sonne", "Hauptstr. 1", "10115", "Berlin", 0)
        sql.runUpdateAtomicSql("ERGO_32", "INSERT INTO [ALGE].[dbo].[Krankenkassen] ([Anrede],[Kassennr],[Kassenname],[Strasse],[Plz],[Ort]) VALUES (?,?,?,?,?,?)",
                               "An die", "101234567", "Testkasse", "Kassenweg 2", "20095", "Hamburg")
        sql.runUpdateAtomicSql("ERGO_32", "INSERT INTO [ALGE].[dbo].[Datenannahmestellen] ([Name_1],[IKDatenstelle],[Email]) VALUES (?,?,?)",
                               "Datenstelle", "109876543", "dta@datenstelle.example")
        Dim rechng() As PrivRechng = {NewInvoice(11, "Berger", "54102", 30.5), NewInvoice(12, "Krause", "54104", 20.0)}
        ' The folder ends in a separator because the returned folder is later joined to the file
        ' name by plain concatenation.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "edi_" & Guid.NewGuid().ToString("N")) & "/"
        Dim ohneEmail As String = "", stamp As String = ""

        ' Indices {0, 1} pick both invoices; ohneEmail and stamp come back filled by the call.
        Dim folder As String = createEDIFile(rechng, {0, 1}, dir, ohneEmail, stamp)

        Dim file As String = rechng(0).empfaenger.Dateiname
        Assert.StartsWith("TSOL0000", file)
        Dim edifact As String = IO.File.ReadAllText(folder & file)
        Assert.Contains("UNB+UNOC:3+123456789+109876543", edifact)
        ' the interchange's end counts its two messages (SLGA, SLLA) and repeats the reference of its header
        Dim ref As String = Text.RegularExpressions.Regex.Match(edifact, "UNB\+(?:[^+']*\+){4}([^+']*)").Groups(1).Value
        Assert.Contains("UNZ+000002+" & ref & "'", edifact)
        ' Splitting on "INV+" yields one piece more than there are occurrences, so 2 means one INV
        ' segment per prescription.
        Assert.Equal(2, edifact.Split({"INV+"}, StringSplitOptions.None).Length - 1)
        ' UNT counts the segments of its message from UNH to UNT, both included
        Dim segments As List(Of String) = edifact.Split("'"c).Select(Function(seg) seg.Trim()).ToList()
        Dim unh As Integer = segments.FindIndex(Function(seg) seg.StartsWith("UNH+00001+"))
        Dim unt As Integer = segments.FindIndex(Function(seg) seg.StartsWith("UNT+") AndAlso seg.EndsWith("+00001"))
        ' If UNH sits at index 1 and its UNT at index 20, the count is 20 - 1 + 1 = 20, written
        ' "000020".
        Assert.Equal((unt - unh + 1).ToString("D6"), segments(unt).Split("+"c)(1))
        ' the tax segment of a practice without tax number ends before the next segment
        Assert.Matches("UST'\s*NAM\+Praxis Sonne'", edifact)
        Assert.Contains("54102", edifact)
        Assert.Contains("54104", edifact)
        ' The AUF entries become a dictionary keyed by field name.
        Dim auf = adat.FormMain.readFile(folder & file & "AUF").ToDictionary(Function(f) f.Key, Function(f) f.Value)
        Assert.Equal(folder & file & "AUF", rechng(0).PathAuftragsdatei)
        ' The order file's payload size must equal the byte length of the EDI file.
        Assert.Equal(New FileInfo(folder & file).Length, CLng(auf("Dateigroesse_Nutzdaten")))
        Assert.Contains("109876543", auf("Empfaenger_Nutzer"))
        ' The Begleitschein row links the DTA file name to the invoice number that was assigned to
        ' the first invoice.
        Assert.Equal(rechng(0).Rechng_Nr.ToString, sql.runSelectAtomicSql("ERGO_32", "SELECT [Rechnungsnummer] FROM [ALGE].[dbo].[Begleitschein] WHERE [DTAFile] = ?", file))
    End Sub

    ''' <summary>No receiver IK, so no receiver e-mail level; written into a relative DTA folder as the default setting passes it.</summary>
    <Fact>
    Public Sub WritesTheTransferOrderForAReceiverWithNoIK()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim rechng() As PrivRechng = {NewInvoice(13, "Lange", "54102", 30.5)}
        ' With no receiver IK, no e-mail address of a receiver can be looked up.
        rechng(0).empfaenger.DateiEmpfaenger = Nothing
        Dim dirName As String = "DTA_" & Guid.NewGuid().ToString("N")
        Dim folder As String = "", ohneEmail As String = "", stamp As String = ""
        Try
            ' EDI shows its database message for each field left as Nothing; each is answered with OK
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick, Sub()
                                           For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                               f.Close()
                                           Next
                                       End Sub
                timer.Start()
                ' A relative folder with a trailing backslash, as the default setting passes it;
                ' the timer meanwhile closes each modal message the writer raises.
                folder = createEDIFile(rechng, {0}, dirName & "\", ohneEmail, stamp)
            End Using

            ' the EDI file and its order file lie in the folder checkPath created
            Dim file As String = rechng(0).empfaenger.Dateiname
            ' The writer files its output under the folder, then the sender IK, then the returned
            ' stamp, then the receiver/insurer key.
            Dim created As String = Path.Combine(dirName, "123456789", stamp, "109876543_101234567_101234567")
            Assert.True(IO.File.Exists(Path.Combine(created, file)))
            Assert.True(IO.File.Exists(Path.Combine(created, file & "AUF")))
            Dim auf = adat.FormMain.readFile(folder & file & "AUF").ToDictionary(Function(f) f.Key, Function(f) f.Value)
            ' Missing receiver IKs are written as 15 blanks; the sender IK below is padded to the
            ' same width.
            Assert.Equal(New String(" "c, 15), auf("Empfaenger_Nutzer"))
            Assert.Equal(New String(" "c, 15), auf("Empfaenger_Physikalisch"))
            Assert.Equal("123456789      ", auf("Absender_Eigner"))
        Finally
            ' dirName is relative, so cleanup resolves it against the same working directory the
            ' writer used.
            If Directory.Exists(dirName) Then Directory.Delete(dirName, True)
        End Try
    End Sub

    <Fact>
    Public Sub TotalsASingleInvoiceUnderItsDoubledInsuredStatus()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim rechng As PrivRechng = NewInvoice(15, "Busch", "54102", 30.5)
        ' Status "30000" is expected to come out as Summenstatus "33".
        rechng.Versichertenstatus = "30000"
        ' a statutory co-payment of 6.10 and the flat 10, which it holds
        rechng.summen.Ges_gesZuzahlung = 16.1 : rechng.summen.Ges_pauschZuzahlung = 10
        ' No discounts, so no skonto entries enter the totals.
        rechng.skonto = {}
        Dim verordnung As New sEDI

        createEDIStruct(verordnung, rechng)

        ' The first follower is the SLGA message; its fifth follower is the total segment.
        Dim slga As sUNH = CType(verordnung.Follower(0), sUNH)
        Assert.Equal("33", CType(slga.Follower(4), sSLGA_GES).Summenstatus)
        ' Under de-DE the co-payment of 16.1 prints with a comma and two decimals.
        Assert.Equal("16,10", CType(slga.Follower(4), sSLGA_GES).Gesamt_Zuzahlung)
    End Sub

End Class
