Imports System.Data.Common
Imports System.IO
Imports Xunit

''' <summary>The master data jobs (doctors, insurers, fee schedules) through their forms and adapters as the program
''' joins them, against the database made from the dbCreate template.</summary>
<Collection("database")>
Public Class StammdatenTests

    Private Shared Function Doctors() As ERGO32_2014DataSet.AerzteverzeichnisDataTable
        Dim t As New ERGO32_2014DataSet.AerzteverzeichnisDataTable()
        Call New ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter().Fill(t)
        Return t
    End Function

    ''' <summary>Types into a bound box as a user does: the value reaches the row at once.</summary>
    Private Shared Sub TypeInto(box As TextBox, text As String)
        box.Text = text
        box.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>
    ''' FormAerzte: a new record typed into the bound fields is saved, shows in the list, is changed and saved again
    ''' (the key the database gave it is known), and deleted; a record without its required name is not saved.
    ''' </summary>
    <Fact>
    Public Sub EntersChangesAndDeletesADoctorInTheForm()
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormAerzte = Global.Minezo.My.MyProject.Forms.FormAerzte
        f.Show()
        Try
            f.BindingNavigatorAddNewItem.PerformClick()
            TypeInto(f.NachnameTextBoxX, "Hausmann")
            TypeInto(f.VornameTextBoxX, "Hans")
            TypeInto(f.IKArztTextBoxX, "123456789")
            TypeInto(f.BetrNrTextBoxX, "987654321")
            f.AerzteverzeichnisBindingNavigatorSaveItem.PerformClick()
            Dim row = Doctors().Single(Function(r) r.Nachname = "Hausmann")
            Assert.Equal("Hans", row.Vorname)

            f.loadData()
            Assert.Equal(f.ERGO32_2014DataSet.Aerzteverzeichnis.Count, f.SuperGridControl1.PrimaryGrid.Rows.Count)
            f.presetGrid(row.satzzaehler)
            Assert.Equal("Hausmann", f.NachnameTextBoxX.Text)
            TypeInto(f.VornameTextBoxX, "Hanna")
            f.saveData()
            Assert.Equal("Hanna", Doctors().FindBysatzzaehler(row.satzzaehler).Vorname)

            f.BindingNavigatorAddNewItem.PerformClick()
            TypeInto(f.VornameTextBoxX, "Ohne Name")
            f.AerzteverzeichnisBindingNavigatorSaveItem.PerformClick()
            Assert.DoesNotContain(Doctors(), Function(r) Not r.IsVornameNull() AndAlso r.Vorname = "Ohne Name")

            f.loadData()
            f.ERGO32_2014DataSet.Aerzteverzeichnis.FindBysatzzaehler(row.satzzaehler).Delete()
            f.saveData()
            Assert.Null(Doctors().FindBysatzzaehler(row.satzzaehler))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' FormKrankenkassen: a new insurer typed into the form (its key box is read-only) is saved without an error and
    ''' shows again when the form reloads its data.
    ''' </summary>
    <Fact>
    Public Sub EntersANewInsurerInTheForm()
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormKrankenkassen = Global.Minezo.My.MyProject.Forms.FormKrankenkassen
        f.Show()
        f.BindingNavigatorAddNewItem.PerformClick()
        TypeInto(f.KassennrTextBoxX, "108877665")
        TypeInto(f.KassennameTextBoxX, "Testkasse Nord")
        TypeInto(f.IKKostentrTextBoxX, "108877665")
        Assert.Empty(HelpCommunicationTests.DialogsOf(Sub() f.KrankenkassenBindingNavigatorSaveItem.PerformClick()))
        Dim stored As New ERGO32_2014DataSet.KrankenkassenDataTable()
        Call New ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter().Fill(stored)
        Assert.Equal("Testkasse Nord", stored.Single(Function(r) CStr(r("Kassennr")) = "108877665")("Kassenname"))
        f.refreshData()
        f.presetGrid("108877665")
        Assert.Equal("Testkasse Nord", f.KassennameTextBoxX.Text)
        f.Close()
    End Sub

    ''' <summary>FormKrankenkassen: the empty Datenstelle box (a number column) of an insurer without one can be left for
    ''' "Zu Händen", and the form closes (Mono's binding turned "" into no number and kept the focus and the form).</summary>
    <Fact>
    Public Sub EmptyDatenstelleCanBeLeftAndTheFormClosed()
        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [ALGE].[dbo].[Krankenkassen] (Kurzbez, Kassennr, Kassenname) VALUES (?, ?, ?)", "Ohne", "108877001", "Ohne Datenstelle")
        Dim f As FormKrankenkassen = Global.Minezo.My.MyProject.Forms.FormKrankenkassen
        f.Show()
        f.presetGrid("108877001")
        f.DatenstelleTextBoxX.Focus()
        f.ZuhdTextBoxX.Focus()
        Dim left As Boolean = f.ZuhdTextBoxX.Focused
        f.Close()
        Assert.True(left)
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>FormVerguetungssaetze: each fee group's co-payment box shows its stored flag (a bit column; the
    ''' template stores 1 for group 1, 0 for group 7).</summary>
    <Fact>
    Public Sub ShowsTheFeeGroupsCoPaymentFlags()
        DataSetTests.MakeHmk()
        Dim f As FormVerguetungssaetze = Global.Minezo.My.MyProject.Forms.FormVerguetungssaetze
        f.Show()
        Assert.True(f.CheckBox1.Checked)
        Assert.False(f.CheckBox7.Checked)
        f.Close()
    End Sub

    ''' <summary>The fee data import as FormVerguetungssaetze runs it: a list file of 23 columns, its prices written as in
    ''' the practice's locale (de-DE, as the README runs Minezo), goes into Verguetungssaetze_Neu through its adapter, the
    ''' prices as numbers; a position entered twice is refused with the code the save handlers read
    ''' as a duplicate key (DB_E_INTEGRITYVIOLATION, as SQLNCLI reports it); a missing file is reported as such.</summary>
    <Fact>
    Public Sub ImportsFeeSchedulesFromAListFile()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim list As String = Path.Combine(Path.GetTempPath(), "vsaetze_" & Guid.NewGuid().ToString("N") & ".csv")
        Dim header = String.Join(";", Enumerable.Range(1, 23).Select(Function(i) "S" & i))
        File.WriteAllLines(list, {header, "X5410;KG Einzel;;30,50;21;;;;;;;;;;;;;;;;;;"})
        Dim ta As New ERGO32_2014DataSetTableAdapters.Verguetungssaetze_NeuTableAdapter()
        Dim errRow As Integer
        Assert.Equal(Global.import.eDataImportError.ok, New Global.import.DataImport(list).read(ta, 23, True, errRow))
        Dim ds As New ERGO32_2014DataSet()
        ta.Fill(ds.Verguetungssaetze_Neu)
        Dim row = ds.Verguetungssaetze_Neu.Select("Position = 'X5410'").Single()
        Assert.Equal("KG Einzel", row("Leistung"))
        Assert.Equal(30.5F, CSng(row("AOK")))
        Dim ex = Assert.ThrowsAny(Of DbException)(Function() ta.Insert("X5410", "KG doppelt"))
        Assert.Equal(&H80040E2F, ex.ErrorCode)

        Assert.Equal(Global.import.eDataImportError.FileNotExist, New Global.import.DataImport(list & ".fehlt").read(ta, 23, True, errRow))
        File.Delete(list)
    End Sub

    ''' <summary>FormVerguetungssaetze: an import confirmed by the user whose list file has a row with too few fields is
    ''' refused, and the fees stored before stay (they were deleted before the rows were read).</summary>
    <Fact>
    Public Sub KeepsTheStoredFeesWhenTheImportFileHasAWrongRow()
        sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [Verguetungssaetze_Neu]")
        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [Verguetungssaetze_Neu] (Position, Leistung, AOK) VALUES (?, ?, ?)", "54105", "KG", 40.5)
        Dim list As String = Path.Combine(Path.GetTempPath(), "vsaetze_" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllLines(list, {String.Join(";", Enumerable.Range(1, 23).Select(Function(i) "S" & i)), "X5410;KG Einzel;;30,50"})
        DataSetTests.MakeHmk()
        Dim f As FormVerguetungssaetze = Global.Minezo.My.MyProject.Forms.FormVerguetungssaetze
        f.Show()
        TextScanKarteiTests.PickFile(list)
        ' "replace the price lists?" Yes; the header's names, and the error message: No
        Dim answers As Integer = 0
        HelpCommunicationTests.Answering(Of Form)(Sub(d)
                                                      If d.GetType.Name = "DialogForm" Then Return
                                                      answers += 1
                                                      d.DialogResult = If(answers = 1, DialogResult.Yes, DialogResult.No)
                                                  End Sub, AddressOf f.ToolStripButtonDataImport.PerformClick)
        f.Close()
        File.Delete(list)
        Assert.Equal("KG", sql.SQL.runSelectAtomicSql("Minezo", "SELECT Leistung FROM [Verguetungssaetze_Neu] WHERE Position = ?", "54105"))
    End Sub

    ''' <summary>FormVerguetungssaetze: a price typed into the AOK input and saved with the focus still in it is stored
    ''' (the save's Validate wrote the input's inner text box, which holds no binding, and the price was lost).</summary>
    <Fact>
    Public Sub SavesAPriceTypedIntoTheFocusedInput()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [Verguetungssaetze_Neu]")
        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [Verguetungssaetze_Neu] (Position, Leistung, AOK) VALUES (?, ?, ?)", "54105", "KG", 40.5)
        DataSetTests.MakeHmk()
        Dim f As FormVerguetungssaetze = Global.Minezo.My.MyProject.Forms.FormVerguetungssaetze
        f.Show()
        f.AOKDoubleInput.Focus()
        f.AOKDoubleInput.Controls.OfType(Of TextBox)().Single().Text = "41,75"
        f.Verguetungssaetze_NeuBindingNavigatorSaveItem.PerformClick()
        f.Close()
        Assert.Equal(41.75, CDbl(sql.SQL.runSelectAtomicSql("Minezo", "SELECT AOK FROM [Verguetungssaetze_Neu] WHERE Position = ?", "54105")))
    End Sub

    ''' <summary>FormVerguetungssaetze: "Nächster" moves to the second of three fees where the screen's grid is as low as
    ''' in the main window and shows no whole row, and the grid's active row follows the binding (there Mono's DataGridView
    ''' scrolled from row -1 to any row but the first and the last, and the exception ended Minezo).</summary>
    <Fact>
    Public Sub MovesToTheNextFeeInTheLowGrid()
        sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [Verguetungssaetze_Neu]")
        Dim ta As New ERGO32_2014DataSetTableAdapters.Verguetungssaetze_NeuTableAdapter()
        For Each p In {"X0001", "X0002", "X0003"}
            ta.Insert(p, "KG")
        Next
        DataSetTests.MakeHmk()
        Dim f As FormVerguetungssaetze = Global.Minezo.My.MyProject.Forms.FormVerguetungssaetze
        f.Show()
        f.CollapsibleSplitContainer1.SplitterDistance = 20
        Application.DoEvents()
        f.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(1, f.Verguetungssaetze_NeuBindingSource.Position)
        Assert.Equal("X0002", DirectCast(f.SuperGridControl1.ActiveRow, DevComponents.DotNetBar.SuperGrid.GridRow).Cells("Position").Value)
        f.Close()
    End Sub
End Class
