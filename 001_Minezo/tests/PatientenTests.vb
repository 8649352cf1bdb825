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
End Class
