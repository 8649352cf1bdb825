Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>Text modules, scanned prescriptions and the patient card, through their forms' own buttons.</summary>
<Collection("database")>
Public Class TextScanKarteiTests

    Private Shared Function Atomic(sqlText As String) As String
        Return sql.SQL.runSelectAtomicSql("Minezo", sqlText)
    End Function

    ''' <summary>Picks the file in the next file dialog (Mono's dialog form: its file name box and open button).</summary>
    Friend Shared Sub PickFile(file As String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.GetType.Name = "DialogForm")
                               If dialog Is Nothing Then Return
                               t.Stop()
                               Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
                               Dim owner As Object = dialog.GetType.GetField("owner", flags).GetValue(dialog)
                               CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(owner), ComboBox).Text = file
                               CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(owner), Button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>New text modules are stored under their category; a category not yet known is added first.</summary>
    <Fact>
    Public Sub SavesNewTextModulesUnderTheirCategory()
        Using f As New FormTextbausteine
            f.Show()
            For Each kat In {"Befund", "Verlauf"}
                f.ToolStripButtonNeu.PerformClick()
                Dim row = f.SuperGridControl1.PrimaryGrid.GetRowFromIndex(f.SuperGridControl1.PrimaryGrid.VisibleRowCount - 1)
                row.GetCell(2).Value = kat
                row.GetCell(3).Value = kat & ": Schulter frei beweglich"
            Next
            f.ToolStripButtonSave.PerformClick()
        End Using
        Dim befund As String = Atomic("SELECT [IDX] FROM [Textbausteine_Kategorie] WHERE [Kategorie] = 'Befund'")
        Dim verlauf As String = Atomic("SELECT [IDX] FROM [Textbausteine_Kategorie] WHERE [Kategorie] = 'Verlauf'")
        Assert.Equal(befund, Atomic("SELECT [Kategorie] FROM [Textbausteine] WHERE [Text] = 'Befund: Schulter frei beweglich'"))
        Assert.Equal(verlauf, Atomic("SELECT [Kategorie] FROM [Textbausteine] WHERE [Text] = 'Verlauf: Schulter frei beweglich'"))
    End Sub

    ''' <summary>A category typed into the grid's category cell (not one of its choices) is added with the new text module.</summary>
    <Fact>
    Public Sub SavesATextModuleUnderANewlyTypedCategory()
        Using f As New FormTextbausteine
            f.Show()
            f.ToolStripButtonNeu.PerformClick()
            Application.DoEvents()
            Dim view = f.SuperGridControl1.Controls.OfType(Of DataGridView)().Single()
            Dim row As Integer = view.Rows.Count - 1
            For Each entry In {("Kategorie", "Hausbesuch"), ("Text", "Hausbesuch: Treppe mit Gelaender")}
                view.CurrentCell = view(entry.Item1, row)
                view.BeginEdit(True)
                view.EditingControl.Text = entry.Item2
            Next
            view.EndEdit()
            f.ToolStripButtonSave.PerformClick()
        End Using
        Dim kategorie As String = Atomic("SELECT [IDX] FROM [Textbausteine_Kategorie] WHERE [Kategorie] = 'Hausbesuch'")
        Assert.NotEmpty(kategorie)
        Assert.Equal(kategorie, Atomic("SELECT [Kategorie] FROM [Textbausteine] WHERE [Text] = 'Hausbesuch: Treppe mit Gelaender'"))
    End Sub

    ''' <summary>A scanned page is stored under the prescription number its barcode reads, in the scan folder the build
    ''' makes, and linked to that prescription; a page without a barcode is marked as an error and links nothing.</summary>
    <Fact>
    Public Sub StoresScannedPrescriptionsUnderTheirBarcodeNumber()
        Dim idx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = 1, .Rezept_Datum = #12/10/2026#, .HMVTyp = 18})
        Dim scan As String = Path.Combine(Path.GetTempPath(), "scan_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(scan)
        For Each page In {"1", "2"}
            Using bmp As New Bitmap(600, 400), g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                If page = "1" Then g.DrawImage(Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum.Draw(idx.ToString, 80, 3), 60, 60)
                bmp.Save(Path.Combine(scan, page & ".jpg"), Imaging.ImageFormat.Jpeg)
            End Using
        Next
        Environment.SetEnvironmentVariable("MINEZO_SCAN_DIR", scan)
        PrescriptionTests.InMinezoFolder()

        Using f As New FormSingleScann
            f.Show()
            f.ToolStripButtonStart.PerformClick()
            f.ToolStripButtonAnalyse.PerformClick()
            Assert.Equal({idx.ToString, "Fehler!"}, {0, 1}.Select(Function(i) CStr(tools.SuperGrid.getCellContent(f.SuperGridControl1, i, 1))))
            Assert.Empty(HelpCommunicationTests.DialogsOf(Sub() f.ToolStripButtonSave.PerformClick()))
        End Using
        Environment.SetEnvironmentVariable("MINEZO_SCAN_DIR", Nothing)

        Assert.True(File.Exists(Path.Combine("Scann", "Verordnung_" & idx)))
        Assert.Equal("Scann\Verordnung_" & idx, Atomic("SELECT [Rezept_Link] FROM [Behandlungen_ERGO_64] WHERE [IDX] = " & idx))
        For Each page In {idx.ToString, "Fehler!"}
            File.Delete(Path.Combine("Scann", "Verordnung_" & page))
        Next
    End Sub

    ''' <summary>A prescription code scanned in the main window's scanner mode (F2, the code with its fields split by Tab,
    ''' Enter, F2 again; each key handed to the scanner's focus box as the message loop hands it to the focused control)
    ''' reaches its dialog, which adds the patient.</summary>
    <Fact>
    Public Sub ScannerModeAddsThePatientOfAScannedPrescriptionCode()
        Dim box As TextBox = Global.Minezo.My.MyProject.Forms.mainForm.TextBoxDummy
        Dim code As String = RezeptPDF4171Tests.Code.Replace("A123456780", "S555555550") ' a patient not yet stored
        For Each key As Keys In {Keys.F2}.Concat(code.Select(Function(c) CType(AscW(c), Keys))).Concat({Keys.Enter, Keys.F2})
            box.PreProcessMessage(Message.Create(box.Handle, mainForm.WM_KEYDOWN, New IntPtr(key), IntPtr.Zero))
        Next
        Dim f As FormScannCodePDF417 = Global.Minezo.My.MyProject.Forms.FormScannCodePDF417
        Assert.True(f.Visible)
        ' The first click after a scan is dropped (ignoreLF).
        f.ButtonXAction.PerformClick()
        f.ButtonXAction.PerformClick()
        f.Close()
        Assert.Equal("MUSTERMANN", sql.SQL.LoadPatientFromVersNummer("S555555550")(1))
    End Sub

    ''' <summary>A doctor not yet stored, added from a scanned prescription code with the names typed into the boxes beside
    ''' the labels "Name:" and "Vorname:", is stored under that surname and first name.</summary>
    <Fact>
    Public Sub ScannedCodeAddsTheDoctorUnderTheNamesTypedBesideTheirLabels()
        Using f As New FormScannCodePDF417
            f.Show()
            f.setText(RezeptPDF4171Tests.Code.Replace("987654321", "987654388")) ' a doctor not yet stored
            Dim beside = Function(label As String) f.Controls.OfType(Of TextBox)().Single(Function(b) b.Top = f.Controls.OfType(Of Label)().Single(Function(l) l.Text = label).Top)
            beside("Name:").Text = "Doktor"
            beside("Vorname:").Text = "Hans"
            ' The first click after a scan is dropped (ignoreLF).
            f.ButtonXArzt.PerformClick()
            f.ButtonXArzt.PerformClick()
        End Using
        Dim arzt As String() = sql.SQL.LoadArztFromLANR("987654388")
        Assert.Equal({"Doktor", "Hans"}, {arzt(2), arzt(3)})
    End Sub

    ''' <summary>The same code from a scanner that presses Shift before each capital letter, as keyboard scanners do: the
    ''' Shift keys add nothing to the code, whose patient is added.</summary>
    <Fact>
    Public Sub ScannerModeIgnoresTheShiftKeyOfCapitalLetters()
        Dim box As TextBox = Global.Minezo.My.MyProject.Forms.mainForm.TextBoxDummy
        Dim code As String = RezeptPDF4171Tests.Code.Replace("A123456780", "S555555551") ' a patient not yet stored
        Dim typed = code.SelectMany(Function(c) If(Char.IsUpper(c), {Keys.ShiftKey, CType(AscW(c), Keys)}, {CType(AscW(c), Keys)}))
        For Each key As Keys In {Keys.F2}.Concat(typed).Concat({Keys.Enter, Keys.F2})
            box.PreProcessMessage(Message.Create(box.Handle, mainForm.WM_KEYDOWN, New IntPtr(key), IntPtr.Zero))
        Next
        Dim f As FormScannCodePDF417 = Global.Minezo.My.MyProject.Forms.FormScannCodePDF417
        ' The first click after a scan is dropped (ignoreLF).
        f.ButtonXAction.PerformClick()
        f.ButtonXAction.PerformClick()
        f.Close()
        Assert.Equal("MUSTERMANN", sql.SQL.LoadPatientFromVersNummer("S555555551")(1))
    End Sub

    ''' <summary>The patient card adds a dated entry for its patient and saves what is written into it and the PDF attached
    ''' to it, which is copied into the BLOB folder the build makes.</summary>
    <Fact>
    Public Sub AddsAndSavesAnEntryOnThePatientCard()
        Dim patient As Integer = RezeptPDF4171.insertPAtient(New RezeptPDF4171.SPdf417 With {.Nachname = "Kartei", .Vorname = "Karl", .DT_GebDatum = #3/4/1950#, .VersNummer = "K000000001"})
        Dim settings = Global.Minezo.My.MySettings.Default
        settings.ShowDBUpdateHandlerDialogMessages = False
        ' the default instance, which the card's update handler works on
        Dim f As FormPKartei = Global.Minezo.My.MyProject.Forms.FormPKartei
        f.Patient_IDX = patient
        f.Show()
        f.ToolStripButtonNeu.PerformClick()
        Assert.Equal(1, f.DataSetPKartei.PKartei.Count)
        f.DataSetPKartei.PKartei(0)("Inhalt") = "Schulter schmerzt beim Heben"
        Dim pdf As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "pk_" & Guid.NewGuid().ToString("N"))).FullName, "befund.pdf")
        File.WriteAllText(pdf, "%PDF-1.4")
        PrescriptionTests.InMinezoFolder()
        PickFile(pdf)
        f.BestehendesDokumentAnhängenToolStripMenuItem.PerformClick()
        f.PKarteiBindingNavigatorSaveItem.PerformClick()
        f.Close()
        settings.ShowDBUpdateHandlerDialogMessages = True
        Assert.Equal("Schulter schmerzt beim Heben", Atomic("SELECT [Inhalt] FROM [PKartei] WHERE [IDX_Patient] = " & patient))
        Assert.Equal(Date.Today, CDate(Atomic("SELECT [Datum] FROM [PKartei] WHERE [IDX_Patient] = " & patient)))
        Dim blob As String = Path.Combine("BLOB", Atomic("SELECT [Reserve_1] FROM [PKartei] WHERE [IDX_Patient] = " & patient))
        Assert.Equal("%PDF-1.4", File.ReadAllText(blob))
        File.Delete(blob)
    End Sub

End Class
