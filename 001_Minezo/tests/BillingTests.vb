Imports Xunit

''' <summary>
''' In the xUnit collection "database", so these tests never run in parallel with the other tests of
''' that collection, which change the same ALGE tables.
''' </summary>
<Collection("database")>
Public Class BillingTests

    ''' <summary>The billing centre lists the active prescriptions; a flag cleared in its grid is written by "save".</summary>
    <Fact>
    Public Sub BillingCentreSavesTheBilledFlag()
        ' Insert takes column names and SQL literal text (strings quoted, dates as CONVERT
        ' expressions); the Integer it returns is used as the row's key.
        Dim patient As Integer = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "Frei"}, {"'Abrecht'", "'Eva'", "0"})
        ' The prescription starts released and billed (freigegeben 1, abgerechnet 1); style 104
        ' reads 01.12.2026 as day.month.year, so 1 December 2026.
        Dim rezept As Integer = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Rezept_Datum", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Status"},
                                       {patient.ToString, "CONVERT(DATETIME,'01.12.2026', 104)", "1", "1", "0", "18", "1", "'0000'"})
        Dim f As New FormRezeptListe
        f.Show()
        Dim grid = f.SuperGridControl1
        ' The row is found by its IDX, as the grid also lists prescriptions of other tests; First
        ' throws and fails the test if the new one is missing.
        Dim row As Integer = Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).First(Function(i) tools.SuperGrid.getCellContent(grid, i, "IDX").ToString = rezept.ToString)
        ' no appointments yet: the treatment has not begun
        Assert.Equal(0, CInt(tools.SuperGrid.getCellContent(grid, row, "termine")))
        ' Cleared in the grid only; the table still holds 1 until the save button below writes it.
        tools.SuperGrid.setCellContent(grid, row, "abgerechnet", False)
        f.ToolStripButton1.PerformClick()
        f.Close()
        ' Read back from the table after the form has closed, so only a written save passes.
        Assert.False(CBool(sql.SQL.runSelectAtomicSql("Minezo", "SELECT [abgerechnet] FROM [ALGE].[dbo].[Behandlungen_ERGO_64] WHERE IDX = ?", rezept)))
    End Sub

    ''' <summary>Ticks clicked one after the other in the flags of two prescriptions (the second in a row not active yet)
    ''' are both written by "save".</summary>
    <Fact>
    Public Sub BillingCentreSavesTicksInTwoPrescriptions()
        Dim patient As Integer = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "Frei"}, {"'Haken'", "'Ida'", "0"})
        ' Each tuple pairs a flag with its own prescription: the first gets freigegeben, the
        ' second abgerechnet, both inserted with all flags 0. ToList runs the inserts once; the
        ' lazy Select alone would insert new rows each time the list is enumerated, here twice.
        Dim ticks = {"freigegeben", "abgerechnet"}.Select(Function(flag) (flag, idx:=DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Rezept_Datum", "freigegeben", "abgerechnet", "selbstzahler", "HMVTyp", "Eigentuemer", "Status"},
                                       {patient.ToString, "CONVERT(DATETIME,'01.12.2026', 104)", "0", "0", "0", "18", "1", "'0000'"}))).ToList()
        Dim f As New FormRezeptListe
        f.Show()
        ' the user's click on a check box, as the grid's view receives it, after what the last one showed
        Dim view = f.SuperGridControl1.Controls.OfType(Of DataGridView)().Single()
        For Each tick In ticks
            ' Lets the grid finish its pending drawing, so the cell rectangle taken below matches
            ' what is shown.
            Application.DoEvents()
            ' The row index is looked up again on each pass instead of being kept from the start.
            Dim row As Integer = view.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells("IDX").Value) = tick.idx).Index
            Dim box = view.GetCellDisplayRectangle(view.Columns(tick.flag).Index, row, False)
            ' The click point is the centre of the check box cell: a cell at X 100 with width 40
            ' gives x 120, by integer division.
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)
            ' These handlers are protected, so they are reached through reflection, in the order
            ' of a real mouse click.
            For Each handler In {"OnMouseDown", "OnClick", "OnMouseClick", "OnMouseUp"}
                GetType(DataGridView).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {e})
            Next
        Next
        ' One save for both ticks.
        f.ToolStripButton1.PerformClick()
        f.Close()
        For Each tick In ticks
            Assert.True(CBool(sql.SQL.runSelectAtomicSql("Minezo", "SELECT [" & tick.flag & "] FROM [ALGE].[dbo].[Behandlungen_ERGO_64] WHERE IDX = ?", tick.idx)))
        Next
    End Sub

    ''' <summary>The billing file explorer lists the invoices under IK\run\patient\address with number and run date.</summary>
    <Fact>
    Public Sub FileExplorerListsThePrivateInvoices()
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "privrg_" & Guid.NewGuid().ToString("N"))
        ' The folders are IK, run, patient and address; the run folder's name 20261214153000 reads
        ' as yyyyMMddHHmmss and is expected below as 14 December 2026, 15:30:00.
        Dim dir As String = IO.Path.Combine(root, "123456789", "20261214153000", "Krause_Kurt", "Krause+Kurt")
        IO.Directory.CreateDirectory(dir)
        ' The number shown is the part after the underscore, here 7.
        IO.File.WriteAllText(IO.Path.Combine(dir, "Rechnung_7.rtf"), "{\rtf1 x}")
        ' Both tabs read the same folder.
        Dim f As New FormDateiExplorer With {.RootPathPrivRechng = root, .RootPath302 = root}
        f.Show()
        Dim g = f.SuperGridControlPrivatrechng
        Assert.Equal("7", tools.SuperGrid.getCellContent(g, 0, "Nummer"))
        Assert.Equal("Rechnung_7.rtf", tools.SuperGrid.getCellContent(g, 0, "Rechnung"))
        ' Compared as the current culture's text of that date.
        Assert.Equal(New Date(2026, 12, 14, 15, 30, 0).ToString, tools.SuperGrid.getCellContent(g, 0, "Datum"))
        ' "drucken" on a file that no program prints (Mono knows none) shows an error and leaves the window open
        Application.DoEvents()
        Dim view = g.Controls.OfType(Of DataGridView)().Single()
        ' The print column is found by its header text, not by a fixed index.
        Dim print As Integer = view.Columns.Cast(Of DataGridViewColumn).Single(Function(c) c.HeaderText = "drucken").Index
        Dim click As New DataGridViewCellMouseEventArgs(print, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        ' DialogsOf collects the dialogs the click shows; Assert.Single wants exactly one, the
        ' error, and the window must then still close normally.
        Assert.Single(HelpCommunicationTests.DialogsOf(Sub() GetType(DataGridView).GetMethod("OnCellMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(view, {click})))
        f.Close()
    End Sub

    ''' <summary>An invoice file without an underscore in its name is listed in both tabs, its number shown as "---".</summary>
    <Fact>
    Public Sub FileExplorerListsAnInvoiceWhoseNameHasNoNumber()
        Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "privrg_" & Guid.NewGuid().ToString("N"))
        Dim dir As String = IO.Path.Combine(root, "123456789", "20261214153000", "Krause_Kurt", "Krause+Kurt")
        IO.Directory.CreateDirectory(dir)
        ' No underscore in the name, so no number can be split off.
        IO.File.WriteAllText(IO.Path.Combine(dir, "Rechnung.rtf"), "{\rtf1 x}")
        Dim f As New FormDateiExplorer With {.RootPathPrivRechng = root, .RootPath302 = root}
        f.Show()
        Assert.Equal("---", tools.SuperGrid.getCellContent(f.SuperGridControlPrivatrechng, 0, "Nummer"))
        Assert.Equal("Rechnung.rtf", tools.SuperGrid.getCellContent(f.SuperGridControlPrivatrechng, 0, "Rechnung"))
        ' The 302 tab lists the same file from the same root, with the same "---".
        Assert.Equal("---", tools.SuperGrid.getCellContent(f.SuperGridControl302, 0, "Nummer302"))
        f.Close()
    End Sub

    ''' <summary>Invoice list, open items and the check of private invoices read their tables; an open item added is saved.</summary>
    <Fact>
    Public Sub InvoiceListOpenItemsAndInvoiceCheckReadTheirRows()
        ' closing an invoice dialog or switching tabs saves the settings; the connection string stays readable
        Dim cs As String = Global.Minezo.My.MySettings.Default.MinezoConnectionString
        ' Saving the settings must not change the connection string the later forms use.
        Global.Minezo.My.MySettings.Default.Save()
        Assert.Equal(cs, Global.Minezo.My.MySettings.Default.MinezoConnectionString)
        ' An invoice numbered 9101 of type Privatrechnung; the form's table shows the number in
        ' its column Expr1.
        DatabaseFixture.Insert("Rechnung", {"Nummer", "Eigner", "Typ", "Brutto", "Netto", "FilePath", "Verordng_IDX"}, {"9101", "1", "'Privatrechnung'", "11.9", "10", "'r.rtf'", "1"})
        Dim r As New FormRechnungen
        r.Show()
        Assert.Contains(r.DataSetRechnung.Rechnungen.Rows.Cast(Of DataRow), Function(x) x("Expr1").ToString = "9101")
        r.Close()

        ' A private invoice row numbered 9102 for the invoice check.
        DatabaseFixture.Insert("PrivRechng", {"Rechng_Nr", "Rezept_Nr", "Name", "Erzeugt"}, {"9102", "1", "'Krause'", "0"})
        Dim d As New FormRechngDatenpruefung
        d.Show()
        Assert.Contains(d.DataSetRechnung.PrivRechng.Rows.Cast(Of DataRow), Function(x) x("Rechng_Nr").ToString = "9102")
        d.Close()

        Dim o As New FormOffenePosten
        o.Show()
        ' The open item is added to the form's data set and written by the navigator's save, then
        ' looked up by its description.
        Dim row = o.DataSetKasseOffenePosten.KasseOffenePosten.NewRow()
        row("Bezeichnung") = "Zuzahlung 9103" : row("Betrag") = 10D
        o.DataSetKasseOffenePosten.KasseOffenePosten.Rows.Add(row)
        o.KasseOffenePostenBindingNavigatorSaveItem.PerformClick()
        o.Close()
        Assert.Equal("10", CDec(sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Betrag] FROM [ALGE].[dbo].[KasseOffenePosten] WHERE [Bezeichnung] = ?", "Zuzahlung 9103")).ToString)
    End Sub

    ''' <summary>No-show and co-payment invoices of a prescription: filled from their templates (the no-show one's as the
    ''' template install copies it, the co-payment one's where the default settings name it in Minezo's folder), saved from
    ''' the editor (the no-show one into a folder named after the IK, which the save makes), one row each.</summary>
    <Fact>
    Public Sub WritesNoShowAndCoPaymentInvoices()
        ' German culture, so amounts print with a decimal comma ("6,10") and dates as 05.12.2026,
        ' the texts expected below.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        ' The practice whose IK names the folder of the no-show invoice; it owns the prescription
        ' through Eigentuemer.
        Dim user As Integer = DatabaseFixture.Insert("Benutzer", {"BerName1", "BerName2", "BerIK", "Strasse", "PLZ", "Ort", "Zusatzoption"}, {"'Praxis Mond'", "'Mond Anna'", "'123456783'", "'Weg 1'", "'10115'", "'Berlin'", "0"})
        Dim patient As Integer = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "Strasse", "PLZ", "Ort", "Frei", "Rg_Empf"}, {"'Ausfall'", "'Udo'", "'Gasse 2'", "'10117'", "'Berlin'", "0", "0"})
        Dim rezept As Integer = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Arzt", "Rezept_Datum", "HMVTyp", "Eigentuemer"}, {patient.ToString, "0", "CONVERT(DATETIME,'01.12.2026', 104)", "18", user.ToString})
        ' Two units of the remedy at 30.5 each, 61 in total.
        Dim remedy As Integer = DatabaseFixture.Insert("Heilmittel", {"Behandlung_IDX", "Anzahl", "Leistung", "Beschreibung", "EPreis", "GPreis", "HMType"}, {rezept.ToString, "2", "'54102'", "'Ergotherapie'", "30.5", "61", "0"})
        ' The missed appointment on 5 December 2026, whose date the no-show invoice must show.
        DatabaseFixture.Insert("Termin", {"Behandlung_IDX", "Patient", "Datum", "Kategorie"}, {remedy.ToString, patient.ToString, "CONVERT(DATETIME,'05.12.2026', 104)", "1"})
        ' One temporary folder for both invoice types; the no-show invoice lands in a subfolder,
        ' so the search below covers all subfolders.
        Dim dir As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "rg_" & Guid.NewGuid().ToString("N"))).FullName
        PrescriptionTests.InMinezoFolder()
        Jalnevan.Ausfallrechnungen_Path = dir
        Jalnevan.ZuzahlRg_Path = dir
        ' Each tuple holds the invoice type, the amount passed to the form, the template name, a
        ' text the invoice must contain and the template folder.
        For Each c In {(FormAusfallRechngEinzel.eRgTyp.Ausfallrechnung, 0.0, "Ausfallrechnung", "05.12.2026", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "initFiles")),
                       (FormAusfallRechngEinzel.eRgTyp.Zuzahlungsrechnung, 16.1, "Zuzahlungsrechnung", "6,10", Global.Minezo.My.MySettings.Default.Path_Templates)}
            Jalnevan.Template_Path = c.Item5
            Dim f As New FormAusfallRechngEinzel(rezept, 1, c.Item1, c.Item2)
            f.Show()
            f.ComboBoxTemplate.Text = c.Item3
            ' The preview must open the editor without any dialog; the editor is the last FormMain
            ' opened.
            Assert.Empty(HelpCommunicationTests.DialogsOf(Sub() f.ToolStripButtonVorschau.PerformClick()))
            Dim editor = Application.OpenForms.OfType(Of TX_Text_Control_Words_Express.FormMain)().Last()
            editor.FileSave()
            editor.Close()
            f.Close()
            ' Single fails the test unless exactly one file named after the template was saved
            ' anywhere below the folder.
            Dim text As String = IO.File.ReadAllText(IO.Directory.GetFiles(dir, c.Item3 & "_*.rtf", IO.SearchOption.AllDirectories).Single())
            Assert.Contains("Udo Ausfall", text)
            Assert.Contains(c.Item4, text)
            ' The saved invoice must also have its Rechnung row, of that type and for this
            ' prescription.
            Assert.Equal(c.Item3, sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Typ] FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ? AND [Typ] = ?", rezept, c.Item3))
        Next
    End Sub

    ''' <summary>A co-payment invoice previewed twice, its quantity changed in between, is stored once, with the last amount.</summary>
    <Fact>
    Public Sub PreviewingAnInvoiceTwiceStoresItOnceWithTheLastAmount()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim user As Integer = DatabaseFixture.Insert("Benutzer", {"BerName1", "BerName2", "BerIK", "Strasse", "PLZ", "Ort", "Zusatzoption"}, {"'Praxis Stern'", "'Stern Lea'", "'123456783'", "'Weg 3'", "'10115'", "'Berlin'", "0"})
        Dim patient As Integer = DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "Strasse", "PLZ", "Ort", "Frei", "Rg_Empf"}, {"'Zweimal'", "'Zora'", "'Gasse 4'", "'10117'", "'Berlin'", "0", "0"})
        Dim rezept As Integer = DatabaseFixture.Insert("Behandlungen_ERGO_64", {"Patient", "Arzt", "Rezept_Datum", "HMVTyp", "Eigentuemer"}, {patient.ToString, "0", "CONVERT(DATETIME,'01.12.2026', 104)", "18", user.ToString})
        PrescriptionTests.InMinezoFolder()
        Jalnevan.ZuzahlRg_Path = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "rg_" & Guid.NewGuid().ToString("N"))).FullName
        Jalnevan.Template_Path = Global.Minezo.My.MySettings.Default.Path_Templates
        Dim f As New FormAusfallRechngEinzel(rezept, 1, FormAusfallRechngEinzel.eRgTyp.Zuzahlungsrechnung, 16.1)
        f.Show()
        f.ComboBoxTemplate.Text = "Zuzahlungsrechnung"
        For Each menge In {"1", "2"}
            ' The quantity goes into row 1, column 1 of the item grid: first 1, then 2.
            tools.SuperGrid.setCellContent(f.SuperGridControl1, 1, 1, menge)
            ' berechnen is private and is called through reflection, so the amounts follow the new
            ' quantity before the preview.
            GetType(FormAusfallRechngEinzel).GetMethod("berechnen", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
            Assert.Empty(HelpCommunicationTests.DialogsOf(Sub() f.ToolStripButtonVorschau.PerformClick()))
            ' Each editor is closed unsaved, so only the previews store rows.
            Application.OpenForms.OfType(Of TX_Text_Control_Words_Express.FormMain)().Last().Close()
        Next
        f.Close()
        ' Two previews of the same prescription leave one Rechnung row.
        Assert.Equal("1", sql.SQL.runSelectAtomicSql("Minezo", "SELECT COUNT(*) FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ?", rezept))
        ' 10 + 2 × 6.10 net, with 19 % VAT
        Assert.Equal(26.42, tools.tools.saveCastToDouble(sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Brutto] FROM [ALGE].[dbo].[Rechnung] WHERE [Verordng_IDX] = ?", rezept)), 2)
    End Sub

End Class
