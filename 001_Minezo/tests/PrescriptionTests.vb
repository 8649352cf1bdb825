Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Xunit

<Collection("database")>
Public Class PrescriptionTests

    Private Shared Function NeueVerordnung(menge As Integer, Optional hmvTyp As Integer = 18) As Integer
        Dim patient As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse", "geboren", "Frei"}, {"'Lang'", "'Ida'", "'108310400'", "CONVERT(DATETIME,'12.03.1950', 104)", "0"})
        Dim arzt As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Aerzteverzeichnis]", {"Nachname", "Vorname", "Titel"}, {"'Huber'", "'Max'", "'Dr.'"})
        Dim vIdx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = patient, .Arzt = arzt, .Rezept_Datum = #12/1/2026#,
            .Indikationsschluessel = "EN1", .Erstverordnung = "Folgeverordnung", .Behandlungsbegin = #12/3/2026#, .HMVTyp = hmvTyp, .Eigentuemer = 1})
        HMVSql.InsertHeilmittel(New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = menge, .Leistung = "54102", .HMType = 0})
        Return vIdx
    End Function

    ''' <summary>
    ''' Runs a print job of the program and confirms its print dialog; gives the PDF that the PDF printer (CUPS with
    ''' cups-pdf, README) writes for it into ~/PDF, found by the words it holds.
    ''' </summary>
    Private Shared Function Printed(print As Action, ParamArray words() As String) As String
        Dim start As Date = Date.Now.AddSeconds(-1)
        Using t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                       f.DialogResult = DialogResult.OK
                                   Next
                               End Sub
            t.Start()
            print()
        End Using
        Dim dir As String = Path.Combine(File.ReadLines("/etc/passwd").Select(Function(l) l.Split(":"c)).First(Function(u) u(0) = Environment.UserName)(5), "PDF")
        For i As Integer = 1 To 120
            Dim pdf As String = If(Directory.Exists(dir), Directory.GetFiles(dir, "*.pdf"), {}).Where(Function(f) File.GetLastWriteTime(f) >= start).FirstOrDefault(
                Function(f) words.Except(Run("pdftotext", f & " -").Split(DirectCast(Nothing, Char()), StringSplitOptions.RemoveEmptyEntries)).Count = 0)
            If pdf IsNot Nothing Then Return pdf
            Threading.Thread.Sleep(500)
        Next
        Throw New FileNotFoundException("no printed PDF holds " & String.Join(", ", words) & " in " & dir)
    End Function

    Private Shared Function Run(tool As String, args As String) As String
        Using p = Process.Start(New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    ''' <summary>Asserts the place of a word's left and top edge on the page against the layout's millimetres.</summary>
    Private Shared Sub AssertPlace(pdf As String, word As String, x As Integer, y As Integer)
        Dim m = Regex.Match(Run("pdftotext", "-bbox " & pdf & " -"), "<word xMin=""([\d.]+)"" yMin=""([\d.]+)""[^>]*>" & Regex.Escape(word) & "</word>")
        Assert.True(m.Success, word & " is not in " & pdf)
        ' text starts about half a millimetre within its place
        Assert.InRange(Val(m.Groups(1).Value) * 25.4 / 72, x, x + 1)
        Assert.InRange(Val(m.Groups(2).Value) * 25.4 / 72, y, y + 1)
    End Sub

    ''' <summary>Shows the grid's prescription form at the row of the prescription, as a click on it does.</summary>
    Private Shared Sub ShowAt(grid As DevComponents.DotNetBar.SuperGrid.SuperGridControl, vIdx As Integer)
        grid.FindForm().Show()
        grid.PrimaryGrid.GetCell(Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Single(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, 0)) = vIdx.ToString), 0).SetActive()
    End Sub

    ''' <summary>
    ''' Stores a prescription of the type and prints it from its form with the item "Taxierung + Barcode": the page holds
    ''' the practice's IK (the user's, as the form takes it) and the barcode's prescription number at the form's places.
    ''' </summary>
    Private Shared Function PrintsTaxationAndBarcode(grid As DevComponents.DotNetBar.SuperGrid.SuperGridControl, item As ToolStripItem, hmvTyp As Integer) As String
        Dim ik As String = "5901" & hmvTyp & "999"
        sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, "UPDATE [DALDEMEX].[dbo].[Benutzer] SET [BerIK] = ? WHERE [lfdnr] = 1", ik)
        Dim vIdx As Integer = NeueVerordnung(10, hmvTyp)
        ShowAt(grid, vIdx)
        Dim pdf As String = Printed(Sub() item.PerformClick(), ik, vIdx.ToString)
        AssertPlace(pdf, ik, 110, 20)
        AssertPlace(pdf, vIdx.ToString, 95, 156)
        Return pdf
    End Function

    ''' <summary>HMV18 prints taxation and barcode at the form's millimetre places, the barcode 8.5 mm high (100 pixels at 300 dpi).</summary>
    <Fact>
    Public Sub HMV18PrintsTheTaxationAndBarcodeOfThePrescription()
        Using f As New FormHMV18
            Dim pdf As String = PrintsTaxationAndBarcode(f.SuperGridControl1, f.TaxierungBarcodeToolStripMenuItem, 18)
            Dim barcode() As String = Run("pdfimages", "-list " & pdf).Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Last().Split(" "c).Where(Function(c) c <> "").ToArray()
            Assert.Equal({"100", "300", "300"}, {barcode(4), barcode(barcode.Length - 4), barcode(barcode.Length - 3)})
        End Using
    End Sub

    <Fact>
    Public Sub HMV14PrintsTheTaxationAndBarcodeOfThePrescription()
        Using f As New FormHMV14
            PrintsTaxationAndBarcode(f.SuperGridControl1, f.TaxierungBarcodeToolStripMenuItem, 14)
        End Using
    End Sub

    ''' <summary>Private prescription, print button: the gross total the form shows and the barcode's number at their places.</summary>
    <Fact>
    Public Sub PrivatePrescriptionPrintsItsTotalAndBarcode()
        Dim vIdx As Integer = NeueVerordnung(10, 3)
        Using f As New FormHMVPrivat
            ShowAt(f.SuperGridControl1, vIdx)
            Dim pdf As String = Printed(Sub() f.ToolStripButtonBedrucken.PerformClick(), f.TextBoxXGesBrutto.Text, vIdx.ToString)
            AssertPlace(pdf, f.TextBoxXGesBrutto.Text, 120, 29)
            AssertPlace(pdf, vIdx.ToString, 95, 156)
        End Using
    End Sub

    ''' <summary>
    ''' Clicks a text box's button, which shows a selection dialog of type T, and runs the dialog's own double-click
    ''' handler on the entry that pick selects (pick gives the handler's sender), as a user's double-click does.
    ''' </summary>
    Private Shared Sub Choose(Of T As Form)(box As Control, handler As String, pick As Func(Of T, Object))
        Using tm As New Timer With {.Interval = 200}
            AddHandler tm.Tick, Sub()
                                    Dim d As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Modal)
                                    If d Is Nothing Then Return
                                    tm.Stop()
                                    GetType(T).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {pick(d), Nothing})
                                End Sub
            tm.Start()
            DirectCast(box.Controls(0), Button).PerformClick()
        End Using
    End Sub

    ''' <summary>
    ''' Cash sale entered in its form (patient, price list Privat 1, 5 units of a remedy), saved and printed at once:
    ''' the page holds the total and, as barcode, the number the sale was saved under.
    ''' </summary>
    <Fact>
    Public Sub CashSalePrintsTheTotalAndNumberItWasSavedUnder()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' the program reads and writes its amounts in German form (README: it runs under a German locale)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Dim patient As Integer = sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse", "geboren", "Frei"}, {"'Barth'", "'Ute'", "'108310400'", "CONVERT(DATETIME,'02.05.1961', 104)", "0"})
            sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [ALGE].[dbo].[Verguetungssaetze_Neu] ([Position],[Leistung],[Selbstbeteiligung],[Privat_1]) VALUES (?,?,?,?)", "X5411", "Ergotherapie bar", "N", 55)
            Using f As New FormHMVBarverkauf
                f.Show()
                f.ToolStripButtonNeueVerordnung1.PerformClick()
                Choose(Of FormPatientSelectOnly)(f.TextBoxXPatientName, "SuperGridControl1_RowDoubleClick",
                    Function(d)
                        ShowAt(d.SuperGridControl1, patient)
                        Return d.SuperGridControl1
                    End Function)
                f.ComboBoxExVergSatz.SelectedValue = 7
                f.TextBoxHeilmittelMenge1.Text = "5"
                Choose(Of FormSelectLeistungOnlyNeu)(f.TextBoxLeistung1, "ListViewEx1_DoubleClick",
                    Function(d)
                        d.ListViewEx1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = "X5411").Selected = True
                        Return d.ListViewEx1
                    End Function)
                f.ToolStripButtonSpeichern1.PerformClick()
                Dim vIdx As String = sql.SQL.runSelectAtomicSql("Minezo", "SELECT MAX([IDX]) FROM [ALGE].[dbo].[Behandlungen_ERGO_64]")
                Assert.Equal("275,00", f.TextBoxXGesBrutto.Text)
                Dim pdf As String = Printed(Sub() f.ToolStripButtonBedrucken.PerformClick(), "275,00", vIdx)
                AssertPlace(pdf, "275,00", 120, 29)
                AssertPlace(pdf, vIdx, 95, 156)
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>
    ''' Private prescription in edit: its second remedy, deleted with its icon and entered again, is stored again on saving
    ''' (the row was updated under the deleted number and lost); a quantity typed for a patient not liable to pay gives no
    ''' co-payment.
    ''' </summary>
    <Fact>
    Public Sub PrivatePrescriptionStoresARemedyEnteredAgainAfterItsDeletion()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Dim vIdx As Integer = NeueVerordnung(10, 3)
            HMVSql.InsertHeilmittel(New HMVSql.sHeilmittel With {.Behandlung_IDX = vIdx, .Anzahl = 2, .Leistung = "54102", .HMType = 1})
            Using f As New FormHMVPrivat
                ShowAt(f.SuperGridControl1, vIdx)
                f.ToolStripButtonBearbeiten1.PerformClick()
                GetType(FormHMVPrivat).GetMethod("PictureBoxHMDelete1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.PictureBoxHMDelete2, EventArgs.Empty})
                f.CheckBoxGebPflichtig.Checked = False
                f.TextBoxLeistung2.Text = "54102"
                f.TextBoxEPreis2.Text = "30,00"
                f.TextBoxHeilmittelMenge2.Text = "3"
                Assert.Equal({"90,00", "0,00"}, {f.TextBoxGPreis2.Text, f.TextBoxZuzahlg2.Text})
                f.TextBoxICD10.Text = "M17.1"
                f.TextBoxDiagnose.Text = "Arthrose"
                f.TextBoxBefund.Text = "Schmerz"
                f.ToolStripButtonSpeichern1.PerformClick()
            End Using
            Assert.Equal("3", sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Anzahl] FROM [ALGE].[dbo].[Heilmittel] WHERE [Behandlung_IDX] = ? AND [HMType] = 1", vIdx))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    ''' <summary>The printer offsets' test print (HMV13): the sample IK lands moved by the offset typed in, 7 mm to the right.</summary>
    <Fact>
    Public Sub PrinterOffsetsTestPrintMovesTheTaxation()
        Using f As New FormDruckParameter
            f.Show()
            f.IntegerInputHMV13TaxierungX.Value = 7
            Dim pdf As String = Printed(Sub() f.ButtonXHMV13Test.PerformClick(), "123456789", "123,45")
            AssertPlace(pdf, "123456789", 117, 20)
        End Using
    End Sub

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

    ''' <summary>HMV18 writes the therapy report of a stored prescription from the shipped template, with patient and doctor:
    ''' made and closed unsaved, the report is opened again from its prescription.</summary>
    <Fact>
    Public Sub HMV18WritesTheTherapyReport()
        InMinezoFolder()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim f As New FormHMV18
        f.Show()
        Dim grid = f.SuperGridControl1
        grid.PrimaryGrid.GetCell(Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Single(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, 0)) = vIdx.ToString), 0).SetActive()
        Assert.Empty(HelpCommunicationTests.DialogsOf(Sub() f.ButtonArztberichtAnlegen.PerformClick()))
        Application.OpenForms.OfType(Of TX_Text_Control_Words_Express.FormMain)().Last().Close()
        Letter(Sub() f.ButtonArztberichtAnlegen.PerformClick(), "Berichte", "Therapiebericht_" & vIdx & ".rtf")
        Assert.Equal("Berichte\Therapiebericht_" & vIdx & ".rtf", f.TextBoxArztbericht.Text)
        Assert.Equal(f.TextBoxArztbericht.Text, HMVSql.SelectOne(vIdx)(7, 0))
        f.Close()
    End Sub

    ''' <summary>HMV18 saves a stored prescription with the diagnosis entered and keeps the links its scan and its report stored
    ''' and its marks released and billed.</summary>
    <Fact>
    Public Sub HMV18KeepsTheScanReportAndMarksOfASavedPrescription()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim links = {"Scann\Verordnung_" & vIdx, "Berichte\Therapiebericht_" & vIdx & ".rtf"}
        sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET [Rezept_Link] = ?, [Arztbericht_Link] = ? WHERE [IDX] = ?", links(0), links(1), vIdx)
        Dim f As New FormHMV18
        ShowAt(f.SuperGridControl1, vIdx)
        f.CheckBoxFreigeben.Checked = True
        f.CheckBoxabgerechnet.Checked = True
        f.TextBoxXDiagnose.Text = "Arthrose"
        f.ToolStripButtonSpeichern1.PerformClick()
        f.Close()
        Dim saved(,) As String = HMVSql.SelectOne(vIdx)
        Assert.Equal("Arthrose", saved(10, 0))
        Assert.Equal(links, {saved(4, 0), saved(7, 0)})
        Assert.Equal({True, True}, {CBool(saved(19, 0)), CBool(saved(20, 0))})
    End Sub

    ''' <summary>HMV18 saves a second remedy typed without a price as the second remedy: the first stays as stored.</summary>
    <Fact>
    Public Sub HMV18SavesASecondRemedyWithoutPriceApartFromTheFirst()
        Dim vIdx As Integer = NeueVerordnung(10)
        Dim f As New FormHMV18
        ShowAt(f.SuperGridControl1, vIdx)
        f.TextBoxXDiagnose.Text = "Arthrose"
        f.TextBoxHeilmittelMenge2.Text = "2"
        f.ToolStripButtonSpeichern1.PerformClick()
        f.Close()
        Dim hm(,) As String = sql.SQL.runSelectMultiColSql("Minezo", "SELECT [HMType],[Anzahl],[Leistung] FROM [ALGE].[dbo].[Heilmittel] WHERE [Behandlung_IDX] = " & vIdx & " ORDER BY [HMType]", 3)
        Assert.Equal({"0", "10", "54102"}, {hm(0, 0), hm(1, 0), hm(2, 0)})
        Assert.Equal({"1", "2"}, {hm(0, 1), hm(1, 1)})
    End Sub

    ''' <summary>HMV18's ICD-10 button shows the code list loaded at start, also after its menu window was opened and
    ''' closed: the code double-clicked in the list is the prescription's.</summary>
    <Fact>
    Public Sub HMV18TakesTheICD10CodeChosenInTheList()
        DataSetTests.MakeHmk()
        Dim codes As FormICD10Codes = Global.Minezo.My.MyProject.Forms.FormICD10Codes
        codes.ICD10NTableAdapter.Fill(codes.HmkDataSet.ICD10N)
        codes.Show()
        codes.Close()
        Dim f As New FormHMV18
        f.Show()
        f.ToolStripButtonNeueVerordnung1.PerformClick()
        Choose(Of FormICD10Codes)(f.TextBoxXICD10, "SuperGridControl1_CellDoubleClick",
            Function(d)
                Dim grid = d.SuperGridControl1
                grid.PrimaryGrid.GetCell(Enumerable.Range(0, grid.PrimaryGrid.Rows.Count).Single(Function(i) CStr(tools.SuperGrid.getCellContent(grid, i, "Param7")) = "M17.1"), 0).SetActive()
                Return grid
            End Function)
        Assert.Equal("M17.1", f.TextBoxXICD10.Text)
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

    ''' <summary>
    ''' The catalogue check of an SB1 prescription whose remedy (Hirnleistungstraining) is not one the catalogue gives for
    ''' SB1: the check shows the error, offers the feedback letter, and closing it marks the prescription faulty.
    ''' </summary>
    <Fact>
    Public Sub MarksAPrescriptionFaultyWhoseRemedyTheCatalogueDoesNotGiveForItsGroup()
        InMinezoFolder()
        DataSetTests.MakeHmk()
        Dim vIdx As Integer = NeueVerordnung(10)
        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [ALGE].[dbo].[Verguetungssaetze_Neu] ([Position],[Leistung],[Zuordnung_HMK]) VALUES (?,?,?)", "X5412", "Hirnleistungstraining", 3)
        Dim check As New HMKCheckvb
        check.setHMVData(New HMKCheckvb.HMVData With {.HMVIdx = vIdx, .hmvTyp = 18, .indikationsschluessel = "SB1", .hmvArt = "Folgeverordnung",
            .rezeptDatum = #12/1/2026#, .behandlStart = #12/3/2026#, .Menge_1 = 10, .Leistung_1 = "X5412"})
        check.Show()
        Assert.Equal("Fehler vorhanden", check.LabelResultat.Text)
        Assert.True(check.ButtonXRueckmeldung.Visible)
        check.Close()
        Assert.True(HMVStatus.getHMVStatus(vIdx, HMVStatus.eStatusBit.Fehlerstatus))
    End Sub

    ''' <summary>
    ''' The approval of a prescription, opened as FormHMV18 opens it (modal): a new approval with its letter, the number
    ''' typed and the note typed last are stored as the dialog shows them (Mono kept the new row's 1s), and an approval
    ''' number that is no number does not keep the dialog from closing.
    ''' </summary>
    <Fact>
    Public Sub ApprovalIsStoredAsEnteredAndItsDialogCloses()
        InMinezoFolder()
        Dim vIdx As Integer = NeueVerordnung(10)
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
