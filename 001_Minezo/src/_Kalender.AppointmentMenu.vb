Imports DevComponents.DotNetBar.Schedule

Partial Module _Kalender

    ''' <summary>
    ''' Right click on an appointment. The menu handlers find the appointment in the Tag of the
    ''' clicked item's parent (or of the item itself for the all-day move), so the view is stored
    ''' there first. An item lasting a day or longer gets the all-day menu.
    ''' </summary>
    Private Sub AppointmentViewMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim view As AppointmentView = TryCast(sender, AppointmentView)

        FormKalender.ButtonItemAllDayPanelMove.Tag = view
        If view.Appointment.EndTime - view.Appointment.StartTime >= TimeSpan.FromDays(1) Then
            AllDayPanelMouseUp(sender, e)
            Return
        End If

        view.IsSelected = True
        FormKalender.AppointmentContextMenu.Enabled = Not view.Appointment.IsRecurringInstance
        FormKalender.AppointmentContextMenu.Tag = view
        FormKalender.ButtonItemFolgetermin.Tag = view
        ShowContextMenu(FormKalender.AppointmentContextMenu)
    End Sub

End Module
