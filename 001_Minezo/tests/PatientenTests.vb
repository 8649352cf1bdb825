Imports System.Reflection
Imports DevComponents.DotNetBar.SuperGrid
Imports Xunit

''' <summary>Job 7, the patient list: FormPatienten's save button and DBUpdateHandlerPatienten as the program joins them.</summary>
<Collection("database")>
Public Class PatientenTests

    ''' <summary>
    ''' A new insured patient without the required therapist is not saved; with it, it is; the stored patient shows its
    ''' status and Ost/West again (text in Patienten, numbers in their lists), so a change passes the check and is saved;
    ''' a deleted patient is gone.
    ''' </summary>
    <Fact>
    Public Sub EntersChangesAndDeletesAPatient()
        sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [ALGE].[dbo].[Krankenkassen] (Kurzbez, Kassennr, Kassenname) VALUES (?, ?, ?)", "PATT", "108310401", "Testkasse")
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim stored = Function(column As String) sql.SQL.runSelectAtomicSql("Minezo", "SELECT " & column & " FROM [ALGE].[dbo].[Patienten] WHERE Nachname = 'Patientin'")
        Dim f As FormPatienten = Global.Minezo.My.MyProject.Forms.FormPatienten
        f.Show()
        Dim enter = Sub(c As Control, prop As String, value As Object)
                        CallByName(c, prop, CallType.Set, value)
                        c.DataBindings(0).WriteValue()
                    End Sub
        Try
            f.BindingNavigatorAddNewItem.PerformClick()
            enter(f.NachnameTextBoxX, "Text", "Patientin")
            enter(f.VornameTextBoxX, "Text", "Paula")
            enter(f.GeborenDateTimeInput, "ValueObject", New Date(1980, 5, 1))
            enter(f.KasseTextBoxX, "Text", "108310401")
            enter(f.MitgliedsnrTextBoxX, "Text", "P123456789")
            enter(f.ComboBoxExStatus, "SelectedIndex", 0)
            enter(f.ComboBoxExRechtskreis, "SelectedIndex", 0)
            f.PatientenBindingNavigatorSaveItem.PerformClick()
            Assert.Equal("0", stored("COUNT(*)"))

            enter(f.ComboBoxExTherapeut, "SelectedIndex", 0)
            f.PatientenBindingNavigatorSaveItem.PerformClick()
            Assert.Equal("Paula", stored("Vorname"))

            enter(f.VornameTextBoxX, "Text", "Paulina")
            f.PatientenBindingNavigatorSaveItem.PerformClick()
            Assert.Equal("Paulina", stored("Vorname"))

            f.ERGO32_2014DataSet.Patienten.Single(Function(r) r.Nachname = "Patientin").Delete()
            Assert.Equal(DBUpdateHandlerPatienten.eUpdateResult.OK, f.SaveData())
            Assert.Equal("0", stored("COUNT(*)"))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A card read for a stored patient that differs only where the comparison shows nothing (the record lacks the gender)
    ''' opens the card comparison with no field marked, the birth date included.
    ''' </summary>
    <Fact>
    Public Sub CardComparisonOfAMatchingCardMarksNoField()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Strasse", "PLZ", "Ort", "Status", "Frei", "Kasse", "IKKostentr", "Mitgliedsnr", "Ost_West"},
                               {"'Karte'", "'Kai'", "CONVERT(DATETIME,'15.03.1980', 104)", "'Ring 4'", "'12345'", "'Musterstadt'", "'1'", "0", "'101575519'", "'109519005'", "'K100200300'", "'1'"})
        Dim card As String = IO.Path.Combine(IO.Path.GetTempPath(), "card_" & Guid.NewGuid().ToString("N") & ".xml")
        IO.File.WriteAllText(card, "<Karte Typ=""eGK""><PD><Versicherter><Versicherten_ID>K100200300</Versicherten_ID><Person><Geburtsdatum>19800315</Geburtsdatum>" &
            "<Vorname>Kai</Vorname><Nachname>Karte</Nachname><Geschlecht>M</Geschlecht><StrassenAdresse><Postleitzahl>12345</Postleitzahl><Ort>Musterstadt</Ort>" &
            "<Strasse>Ring</Strasse><Hausnummer>4</Hausnummer></StrassenAdresse></Person></Versicherter></PD><VD><Versicherter><Versicherungsschutz><Kostentraeger>" &
            "<Kostentraegerkennung>101575519</Kostentraegerkennung><AbrechnenderKostentraeger><Kostentraegerkennung>109519005</Kostentraegerkennung>" &
            "</AbrechnenderKostentraeger></Kostentraeger></Versicherungsschutz><Zusatzinfos><Versichertenart>1</Versichertenart><Rechtskreis>1</Rechtskreis>" &
            "</Zusatzinfos></Versicherter></VD></Karte>")
        Environment.SetEnvironmentVariable("MINEZO_CARD_FILE", card)
        Dim f As FormPatienten = Global.Minezo.My.MyProject.Forms.FormPatienten
        f.Show()
        Dim marked As List(Of String) = Nothing
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   Dim d = Application.OpenForms.OfType(Of FormEGKInkonsistent)().FirstOrDefault()
                                   If d Is Nothing OrElse Not d.Visible Then Return
                                   marked = d.Controls.OfType(Of TextBox)().Where(Function(b) b.BackColor = Color.LightCoral).Select(Function(b) b.Name).ToList()
                                   d.Close()
                               End Sub
            t.Start()
            Try
                f.ToolStripButton1.PerformClick()
            Finally
                Environment.SetEnvironmentVariable("MINEZO_CARD_FILE", Nothing)
                f.Close()
            End Try
        End Using
        Assert.Empty(marked)
    End Sub

    ''' <summary>A stored insured patient, shown in the patient form (the default instance the card comparison uses).</summary>
    Private Shared Function ShowPatient(nachname As String) As FormPatienten
        DatabaseFixture.Insert("Patienten", {"Nachname", "Vorname", "geboren", "Kasse", "Mitgliedsnr", "Status", "Therapeut", "Ost_West", "Geschlecht", "Privatpatient", "Frei"},
                               {"'" & nachname & "'", "'Karl'", "'1975-06-01'", "'108310400'", "'K123456789'", "'1'", "1", "'1'", "'m'", "0", "0"})
        Global.Minezo.My.MySettings.Default.ShowDBUpdateHandlerDialogMessages = False
        Dim f As FormPatienten = Global.Minezo.My.MyProject.Forms.FormPatienten
        f.Show()
        f.PatientenBindingSource.Position = f.PatientenBindingSource.Find("Nachname", nachname)
        Return f
    End Function

    ''' <summary>
    ''' The Kasse button: the insurer double-clicked in its list puts its IK and its cost bearer's IK into the form, and
    ''' saving stores both (Mono's EndEdit wrote no value the button set).
    ''' </summary>
    <Fact>
    Public Sub KasseButtonStoresTheChosenInsurer()
        DatabaseFixture.Insert("Krankenkassen", {"Kurzbez", "Kassennr", "Kassenname", "IKKostentr"}, {"'PIK'", "'108310402'", "'IK-Testkasse'", "'108310419'"})
        Dim f As FormPatienten = ShowPatient("Kassenwechsel")
        Dim pick As New Timer With {.Interval = 200}
        AddHandler pick.Tick, Sub()
                                  Dim list As FormKasseSelectOnly = Global.Minezo.My.MyProject.Forms.FormKasseSelectOnly
                                  If Not list.Visible Then Return
                                  pick.Stop()
                                  Dim grid = list.SuperGridControl1
                                  grid.PrimaryGrid.SetActiveRow(grid.PrimaryGrid.Rows.Cast(Of GridRow)().Single(Function(r) CStr(r.Cells(2).Value) = "108310402"))
                                  GetType(FormKasseSelectOnly).GetMethod("SuperGridControl1_RowDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {grid, Nothing})
                              End Sub
        Try
            pick.Start()
            DirectCast(f.KasseTextBoxX.Controls(0), Button).PerformClick()
            f.PatientenBindingNavigatorSaveItem.PerformClick()
            Dim stored = Function(column As String) sql.SQL.runSelectAtomicSql("Minezo", "SELECT " & column & " FROM [ALGE].[dbo].[Patienten] WHERE Nachname = 'Kassenwechsel'")
            Assert.Equal("108310402", stored("Kasse"))
            Assert.Equal("108310419", stored("IKKostentr"))
        Finally
            pick.Dispose()
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The card comparison (FormEGKInkonsistent): the card's name and insurer IK, taken over into the patient with
    ''' "Übernehmen", are stored (Mono's EndEdit wrote none of the fields the window filled in).
    ''' </summary>
    <Fact>
    Public Sub CardComparisonStoresTheCardsValues()
        Dim f As FormPatienten = ShowPatient("Kartenvergleich")
        f.eGK = New egkDialog.FormEGK.eGKDaten With {.Name = "Kartenname", .Vorname = "Karl", .Gebdatum = #6/1/1975#, .Versichertennummer = "K123456789",
            .Kostentraeger = "108310400", .AbrechnenderKostentraeger = "108310429", .Versichertenart = "1"}
        Dim compare As FormEGKInkonsistent = Global.Minezo.My.MyProject.Forms.FormEGKInkonsistent
        Try
            compare.Show()
            compare.ButtonName.PerformClick()
            compare.ButtonIKK.PerformClick()
            compare.ToolStripButton1.PerformClick()
            Assert.Equal("108310429", sql.SQL.runSelectAtomicSql("Minezo", "SELECT IKKostentr FROM [ALGE].[dbo].[Patienten] WHERE Nachname = 'Kartenname'"))
        Finally
            f.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A patient another user changed is overwritten with "Ja" in the conflict dialog, but a third user changes him
    ''' again before the retry: the save fails, and a message says so (the second conflict was dropped without a word).
    ''' </summary>
    <Fact>
    Public Sub OverwriteThatMeetsAnotherConflictIsReported()
        Dim f As FormPatienten = ShowPatient("Doppelkonflikt")
        Dim storeVorname = Sub(v As String) sql.SQL.runUpdateAtomicSql("Minezo", "UPDATE [ALGE].[dbo].[Patienten] SET Vorname = ? WHERE Nachname = 'Doppelkonflikt'", v)
        Dim result As DBUpdateHandlerPatienten.eUpdateResult
        Dim shown As New List(Of String)
        Try
            f.VornameTextBoxX.Text = "Eigene"
            f.VornameTextBoxX.DataBindings(0).WriteValue()
            storeVorname("Zweite")
            HelpCommunicationTests.Answering(Of Form)(Sub(d)
                                                          shown.Add(d.GetType().Name)
                                                          If TypeOf d Is FormDBUpdateHandler Then
                                                              storeVorname("Dritte")
                                                              DirectCast(d, FormDBUpdateHandler).ButtonXYes.PerformClick()
                                                          Else
                                                              d.Close()
                                                          End If
                                                      End Sub, Sub() result = f.SaveData())
        Finally
            f.Close()
        End Try
        Assert.Equal(DBUpdateHandlerPatienten.eUpdateResult.Failed, result)
        Assert.Equal({"FormDBUpdateHandler", "MessageBoxForm"}, shown)
    End Sub
End Class
