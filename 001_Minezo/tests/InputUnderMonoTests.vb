Imports System.Reflection
Imports Xunit

''' <summary>
''' A drag on the patient card, an approval number with letters, a typed birth date (and a minor's exemption) and the keys after a
''' selector dialog, through their forms, as they fared under Mono.
''' </summary>
<Collection("database")>
Public Class InputUnderMonoTests

    ''' <summary>Raises a control's event as the window does (its protected On... method).</summary>
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' A press and a move over a card entry without an attachment start no drag: the card logs the refusal .NET gives
    ''' (Mono started its own drag with no data, which failed in its X11 code and could end the program).
    ''' </summary>
    <Fact>
    Public Sub CardEntryWithoutAttachmentIsNotDragged()
        Dim settings = Global.Minezo.My.MySettings.Default
        settings.ShowDBUpdateHandlerDialogMessages = False
        settings.LogInDB = True
        Dim f As FormPKartei = Global.Minezo.My.MyProject.Forms.FormPKartei
        f.Patient_IDX = RezeptPDF4171.insertPAtient(New RezeptPDF4171.SPdf417 With {.Nachname = "Zieh", .VersNummer = "Z000000001"})
        f.Show()
        f.ToolStripButtonNeu.PerformClick()
        Raise(f.SuperGridControl1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 200, 30, 0))
        Raise(f.SuperGridControl1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 210, 35, 0))
        f.Close()
        settings.LogInDB = False
        settings.ShowDBUpdateHandlerDialogMessages = True
        Dim logged As String = sql.SQL.runSelectAtomicSql("Minezo", "SELECT [LogText] FROM [LogFile] WHERE [LogText] LIKE '%FormPKartei%'")
        sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [LogFile]")
        Assert.Contains("System.ArgumentNullException", logged)
    End Sub

    ''' <summary>
    ''' A click on a card entry with text (a press, and after the release a move) leaves no drag running: the next click
    ''' reaches its button, as on .NET (Mono's drag, started with no button down, took it).
    ''' </summary>
    <Fact>
    Public Sub ClickOnCardEntryWithTextLeavesTheNextClickToItsButton()
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormPKartei = Global.Minezo.My.MyProject.Forms.FormPKartei
        f.Patient_IDX = RezeptPDF4171.insertPAtient(New RezeptPDF4171.SPdf417 With {.Nachname = "Klick", .VersNummer = "K000000043"})
        f.Show()
        f.ToolStripButtonNeu.PerformClick()
        f.DataSetPKartei.PKartei(0)("Inhalt") = "Nacken verspannt"
        Dim clicks As Integer
        AddHandler f.PKarteiBindingNavigatorSaveItem.Click, Sub() clicks += 1
        ' the next click, on "Daten speichern", waits in the window queue: the pointer comes, the button goes down and up
        Dim item = f.PKarteiBindingNavigatorSaveItem
        Dim msg = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
        Dim post = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        Dim at As New IntPtr(item.Bounds.Y + item.Height \ 2 << 16 Or item.Bounds.X + item.Width \ 2)
        For Each m In {&H200, &H201, &H202}
            post.Invoke(Nothing, {item.Owner.Handle, [Enum].ToObject(msg, m), New IntPtr(If(m = &H201, 1, 0)), at})
        Next
        Raise(f.SuperGridControl1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 200, 30, 0))
        Raise(f.SuperGridControl1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 210, 35, 0))
        Application.DoEvents()
        f.Close()
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = True
        Assert.Equal(1, clicks)
    End Sub

    ''' <summary>
    ''' Text typed into a card entry and still in its open cell editor is stored by "Daten speichern", as on .NET (the save's
    ''' Validate, which commits the edit there, is not implemented in Mono).
    ''' </summary>
    <Fact>
    Public Sub EntryTypedIntoTheOpenEditorIsStoredBySave()
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormPKartei = Global.Minezo.My.MyProject.Forms.FormPKartei
        Dim patient As Integer = RezeptPDF4171.insertPAtient(New RezeptPDF4171.SPdf417 With {.Nachname = "Tipp", .VersNummer = "T000000043"})
        f.Patient_IDX = patient
        f.Show()
        f.ToolStripButtonNeu.PerformClick()
        Application.DoEvents()
        Dim view As DataGridView = f.SuperGridControl1.Controls.OfType(Of DataGridView)().Single()
        view.CurrentCell = view.Rows(0).Cells("Inhalt")
        view.BeginEdit(True)
        view.EditingControl.Text = "Knie gebeugt"
        f.PKarteiBindingNavigatorSaveItem.PerformClick()
        f.Close()
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = True
        Assert.Equal("Knie gebeugt", sql.SQL.runSelectAtomicSql("Minezo", "SELECT [Inhalt] FROM [PKartei] WHERE [IDX_Patient] = " & patient))
    End Sub

    ''' <summary>
    ''' An approval number with letters in the box bound to the number column does not stop the save: the approval and
    ''' its letter are stored, the number is not (as on .NET, where the binding reports it and throws nothing).
    ''' </summary>
    <Fact>
    Public Sub ApprovalWithLettersInItsNumberIsSaved()
        PrescriptionTests.InMinezoFolder()
        Dim patient As Integer = RezeptPDF4171.insertPAtient(New RezeptPDF4171.SPdf417 With {.Nachname = "Lang", .Vorname = "Ida", .DT_GebDatum = #3/12/1950#, .VersNummer = "L000000001"})
        Dim vIdx As Integer = HMVSql.InsertVerordnung(New HMVSql.sVerordnung With {.Patient = patient, .Rezept_Datum = #12/1/2026#, .Behandlungsbegin = #12/3/2026#, .HMVTyp = 18, .Eigentuemer = 1})
        Dim f As New FormGenehmigung
        f.setVerordnungIDX(vIdx)
        f.Show()
        f.ToolStripButton1.PerformClick()
        Application.OpenForms.OfType(Of TX_Text_Control_Words_Express.FormMain)().Last().Close()
        f.GenKennzeichenTextBoxX.Text = "GA7781X"
        f.GenehmigungBindingNavigatorSaveItem.PerformClick()
        f.Close()
        Dim stored = Function(column As String) sql.SQL.runSelectAtomicSql("Minezo", "SELECT " & column & " FROM [ALGE].[dbo].[Genehmigung] WHERE VerordngIDX = " & vIdx)
        Assert.Equal(Jalnevan.Genehmigung_Path & "\Genehmigung_" & vIdx & ".rtf", stored("GenSchreibenFilePath"))
        Assert.Equal("1", stored("GenKennzeichen"))
    End Sub

    ''' <summary>
    ''' A new patient entered after the stored patient Uhr, whose birth date has a time of day (as the faulty build stored
    ''' them), the birth date typed with its separators as a user types it once "entering" has entered the input; saved.
    ''' Returns whether the form showed the automatic exemption from the co-payment.
    ''' </summary>
    Private Shared Function EnterNewPatient(nachname As String, geboren As String, entering As Action(Of Control)) As Boolean
        ' the program runs under a German locale: day, month, year
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [ALGE].[dbo].[Krankenkassen] (Kurzbez, Kassennr, Kassenname) VALUES (?, ?, ?)", nachname, "108310402", "Testkasse")
        DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Frei"}, {"'Uhr'", "'Ulla'", "CONVERT(DATETIME,'1956-04-03 04:38:43', 120)", "0"})
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormPatienten = Global.Minezo.My.MyProject.Forms.FormPatienten
        f.Show()
        Try
            f.PatientenBindingSource.Position = f.PatientenBindingSource.Find("Nachname", "Uhr")
            f.BindingNavigatorAddNewItem.PerformClick()
            f.NachnameTextBoxX.Text = nachname
            f.VornameTextBoxX.Text = "Greta"
            f.KasseTextBoxX.Text = "108310402"
            f.MitgliedsnrTextBoxX.Text = "G123456789"
            f.ComboBoxExStatus.SelectedIndex = 0
            f.ComboBoxExRechtskreis.SelectedIndex = 0
            f.ComboBoxExTherapeut.SelectedIndex = 0
            entering(f.GeborenDateTimeInput)
            For Each key In geboren
                Raise(f.GeborenDateTimeInput, "OnKeyPress", New KeyPressEventArgs(key))
            Next
            EnterNewPatient = f.ToolStripStatusLabelZuzahlungAutomatisch.Visible
            f.PatientenBindingNavigatorSaveItem.PerformClick()
        Finally
            f.Close()
            Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = True
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Function

    ''' <summary>
    ''' A birth date typed into a new patient as a user types it, 07.09.1961 after Tab, is stored as that date: the entered
    ''' input selects the day and each separator moves on to the next part (Mono's picker selected none and put every digit
    ''' into the day); and as a date, with no time of day, although the row shown before had one.
    ''' </summary>
    <Fact>
    Public Sub TypedBirthDateIsStoredWithoutTimeOfDay()
        EnterNewPatient("Geboren", "07.09.1961", Sub(c) c.Focus())
        Assert.Equal(#9/7/1961#, CDate(sql.SQL.runSelectAtomicSql("Minezo", "SELECT geboren FROM [ALGE].[dbo].[Patienten] WHERE Nachname = 'Geboren'")))
    End Sub

    ''' <summary>
    ''' A birth date typed after a click into the empty input (drawn, as a user sees it), beside its parts or where its
    ''' hidden year lies, is stored as typed: the click leaves the day selected (Mono's picker selected no part: the day
    ''' typed was lost, the rest went one part too early; on the year it kept the year, unseen, and the day went into it).
    ''' </summary>
    <Fact>
    Public Sub BirthDateTypedAfterAClickIntoTheEmptyInputIsStoredAsTyped()
        For Each x In {233, 50}
            EnterNewPatient("Geklickt" & x, "07.09.1961", Sub(c)
                                                              c.Focus()
                                                              c.Refresh()
                                                              Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, c.Height \ 2, 0))
                                                          End Sub)
            Assert.Equal(#9/7/1961#, CDate(sql.SQL.runSelectAtomicSql("Minezo", "SELECT geboren FROM [ALGE].[dbo].[Patienten] WHERE Nachname = 'Geklickt" & x & "'")))
        Next
    End Sub

    ''' <summary>
    ''' A new patient whose typed birth date makes a minor is shown and stored as exempt from the co-payment since 1 January
    ''' (the form's exemption answers the input's TextChanged, which Mono's picker did not raise).
    ''' </summary>
    <Fact>
    Public Sub MinorTypedAsNewPatientIsExempted()
        Dim shown As Boolean = EnterNewPatient("Minderjaehrig", "05.06.2015", Sub(c) c.Focus())
        Dim stored = Function(column As String) sql.SQL.runSelectAtomicSql("Minezo", "SELECT " & column & " FROM [ALGE].[dbo].[Patienten] WHERE Nachname = 'Minderjaehrig'")
        Assert.True(shown)
        Assert.True(CBool(stored("Frei")))
        Assert.Equal(New Date(Today.Year, 1, 1), CDate(stored("befreit_ab")))
    End Sub

    ''' <summary>
    ''' A patient chosen in HMV 18 with the "..." selector dialog: keys reach the form again, its "..." button holds the
    ''' focus (Mono left it on no window, so a click on a date or list field did not take the keys).
    ''' </summary>
    <Fact>
    Public Sub KeysReachHMV18AfterThePatientSelector()
        Dim patient As Integer = RezeptPDF4171.insertPAtient(New RezeptPDF4171.SPdf417 With {.Nachname = "Wahl", .VersNummer = "W000000001"})
        Dim f As New FormHMV18
        f.Show()
        f.ToolStripButtonNeueVerordnung1.PerformClick()
        Dim button = DirectCast(f.UcPatientSelector1.TextBoxX1.Controls(0), Button)
        button.Focus()
        HelpCommunicationTests.Answering(Of FormPatientSelectOnly)(Sub(d)
                                                                       Dim grid = d.SuperGridControl1
                                                                       grid.PrimaryGrid.SetActiveRow(grid.PrimaryGrid.Rows.Cast(Of DevComponents.DotNetBar.SuperGrid.GridRow)().Single(Function(r) CInt(r.Cells(0).Value) = patient))
                                                                       GetType(FormPatientSelectOnly).GetMethod("SuperGridControl1_RowDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {grid, Nothing})
                                                                   End Sub, Sub() button.PerformClick())
        Dim focused As Boolean = button.Focused
        Dim chosen As String = f.UcPatientSelector1.Nachname
        f.Close()
        Assert.Equal("Wahl", chosen)
        Assert.True(focused)
    End Sub

End Class
