Imports DevComponents.DotNetBar.Schedule
Imports Xunit

<Collection("database")>
Public Class PatientAppointmentTests

    ''' <summary>A patient appointment edited from the calendar's menu shows its stored remark, so saving it unchanged
    ''' keeps the remark; a new one then opens with neither that remark nor that patient.</summary>
    <Fact>
    Public Sub EditingAPatientAppointmentKeepsItsRemark()
        Dim f As FormKalender = KalenderJobsTests.Kalender
        Dim id As Integer = sql.SQL.InsertPatientenTermin(1, #12/15/2026 8:00:00 AM#, #12/15/2026 8:30:00 AM#, 0, "", "Eva Berger", "Raum 3", _Kalender.ClassPatiententermin, 0, 0, 1, 1.0)
        _Kalender.reloadTermin(id)
        f.AppointmentContextMenu.Tag = New AppointmentView(f.CalendarView1.CalendarModel.Appointments.Single(Function(a) a.Id = id))
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   For Each dialog In Application.OpenForms.OfType(Of FormPatiententermin)().Where(Function(x) x.Modal).ToList()
                                       dialog.ToolStripButtonSpeichern.PerformClick()
                                   Next
                               End Sub
            t.Start()
            f.ButtonItemAendern.RaiseClick()
        End Using
        Assert.Equal("Raum 3", sql.SQL.GetTerminFromIDX(id)(10))
        Dim shown As String = Nothing
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   For Each dialog In Application.OpenForms.OfType(Of FormPatiententermin)().Where(Function(x) x.Modal).ToList()
                                       shown = dialog.TextBoxXTermin.Text & "|" & dialog.TextBoxXBemerkung.Text
                                       dialog.ToolStripButtonBeenden.PerformClick()
                                   Next
                               End Sub
            t.Start()
            f.ButtonItemPatiententermin.RaiseClick()
        End Using
        Assert.Equal("|", shown)
    End Sub

End Class
