Imports Xunit

''' <summary>
''' Uses the shared database fixture, so the form's queries find the rows inserted here.
''' </summary>
<Collection("database")>
Public Class RezeptarchivTests

    <Fact>
    Public Sub FindsAnArchivedPrescriptionAgain()
        ' Only the columns the search needs; the surname must be unique in the shared database for
        ' exactly one hit.
        Dim patient As Integer = SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "Kasse"}, {"'Vogt'", "'Anna'", "'108310400'"})
        Dim prescription As Integer = SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Behandlungen_ERGO_64]", {"Patient", "Rezept_Datum", "Eigentuemer"},
                                                        {patient.ToString, "CONVERT(DATETIME,'01.12.2026', 104)", "1"})
        Using f As New Form1
            f.Show()
            f.TextBoxXPatientName.Text = "Vogt"
            ' Therapist and doctor filters off, so only the patient name restricts the search.
            f.CheckBoxXTherapeut.Checked = False
            f.CheckBoxXArzt.Checked = False
            f.ButtonXStart.PerformClick()
            ' Cell 8 of the first row is ticked, then saved; the second search reloads the rows
            ' and the test expects the tick still set.
            Dim cell = f.SuperGridControl1.PrimaryGrid.GetCell(0, 8)
            cell.SetActive()
            cell.Value = True
            f.ToolStripButtonSave.PerformClick()
            f.ButtonXStart.PerformClick()
            Assert.Equal("Anzahl gefunden: 1", f.LabelFound.Text)
            Assert.Equal(prescription.ToString, f.SuperGridControl1.PrimaryGrid.GetCell(0, 0).Value)
            Assert.Equal(True, f.SuperGridControl1.PrimaryGrid.GetCell(0, 8).Value)
        End Using
    End Sub

End Class
