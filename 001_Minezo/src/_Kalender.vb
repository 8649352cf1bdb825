' Loads appointment rows from the database into one shared CalendarModel and runs the calendar
' form's context menus to create, edit, move, mark and delete those appointments. initKalender
' binds the model to the view and wires every mouse and menu handler. setUserColors fills the
' model's owners and the users array, which the tab menu later reads. Each stored row arrives as a
' string array and passes through addAppointment, which uses getInfoImage, getKategorie and
' getTimeMarker to turn its stored category number into a color, an image and a time marker. Most
' menu handlers first pass checkUserBerechtigung, then write through the sql layer and update the
' matching Appointment, so the view and the stored rows stay in step.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Schedule
Imports DevComponents.Schedule.Model
Imports Minezo.FormNeuerTermin

Partial Module _Kalender

    ''' <summary>
    ''' Shared by every view: initKalender assigns it as the view's model and setUserColors refills
    ''' its Owners, so all calendars built here show the same appointments.
    ''' </summary>
    Public _Model As New CalendarModel

    Public Event TerminProcessed(ByVal n As Integer)
    Public Event TermineLoad(ByVal m As Integer, ByVal user As String)
    ''' <summary>
    ''' Filled only by setUserColors and read by AddAltUsersToMenu; it stays Nothing until
    ''' setUserColors has loaded the user list at least once.
    ''' </summary>
    Private users() As String

    ''' <summary>
    ''' Stored category numbers. Most base kinds have a Wahrgenommen and a NichtWahrgenommen
    ''' variant; getKategorie maps every variant of a kind to one color, getTimeMarker maps the
    ''' variants to markers, and the status handlers move a row between them. The values are not
    ''' grouped by kind, for example 6 is the plain assigned state and 12 the assigned state without
    ''' a time.
    ''' </summary>
    Public Const TypeNothing As Integer = 0
    Public Const ClassZugeordnetNichtWahrgenommen As Integer = 1
    Public Const ClassZugeordnetWahrgenommen As Integer = 2
    Public Const ClassZugeordnet As Integer = 6
    Public Const ClassZugeordnetOhneZeitangabe As Integer = 12
    Public Const ClassFreierTermin As Integer = 3
    Public Const ClassFreierTerminWahrgenommen As Integer = 10
    Public Const ClassFreierTerminNichtWahrgenommen As Integer = 11
    Public Const ClassAbwesend As Integer = 4
    Public Const ClassMehrfachtermin As Integer = 5
    Public Const ClassTelefontermin As Integer = 7
    Public Const ClassTelefonterminWahrgenommen As Integer = 8
    Public Const ClassTelefonterminNichtWahrgenommen As Integer = 9
    Public Const ClassPatiententermin As Integer = 20
    Public Const ClassPatiententerminWahrgenommen As Integer = 21
    Public Const ClassPatiententerminNichtWahrgenommen As Integer = 22

    ''' <summary>
    ''' Color selectors for AddNewAppointment only, separate from the stored categories above; 7
    ''' selects the custom "NavyColor" that initKalender registers on the view.
    ''' </summary>
    Public Const CategoryGreen As Integer = 1
    Public Const CategoryBlue As Integer = 2
    Public Const CategoryRed As Integer = 3
    Public Const CategoryYellow As Integer = 4
    Public Const CategoryPurple As Integer = 5
    Public Const CategoryOrange As Integer = 6
    Public Const CategoryNavy As Integer = 7

    ''' <summary>
    ''' Values written to Appointment.TimeMarkedAs; getTimeMarker picks one of them from a stored
    ''' category and the status handlers set them directly.
    ''' </summary>
    Public Const TimeMarkerWahrgenommen As String = "#FF00FF00"
    Public Const TimeMarkerNichtWahrgenommen As String = "#FFFF0000"
    ''' <summary>
    ''' A field rather than a constant, because its value comes from the library's
    ''' Appointment.CategoryBlue string.
    ''' </summary>
    Public TimeMarkerReset As String = Appointment.CategoryBlue

    Private g_today_past, g_today_future As DateTime
    ''' <summary>
    ''' Both templates are read from the settings once, when the module is first used; getInfoImage
    ''' picks the HMV template for prescription types and the plain one for everything else.
    ''' </summary>
    Private DispTemplate As String = My.Settings.Kalender_DispTemplate
    Private DispTemplateRezept As String = My.Settings.Kalender_DispTemplate_HMV

    ''' <summary>
    ''' Snapshot of the displayed owners taken by ButtonItemOnlyThisUser_Click and restored by
    ''' ButtonItemLastView_Click; it is Nothing until the first snapshot is taken.
    ''' </summary>
    Dim lastViewedOwners As List(Of String)

    ''' <summary>
    ''' Rebuilds the displayed owners from the given collection. A Nothing or empty collection falls
    ''' back to the logged-in user, so the view never starts without a tab; for example two stored
    ''' names give two tabs, and zero gives one tab for the current user.
    ''' </summary>
    Public Sub displayUsers(ByVal scp_ShowUsers As Specialized.StringCollection)
        FormKalender.CalendarView1.DisplayedOwners.Clear()

        If scp_ShowUsers IsNot Nothing Then
            If scp_ShowUsers.Count = 0 Then
                FormKalender.CalendarView1.DisplayedOwners.Add(currentUser.UserName)
            End If

            For i = 0 To scp_ShowUsers.Count - 1
                FormKalender.CalendarView1.DisplayedOwners.Add(scp_ShowUsers(i))
            Next
        Else
            FormKalender.CalendarView1.DisplayedOwners.Add(currentUser.UserName)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds owners and the users array. A stored scheme other than empty or "keine" is
    ''' translated directly; empty or "keine" takes the default from kalenderProperties, and a
    ''' Nothing value adds the owner without setting a scheme. Any exception ends the loop silently,
    ''' so owners and users may stay partly filled.
    ''' </summary>
    Public Sub setUserColors(ByVal cv As CalendarView)
        Try
            _Model.Owners.Clear()
            users = sql.user.LoadAllUsers

            For i = 0 To users.Length - 1
                Dim owner = New Owner(users(i))
                Dim ColorScheme As String = sql.user.LoadUsersKalenderColor(users(i))
                If ColorScheme IsNot Nothing Then
                    If ColorScheme <> "" And ColorScheme <> "keine" Then
                        owner.ColorScheme = FormKalender.kalenderProperties.translateColorScheme(ColorScheme)
                    Else
                        owner.ColorScheme = FormKalender.kalenderProperties.getOwnerColorScheme(users(i))
                    End If
                End If
                _Model.Owners.Add(owner)
            Next
        Catch ex As Exception

        End Try
    End Sub


    Sub initKalender(_form As Form, ByVal cv As CalendarView)

        ' Clearing after binding empties the shared _Model, so every appointment loaded earlier is
        ' dropped and must be loaded again.
        cv.CalendarModel = _Model

        cv.CalendarModel.Appointments.Clear()

        ' Registers "NavyColor", the name that getKategorie and AddNewAppointment assign to
        ' patient appointments; appointments using it need this entry on the view to get their
        ' colors.
        cv.CategoryColors.Add(New AppointmentCategoryColor("NavyColor", Color.Black, Color.Black, New ColorDef(New Color() {Color.White, Color.LightBlue, Color.LightBlue, Color.LightBlue}, New Single() {0.0F, 0.5F, 0.5F, 1.0F})))


        ' Each call attaches every handler again, so a second call on the same view makes each
        ' click or mouse event run twice. Some handlers go on cv, others on
        ' FormKalender.CalendarView1 and its buttons.
        AddHandler cv.MouseDown, AddressOf CalendarView1_MouseDown
        AddHandler cv.MouseMove, AddressOf CalendarView1_MouseMove

        AddHandler cv.MouseUp, AddressOf calendarView1_MouseUp
        AddHandler cv.GetDisplayTemplateText, AddressOf CalendarViewGetDisplayTemplateText

        AddHandler FormKalender.ButtonItemTerminLoeschen.Click, AddressOf ButtonItemTerminLoeschen_Click
        AddHandler FormKalender.ButtonItemAendern.Click, AddressOf ButtonItemAendern_Click
        AddHandler FormKalender.ButtonItemNeuenFreienTermin.Click, AddressOf ButtonItemNeuerTermin_Click
        AddHandler FormKalender.ButtonItemTelefontermin.Click, AddressOf ButtonItemTelefontermin_Click
        AddHandler FormKalender.ButtonItemPatiententermin.Click, AddressOf ButtonItemPatiententermin_Click
        AddHandler FormKalender.CalendarView1.AppointmentViewChanged, AddressOf CalendarView1_AppointmentViewChanged

        AddHandler FormKalender.InTabRemoveTab.Click, AddressOf ButtonItemRemoveTab_Click

        AddHandler FormKalender.ButtonItemAbwesend.Click, AddressOf ButtonItemAbwesend_Click
        AddHandler FormKalender.ButtonItemWahrgenommen.Click, AddressOf ButtonItemWahrgenommen_Click
        AddHandler FormKalender.ButtonItemTerminstatusReset.Click, AddressOf ButtonItemReset_Click
        AddHandler FormKalender.ButtonItemTerminNichtWahrgenommen.Click, AddressOf ButtonItemNichtWahrgenommen_Click

        ' All five follow-up buttons share one handler, which tells them apart by the string in
        ' each button's Tag.
        AddHandler FormKalender.ButtonItemFolgeAnschluss.Click, AddressOf ButtonItemFolgeTermin_Click
        AddHandler FormKalender.ButtonItemFolgeMorgen.Click, AddressOf ButtonItemFolgeTermin_Click
        AddHandler FormKalender.ButtonItemFolgeNaechsteWoche.Click, AddressOf ButtonItemFolgeTermin_Click
        AddHandler FormKalender.ButtonItemFolgeZweiWochen.Click, AddressOf ButtonItemFolgeTermin_Click
        AddHandler FormKalender.ButtonItemFolgeJedeWoche.Click, AddressOf ButtonItemFolgeTermin_Click

        AddHandler FormKalender.ButtonItemVerschieben.Click, AddressOf ButtonItemTerminVerschieben_Click

        AddHandler FormKalender.ButtonItemAllDayPanelMove.Click, AddressOf ButtonItemAllDayMove_Click

        ' The three navigation buttons share one handler, which reads the destination from each
        ' button's Tag.
        AddHandler FormKalender.ButtonItemGeheZuPatient.Click, AddressOf ButtonItemGeheZu_Click
        AddHandler FormKalender.ButtonItemGeheZuPatientenakte.Click, AddressOf ButtonItemGeheZu_Click
        AddHandler FormKalender.ButtonItemGeheZuVerordnung.Click, AddressOf ButtonItemGeheZu_Click

        AddHandler FormKalender.ButtonItemFaktorChange.Click, AddressOf ButtonItemFaktorChange_Click

        AddHandler FormKalender.ButtonItemOnlyThisUser.Click, AddressOf ButtonItemOnlyThisUser_Click
        AddHandler FormKalender.ButtonItemLastView.Click, AddressOf ButtonItemLastView_Click


        ' Adds a second custom category color under the name "CategoryYellow", with its own text
        ' colors and four-stop gradient.
        cv.CategoryColors.Add(New AppointmentCategoryColor("CategoryYellow",
                              Color.MediumOrchid, Color.MediumSpringGreen,
                              New ColorDef(New Color() {Color.White, Color.DarkRed, Color.DarkRed, Color.DarkOrchid},
                                           New Single() {0.0F, 0.5F, 0.5F, 1.0F})))

        ' The indicator follows the system clock and is drawn across all owner columns; the start
        ' value is only its first position.
        cv.TimeIndicator.IndicatorTime = DateTime.Now
        cv.TimeIndicator.Visibility = eTimeIndicatorVisibility.AllResources
        cv.TimeIndicator.IndicatorSource = eTimeIndicatorSource.SystemTime

        cv.Show()

    End Sub

    ''' <summary>
    ''' Restores one appointment from its stored row: it reads the row by IDX, loads the location
    ''' and resource tables for the description, resolves the owner name from the row's user number
    ''' at index 1, and adds the result through addAppointment. The rejected-drag paths in
    ''' CalendarView1_AppointmentViewChanged use it after removing the changed appointment.
    ''' </summary>
    Public Sub reloadTermin(terminID As Integer)
        Dim rs() = sql.SQL.GetTerminFromIDX(terminID)
        Dim standortTable(,) = sql.SQL.getStandortTable()
        Dim resourceTable(,) = sql.SQL.getResourceTable()
        Dim user = sql.user.LoadNameForUser(tools.tools.saveCastToInteger(rs(1)))

        addAppointment(rs, user, FormKalender.CalendarView1, standortTable, resourceTable)
    End Sub

    ''' <summary>
    ''' Builds one Appointment, adds it to the view's model and returns it so callers can scroll to
    ''' it or mark it. The subject gets a faktor suffix, for example subject "Behandlung" with
    ''' faktor 1.0 becomes "Behandlung (Faktor:1)", the prefix that ButtonItemTerminLoeschen_Click
    ''' looks for. A category outside 1 to 7 leaves the color unset, and the Id must be the database
    ''' IDX so later lookups by Id find the row.
    ''' </summary>
    Public Function AddNewAppointment(ByVal user As String, ByVal category As Integer,
                                      ByVal _id As Integer, ByVal startDate As Date, ByVal endDate As Date,
                                      ByVal subject As String, ByVal description As String, ByVal faktor As Double, Optional ByVal HMVType As String = "0") As Appointment

        Dim newApp As New Appointment
        newApp.StartTime = startDate
        newApp.EndTime = endDate
        newApp.OwnerKey = user
        newApp.Subject = subject
        newApp.Subject &= " (Faktor:" & faktor.ToString() & ")"

        newApp.Description = description
        newApp.Tooltip = "Termin ist keiner Behandlung zugeordnet"

        ' Runs before the color switch; HMVType defaults to "0", which gets the plain template and
        ' no image.
        getInfoImage(newApp, HMVType)
        Select Case category
            Case CategoryGreen
                newApp.CategoryColor = Appointment.CategoryGreen
            Case CategoryBlue
                newApp.CategoryColor = Appointment.CategoryBlue
            Case CategoryRed
                newApp.CategoryColor = Appointment.CategoryRed
            Case CategoryYellow
                newApp.CategoryColor = Appointment.CategoryYellow
            Case CategoryPurple
                newApp.CategoryColor = Appointment.CategoryPurple
            Case CategoryOrange
                newApp.CategoryColor = Appointment.CategoryOrange
            Case CategoryNavy
                newApp.CategoryColor = "NavyColor"
        End Select
        newApp.Id = _id
        FormKalender.CalendarView1.CalendarModel.Appointments.Add(newApp)
        Return newApp
    End Function

    ''' <summary>
    ''' Chooses image and template from the HMV type string: "13", "18", "14" and "1" each get their
    ''' own small image, left-aligned, with the prescription template; any other value, including
    ''' empty, gets the plain template and no image.
    ''' </summary>
    Public Sub getInfoImage(ByRef a As Appointment, ByVal type As String)

        If type = "13" Then
            a.ImageKey = "hmv13_klein.png"
            a.ImageAlign = eImageContentAlignment.MiddleLeft
            a.DisplayTemplate = DispTemplateRezept
        ElseIf type = "18" Then
            a.ImageKey = "hmv18_klein.png"
            a.ImageAlign = eImageContentAlignment.MiddleLeft
            a.DisplayTemplate = DispTemplateRezept
        ElseIf type = "14" Then
            a.ImageKey = "hmv14_klein.png"
            a.ImageAlign = eImageContentAlignment.MiddleLeft
            a.DisplayTemplate = DispTemplateRezept
        ElseIf type = "1" Then
            a.ImageKey = "hmvPr_klein.png"
            a.ImageAlign = eImageContentAlignment.MiddleLeft
            a.DisplayTemplate = DispTemplateRezept
        Else
            a.DisplayTemplate = DispTemplate
        End If

    End Sub

    ''' <summary>
    ''' Turns a stored category into a marker, for example 21 gives the Wahrgenommen marker, 11 the
    ''' NichtWahrgenommen marker, and a base state such as 6 or 3 the reset marker.
    ''' </summary>
    Public Function getTimeMarker(ByVal categorie As Integer) As String
        Select Case categorie
            Case ClassFreierTerminWahrgenommen, ClassTelefonterminWahrgenommen, ClassZugeordnetWahrgenommen, ClassPatiententerminWahrgenommen
                Return TimeMarkerWahrgenommen
            Case ClassFreierTerminNichtWahrgenommen, ClassTelefonterminNichtWahrgenommen, ClassZugeordnetNichtWahrgenommen, ClassPatiententerminNichtWahrgenommen
                Return TimeMarkerNichtWahrgenommen
            Case Else
                Return TimeMarkerReset
        End Select
    End Function

    ''' <summary>
    ''' Sets the color for every variant of a kind, so marking a row does not change its color.
    ''' Abwesend also replaces the subject with "Abwesend". A value that no case matches, such as 0,
    ''' leaves the color as it was; in addAppointment that is CategoryDefault.
    ''' </summary>
    Public Sub getKategorie(ByRef a As Appointment, ByVal category As Integer)
        Select Case category
            Case ClassTelefontermin, ClassTelefonterminNichtWahrgenommen, ClassTelefonterminWahrgenommen
                a.CategoryColor = Appointment.CategoryPurple
            Case ClassPatiententermin, ClassPatiententerminNichtWahrgenommen, ClassPatiententerminWahrgenommen
                a.CategoryColor = "NavyColor"
            Case ClassZugeordnetNichtWahrgenommen, ClassZugeordnetWahrgenommen, ClassZugeordnet
                a.CategoryColor = Appointment.CategoryBlue
            Case ClassFreierTerminNichtWahrgenommen, ClassFreierTerminWahrgenommen, ClassFreierTermin
                a.CategoryColor = Appointment.CategoryGreen
            Case ClassAbwesend
                a.CategoryColor = Appointment.CategoryRed
                a.Subject = "Abwesend"
            Case ClassMehrfachtermin
                a.CategoryColor = Appointment.CategoryYellow
            Case ClassZugeordnetOhneZeitangabe
                a.CategoryColor = Appointment.CategoryOrange
        End Select
    End Sub


    ''' <summary>
    ''' Turns one stored row into an appointment. The row is read by position: 0 IDX, 2 start, 3
    ''' end, 4 a number tested against zero, 6 and 9 texts, 10 to 13 description inputs and
    ''' category, 14 HMV type, 15 faktor. Rows with an empty start are skipped;
    ''' neuerZugeordneterTermin treats those undated rows as open slots.
    ''' </summary>
    Public Sub addAppointment(termin() As String, user As String, CalendarView As CalendarView, standortTable(,) As String, resourceTable(,) As String)
        If termin(2) <> "" Then
            Dim ts = termin(6)

            Dim bKategorie As Integer
            Dim a As New Appointment
            Dim faktor As Double

            Try
                Dim _date As Date
                ' When parsing fails TryParse leaves _date at its default minimum value, which
                ' then becomes the start. Seconds are dropped so 10:15:42 starts at 10:15:00.
                DateTime.TryParse(termin(2), _date)
                _date = _date.AddSeconds(-_date.Second)
                a.StartTime = _date
            Catch ex As Exception

            End Try

            faktor = 1.0

            Try
                ' The faktor feeds only the subject suffix; an unreadable value falls back to 1.0.
                faktor = tools.tools.saveCastToDouble(termin(15))
            Catch ex As Exception
                faktor = 1.0
            End Try

            Try
                ' An end that does not convert gives a 45 minute appointment, for example 09:00 to
                ' 09:45.
                a.EndTime = Convert.ToDateTime(termin(3))
            Catch ex As Exception
                a.EndTime = a.StartTime.AddMinutes(45)
            End Try

            a.OwnerKey = user
            ' The Id carries the database IDX; every later handler uses it to find and update the
            ' row.
            a.Id = Convert.ToInt32(termin(0))

            ' falls keine Terminkategorie in der Datenbank sicher stellen, dass es default greift
            a.CategoryColor = Appointment.CategoryDefault

            Try
                ' The category comes from row index 11, written through the constant whose value
                ' is 11. A failure gives 0, which no case in getKategorie or getTimeMarker
                ' matches, so the row keeps the default color and the reset marker.
                bKategorie = tools.tools.s2i(termin(ClassFreierTerminNichtWahrgenommen))
            Catch ex As Exception
                bKategorie = 0
            End Try

            ' A zero at index 4 marks a row without a treatment, shown with its own subject (index
            ' 9) and description text (index 10). Any other value shows "Behandlung" with the
            ' patient text from index 6. The constants used as indexes here stand for 10 and 12.
            If termin(4) = 0 Then
                Dim bschreibung As String = createDecription(termin(ClassFreierTerminWahrgenommen), termin(ClassZugeordnetOhneZeitangabe), termin(13), standortTable, resourceTable)


                a.Description = bschreibung
                a.Subject = termin(9)
            Else
                Dim bschreibung As String = createDecription("Patient: " & termin(6), termin(ClassZugeordnetOhneZeitangabe), termin(13), standortTable, resourceTable)
                a.Description = bschreibung
                a.Subject = "Behandlung"
            End If
            ' Appended after both branches, so treatment rows get the same "Behandlung (Faktor:"
            ' prefix that the delete handler tests.
            a.Subject &= " (Faktor:" & faktor.ToString() & ")"

            getInfoImage(a, termin(14))
            getKategorie(a, bKategorie)

            ' Marker and color both come from the same stored category, so a row stored as 21
            ' shows navy with the Wahrgenommen marker.
            a.TimeMarkedAs = getTimeMarker(bKategorie)


            a.Tooltip = a.Subject & vbCrLf & a.Description
            CalendarView.CalendarModel.Appointments.Add(a)
        End If
    End Sub

    ''' <summary>
    ''' Content and day-of-week header clicks both open the content menu; a tab click opens the
    ''' owner menu. Any other area gets no menu from here, so the control's defaults still apply.
    ''' </summary>
    Private Sub BaseViewMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Get the BaseView object that raised this event
        Dim view As BaseView = TryCast(sender, BaseView)
        ' Find in what area mouse up raised
        Dim eViewArea As eViewArea = view.GetViewAreaFromPoint(e.Location)

        If eViewArea = Schedule.eViewArea.InContent Then
            ' Information required in order to create appointment is:
            ' StartTime and EndTime.
            InContentMouseUp(view, e)
        ElseIf eViewArea = Schedule.eViewArea.InDayOfWeekHeader Then
            InContentMouseUp(view, e)
        ElseIf eViewArea = Schedule.eViewArea.InTab Then
            InTabMouseUp(e)
        Else
            ' Allow default context menu of some other area
        End If
    End Sub

    ''' <summary>
    ''' Only right clicks are routed to a menu. enableUpdate runs for every button, closing the
    ''' disableUpdate started in CalendarView1_MouseDown.
    ''' </summary>
    Private Sub calendarView1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)

        If e.Button = Windows.Forms.MouseButtons.Right Then

            If TypeOf sender Is BaseView Then
                BaseViewMouseUp(sender, e)
            ElseIf TypeOf sender Is AppointmentView Then
                AppointmentViewMouseUp(sender, e)
            ElseIf TypeOf sender Is TimeRulerPanel Then
                ' View is over the time column
                ' - Allow default context menus
            Else
            End If
        End If
        enableUpdate()
    End Sub

    ''' <summary>
    ''' Uses the screen position of the cursor, because the event's Location is relative to the
    ''' control raising it and would place the popup wrongly.
    ''' </summary>
    Private Sub ShowContextMenu(ByVal cm As ButtonItem)
        ' Show context menu as Popup item
        Dim screenPos As Point = Control.MousePosition
        cm.Popup(screenPos)
    End Sub

    ''' <summary>
    ''' Selects the clicked appointment and stores its view in the menu Tags, so the later menu
    ''' handlers can find the appointment they act on. The context menu is disabled for recurring
    ''' instances.
    ''' </summary>
    Private Sub AllDayPanelMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)

        Dim view As AppointmentView = TryCast(sender, AppointmentView)

        view.IsSelected = True
        FormKalender.AppointmentContextMenu.Enabled = Not view.Appointment.IsRecurringInstance
        FormKalender.AppointmentContextMenu.Tag = view

        FormKalender.ButtonItemFolgetermin.Tag = view
        ShowContextMenu(FormKalender.InAllDayPanelContextMenu)
    End Sub

    ''' <summary>
    ''' True only when both selection ends are set and the selection covers the whole range. For
    ''' example a selection from 09:00 to 11:00 covers a clicked slot from 09:30 to 10:00, so that
    ''' selection is kept.
    ''' </summary>
    Private Function IsDateSelected(ByVal startDate As DateTime, ByVal endDate As DateTime) As Boolean
        If FormKalender.CalendarView1.DateSelectionStart.HasValue Then
            If FormKalender.CalendarView1.DateSelectionEnd.HasValue Then
                If FormKalender.CalendarView1.DateSelectionStart.Value <= startDate AndAlso FormKalender.CalendarView1.DateSelectionEnd.Value >= endDate Then
                    Return True
                End If
            End If
        End If

        Return False
    End Function


    ''' <summary>
    ''' Keeps a multi-slot selection that already covers the click, so menu actions work on the
    ''' whole selected range. The two copy entries are rebuilt on every open so their text and Tag
    ''' name the owner selected right now; the old entry is removed by name first so only one of
    ''' each remains.
    ''' </summary>
    Private Sub InContentMouseUp(ByVal view As BaseView, ByVal e As MouseEventArgs)
        ' We need to see if clicked date range is part of current DateSelection
        ' If not, update current DateSelection dates
        Dim startDate As DateTime, endDate As DateTime

        If FormKalender.CalendarView1.GetDateSelectionFromPoint(e.Location, startDate, endDate) Then
            If Not IsDateSelected(startDate, endDate) Then
                FormKalender.CalendarView1.DateSelectionStart = startDate
                FormKalender.CalendarView1.DateSelectionEnd = endDate
            End If
        End If

        Dim copyMsg As String = "Ganze Woche in die Folgewoche kopieren [" & FormKalender.CalendarView1.SelectedOwner & "]"
        Dim bi_weekCopyButton As ButtonItem = New ButtonItem("weekCopyButton", copyMsg)
        bi_weekCopyButton.Tag = FormKalender.CalendarView1.SelectedOwner
        bi_weekCopyButton.ForeColor = Color.DodgerBlue
        AddHandler bi_weekCopyButton.Click, AddressOf _terminKopieren.ButtonItemCopyAllWeek_Click

        If FormKalender.InContentContextMenu.SubItems.Contains("weekCopyButton") Then
            FormKalender.InContentContextMenu.SubItems.Remove("weekCopyButton")
        End If
        FormKalender.InContentContextMenu.SubItems.Add(bi_weekCopyButton)

        copyMsg = "Diesen Tag in die Folgewoche kopieren [" & FormKalender.CalendarView1.SelectedOwner & "]"
        Dim bi_DayweekCopyButton As ButtonItem = New ButtonItem("DayweekCopyButton", copyMsg)
        bi_DayweekCopyButton.Tag = FormKalender.CalendarView1.SelectedOwner
        bi_DayweekCopyButton.ForeColor = Color.DodgerBlue
        AddHandler bi_DayweekCopyButton.Click, AddressOf _terminKopieren.ButtonItemCopyDayWeek_Click

        If FormKalender.InContentContextMenu.SubItems.Contains("DayweekCopyButton") Then
            FormKalender.InContentContextMenu.SubItems.Remove("DayweekCopyButton")
        End If
        FormKalender.InContentContextMenu.SubItems.Add(bi_DayweekCopyButton)

        ' Timeline views get a toggle whose text reflects the current page navigator state, and a
        ' condensed-view entry only while that view is hidden.
        If TypeOf (view) Is TimeLineView Then
            Dim bi As ButtonItem = New ButtonItem()

            If FormKalender.CalendarView1.TimeLineShowPageNavigation Then
                bi.Text = "Hide Page Navigator"
            Else
                bi.Text = "Show Page Navigator"
            End If

            bi.BeginGroup = True
            AddHandler bi.Click, AddressOf bi_PageNavigatorClick
            FormKalender.InContentContextMenu.SubItems.Add(bi)

            If (FormKalender.CalendarView1.TimeLineCondensedViewVisibility = eCondensedViewVisibility.Hidden) Then
                bi = New ButtonItem("", "Show Condensed View")
                AddHandler bi.Click, AddressOf bi_CondensedClick
                FormKalender.InContentContextMenu.SubItems.Add(bi)
            End If
        End If

        ' The appointment searches work on the calendar's selected owner.
        If Not FormKalender.InContentContextMenu.SubItems.Contains("terminSucheButton") Then
            ' The search entries are added once per menu and recognized later by the name
            ' "terminSucheButton".
            Dim bi_terminSuche As New ButtonItem("terminSucheButton", "Freie Termine suchen...") With {.BeginGroup = True}
            AddHandler bi_terminSuche.Click, Sub() FormTerminSuche.ShowDialog()
            Dim bi_volltextSuche As New ButtonItem("volltextSucheButton", "Terminsuche")
            AddHandler bi_volltextSuche.Click, Sub() FormVolltextSuche.Show()
            FormKalender.InContentContextMenu.SubItems.AddRange({bi_terminSuche, bi_volltextSuche})
        End If

        ShowContextMenu(FormKalender.InContentContextMenu)
    End Sub


    ''' <summary>
    ''' True while ButtonItemOnlyThisUser_Click has reduced the view to one owner;
    ''' ButtonItemLastView_Click clears it. While it is set, the tab menu adds no owner entries.
    ''' </summary>
    Private inCondensedView As Boolean = False

    ''' <summary>
    ''' Rebuilds the tab menu on every open. Unnamed entries from the last open are removed first,
    ''' then every user not yet shown is inserted below the add entry and, when the setting allows,
    ''' below the replace entry. The remove entry appears only when more than one owner is shown, so
    ''' the last tab cannot be removed.
    ''' </summary>
    Private Sub InTabMouseUp(ByVal e As MouseEventArgs)

        ResetTabContextMenu()

        ' Show context menu with "Hide Tab" and "Add Owner" buttons
        ' Allow them to add owners to menu
        If inCondensedView = False Then

            If FormKalender.CalendarView1.DisplayedOwners.Count > 1 Then
                FormKalender.InTabRemoveTab.Visible = True
                FormKalender.InTabRemoveTab.Text = "Entferne Kalender '" & FormKalender.CalendarView1.SelectedOwner & "'"
            Else
                FormKalender.InTabRemoveTab.Visible = False
            End If

            ' Position of "Add Owner" in context menu
            Dim index As Integer = FormKalender.InTabContextMenu.SubItems.IndexOf(FormKalender.InTabAddNewTab) + 1

            ' Inserting here shifts the replace entry down, which is why its position is looked up
            ' again below instead of being stored.
            Dim count As Integer = AddAltUsersToMenu(index, AddressOf miAddOwnerTab_Click)

            If count <= 0 Then
                ' Disable add owner subitem if no owners are added
                FormKalender.InTabAddNewTab.Enabled = False
            End If

            ' *** AB KALENDER5, Verstecke "Ersetze Kalender" dropdown
            If My.Settings.KalenderShowReplaceMenu Then
                FormKalender.InTabReplaceTab.Text = "Ersetze Kalender '" & FormKalender.CalendarView1.SelectedOwner & "'"

                count = AddAltUsersToMenu(FormKalender.InTabContextMenu.SubItems.IndexOf(FormKalender.InTabReplaceTab) + 1, AddressOf miReplaceTab_Click)

                If count <= 0 Then
                    ' Disable pick new owner subitem if no owners are added
                    FormKalender.InTabReplaceTab.Enabled = False
                End If
            Else
                FormKalender.InTabReplaceTab.Text = "---"
            End If


        End If

        ShowContextMenu(FormKalender.InTabContextMenu)
    End Sub

    ''' <summary>
    ''' Restores the snapshot: the single shown owner is removed, then every saved owner is added
    ''' back in its saved order, for example a snapshot of A, B, C while only B is shown gives A, B,
    ''' C again. Without a snapshot nothing changes.
    ''' </summary>
    Private Sub ButtonItemLastView_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ownerKey As String = FormKalender.CalendarView1.SelectedOwner

        If lastViewedOwners IsNot Nothing Then
            FormKalender.CalendarView1.DisplayedOwners.Remove(ownerKey)

            For i As Integer = 0 To lastViewedOwners.Count - 1
                FormKalender.CalendarView1.DisplayedOwners.Add(lastViewedOwners(i))
            Next

            FormKalender.ButtonItemLastView.Enabled = False
            FormKalender.ButtonItemOnlyThisUser.Enabled = True
            FormKalender.InTabAddNewTab.Enabled = True
            FormKalender.InTabReplaceTab.Enabled = True
            FormKalender.InTabRemoveTab.Enabled = True
            inCondensedView = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the displayed owners first, because removing items from the live collection while
    ''' reading it by index would skip entries. The tab-changing buttons are disabled until
    ''' ButtonItemLastView_Click re-enables them.
    ''' </summary>
    Private Sub ButtonItemOnlyThisUser_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ownerKey As String = FormKalender.CalendarView1.SelectedOwner
        Dim dispOwners As DisplayedOwnerCollection = FormKalender.CalendarView1.DisplayedOwners

        lastViewedOwners = New List(Of String)()

        For i As Integer = 0 To dispOwners.Count - 1
            lastViewedOwners.Add(dispOwners(i))
        Next

        For i As Integer = 0 To lastViewedOwners.Count - 1
            FormKalender.CalendarView1.DisplayedOwners.Remove(lastViewedOwners(i))
        Next

        FormKalender.CalendarView1.DisplayedOwners.Add(ownerKey)

        FormKalender.ButtonItemLastView.Enabled = True
        FormKalender.ButtonItemOnlyThisUser.Enabled = False
        FormKalender.InTabAddNewTab.Enabled = False
        FormKalender.InTabReplaceTab.Enabled = False
        FormKalender.InTabRemoveTab.Enabled = False

        inCondensedView = True
    End Sub

    ''' <summary>
    ''' Writes the displayed owners to both kalenderProperties and My.Settings, so displayUsers can
    ''' restore the same tabs later.
    ''' </summary>
    Public Sub saveUsersToProperty()
        Dim _users As New Specialized.StringCollection()

        For i As Integer = 0 To FormKalender.CalendarView1.DisplayedOwners.Count - 1
            _users.Add(FormKalender.CalendarView1.DisplayedOwners(i))
        Next

        FormKalender.kalenderProperties.ShowUsers = _users
        My.Settings.KalenderShowUsers = _users
    End Sub

    ''' <summary>
    ''' Removes the selected tab only while more than one owner is shown and a tab is selected; the
    ''' owners are saved either way.
    ''' </summary>
    Private Sub ButtonItemRemoveTab_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If FormKalender.CalendarView1.DisplayedOwners.Count > 1 AndAlso FormKalender.CalendarView1.SelectedOwnerIndex >= 0 Then
            FormKalender.CalendarView1.DisplayedOwners.RemoveAt(FormKalender.CalendarView1.SelectedOwnerIndex)
        End If
        saveUsersToProperty()
    End Sub

    ''' <summary>
    ''' Inserts the chosen user at the selected index, so the new tab appears before the current
    ''' one, then loads that user's appointments and saves the tab list.
    ''' </summary>
    Private Sub miAddOwnerTab_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        If Not bi Is Nothing Then
            FormKalender.CalendarView1.DisplayedOwners.Insert(FormKalender.CalendarView1.SelectedOwnerIndex, bi.Text)
            updateKalenderForUser(bi.Text, FormKalender.CalendarView1)
            saveUsersToProperty()
        End If
    End Sub


    ''' <summary>
    ''' Inserts an unnamed menu entry for each non-empty user not yet shown, starting at index, and
    ''' returns how many were inserted. For example users A, "", B, C with A shown inserts B and C
    ''' and returns 2. The empty name lets ResetTabContextMenu find and remove these entries on the
    ''' next open.
    ''' </summary>
    Private Function AddAltUsersToMenu(ByVal index As Integer, ByVal evh As EventHandler) As Integer
        Dim orgIndex As Integer = index
        For i As Integer = 0 To users.Length - 1
            If users(i) <> "" Then
                If Not FormKalender.CalendarView1.DisplayedOwners.Contains(users(i)) Then
                    Dim item As New ButtonItem("", users(i))
                    item.Tag = users(i)
                    AddHandler item.Click, evh
                    FormKalender.InTabContextMenu.SubItems.Insert(index, item)
                    index += 1
                End If
            End If
        Next
        Return index - orgIndex
    End Function

    Private Sub ResetTabContextMenu()
        ' Walks backwards so RemoveAt does not shift entries that are still to be checked.
        For i As Integer = FormKalender.InTabContextMenu.SubItems.Count - 1 To 0 Step -1

            If FormKalender.InTabContextMenu.SubItems(i).Name = "" Then
                FormKalender.InTabContextMenu.SubItems.RemoveAt(i)
            End If
        Next
    End Sub

    Private Sub miReplaceTab_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        ' The replacement user comes from the Tag that AddAltUsersToMenu set on the entry.
        FormKalender.CalendarView1.DisplayedOwners(FormKalender.CalendarView1.SelectedOwnerIndex) = DirectCast(bi.Tag, String)
        saveUsersToProperty()
    End Sub

    Private Sub bi_CondensedClick(ByVal sender As Object, ByVal e As EventArgs)
        FormKalender.CalendarView1.TimeLineCondensedViewVisibility = eCondensedViewVisibility.AllResources
    End Sub

    Private Sub bi_PageNavigatorClick(ByVal sender As Object, ByVal e As EventArgs)
        FormKalender.CalendarView1.TimeLineShowPageNavigation = Not FormKalender.CalendarView1.TimeLineShowPageNavigation
    End Sub

    ''' <summary>
    ''' Prüft ob der angemeldete berechtigt ist den Termin umzuändern, wenn es nicht sein Kalender ist
    ''' </summary>
    Public Function checkUserBerechtigung() As Boolean
        ' Permission is checked against the selected owner's calendar, not the appointment's
        ' owner.
        Dim user As String = FormKalender.CalendarView1.SelectedOwner
        Dim ub() As String

        ub = sql.user.LoadDataForUser(user)

        ' Users always pass on their own calendar; on any other calendar they need
        ' CanChangeOtherTermine, and a refusal shows the no-access message before returning False.
        If currentUser.UserName <> user Then
            If Not hasRight(CanChangeOtherTermine) Then
                ShowNoAccesMessage()
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Fills custom placeholders in the display template; any placeholder not listed keeps the
    ''' library's own text. [StartDateX] gives the short date followed by a carriage return,
    ''' [MyStartTimeTemplate] the full date and time, and [MyEndTimeTemplate] the long time of the
    ''' end.
    ''' </summary>
    Private Sub CalendarViewGetDisplayTemplateText(ByVal sender As Object, ByVal e As GetDisplayTemplateTextEventArgs)
        Dim view As AppointmentView = TryCast(e.CalendarItem, AppointmentView)

        If Not view Is Nothing Then
            Select Case e.DisplayTemplate
                Case "[StartDateX]"
                    ' Some specifically formatted start date
                    e.DisplayText = (String.Format("{0:F}", view.Appointment.StartTime.ToShortDateString())) & vbCr
                Case "[MyStartTimeTemplate]"
                    ' Some specifically formatted time
                    e.DisplayText = (String.Format("{0:F}", view.Appointment.StartTime))
                Case "[MyEndTimeTemplate]"
                    ' Some specifically formatted time
                    e.DisplayText = (String.Format("{0:T}", view.Appointment.EndTime))
            End Select
        End If
    End Sub

    Private MouseIsDown As Boolean = False

    ''' <summary>
    ''' Paired with the enableUpdate call in calendarView1_MouseUp, so updates stay off for the
    ''' length of a click or drag.
    ''' </summary>
    Private Sub CalendarView1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        disableUpdate()
    End Sub

    ''' <summary>
    ''' A drag carries the selection start and the selected owner as one text joined by "#", offered
    ''' as a copy. The flag is reset after every move.
    ''' </summary>
    Private Sub CalendarView1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If MouseIsDown Then
            ' drag Start
            Try
                Dim _date As String = FormKalender.CalendarView1.DateSelectionStart.Value
                Dim _owner As String = FormKalender.CalendarView1.SelectedOwner

                ' OK gibs hier ne selection, was tun wir jetzt?
                ' wir wissen in welchem Owner und in welchem Datum wir stehen

                FormKalender.CalendarView1.DoDragDrop(_date & "#" & _owner, DragDropEffects.Copy)
            Catch ex As Exception
                logfile.log("kalender.vb", ex.ToString)
            End Try
        End If
        MouseIsDown = False
    End Sub

    ''' <summary>
    ''' Runs after the user has dragged or resized an appointment in the view. If the user lacks the
    ''' right or declines the question, the changed appointment is removed and rebuilt from its
    ''' stored row, which still holds the old times. Otherwise the new times and the selected
    ''' owner's employee number are written to the row.
    ''' </summary>
    Private Sub CalendarView1_AppointmentViewChanged(ByVal sender As Object, ByVal e As AppointmentViewChangedEventArgs)
        Dim view As AppointmentView = TryCast(e.CalendarItem, AppointmentView)
        Dim app_id As Integer = view.Appointment.Id

        disableUpdate()
        If (checkUserBerechtigung() = False) Then
            FormKalender.CalendarView1.CalendarModel.Appointments.Remove(view.Appointment)
            ' den Termin aus DB neu laden da er ja da noch unverändert vorhanden ist
            reloadTermin(app_id)
            FormKalender.CalendarView1.Refresh()
            enableUpdate()
            Return
        End If

        If (UserMessageYesNo("Wollen Sie den Termin verschieben?", "Bestätigung") = False) Then
            FormKalender.CalendarView1.CalendarModel.Appointments.Remove(view.Appointment)
            ' den Termin aus DB neu laden da er ja da noch unverändert vorhanden ist
            reloadTermin(app_id)
            FormKalender.CalendarView1.Refresh()
            enableUpdate()
            Return
        End If

        Dim StartDateNEW As Date = Date.Today.AddDays(3).AddHours(5)
        Dim EndDateNEW As Date = StartDateNEW.AddHours(2.5)

        app_id = view.Appointment.Id
        StartDateNEW = view.Appointment.StartTime
        EndDateNEW = view.Appointment.EndTime

        ' The employee comes from the selected owner's data; a failed conversion is logged and
        ' leaves the number at 0.
        Dim user_data() As String = sql.user.LoadDataForUser(FormKalender.CalendarView1.SelectedOwner)
        Dim Mitarbeiter As Integer

        Try
            Mitarbeiter = Convert.ToInt16(user_data(0))
        Catch ex As Exception
            logfile.log("kalender.vb", ex.ToString())
        End Try

        sql.SQL.UpdateTermin(app_id, Mitarbeiter, StartDateNEW, EndDateNEW)

        enableUpdate()
    End Sub

    ''' <summary>
    ''' Baut die entsprechende Termin Descrition zusammen
    ''' </summary>
    ''' <param name="descrText">String der als Terminbeschriftung vorangestellt wird</param>
    Public Function createDecription(ByVal descrText As String, ByVal s As Integer, ByVal r As Integer) As String
        Dim stext As String
        Dim rtext As String

        ' Queries the database once for each text, so each call costs two lookups. The result
        ' joins the texts with HTML breaks, for example "Text<br/>Standort : Main<br/>Resource :
        ' Room 1".
        stext = sql.SQL.getStandortDescrFromIDX(s)
        rtext = sql.SQL.getResourceDescrFromIDX(r)

        Return descrText & "<br/>Standort : " & stext & "<br/>Resource : " & rtext

    End Function

    ''' <summary>
    ''' Baut die entsprechende Termin Descrition zusammen
    ''' </summary>
    ''' <param name="descrText">String der als Terminbeschriftung vorangestellt wird</param>
    Public Function createDecription(ByVal descrText As String, ByVal s As String, ByVal r As String) As String
        Dim stext As String = "---"
        Dim rtext As String = ""

        ' Both strings are converted to integers before the lookups; the "---" start value is
        ' replaced by the lookup result.
        stext = sql.SQL.getStandortDescrFromIDX(tools.tools.saveCastToInteger(s))
        rtext = sql.SQL.getResourceDescrFromIDX(tools.tools.saveCastToInteger(r))

        Return descrText & "<br/>Standort : " & stext & "<br/>Resource : " & rtext
    End Function


    ''' <summary>
    ''' Baut die entsprechende Termin Descrition zusammen
    ''' </summary>
    ''' <param name="descrText">String der als Terminbeschriftung vorangestellt wird</param>
    Public Function createDecription(ByVal descrText As String, ByVal s As String, ByVal r As String, standortTable(,) As String, resourceTable(,) As String) As String
        Dim stext As String = "---"
        Dim rtext As String = ""

        Try
            ' Uses tables loaded once per batch so that rows need no query each. Indexes are
            ' one-based, for example "3" reads standortTable(1, 2); zero, a negative value or an
            ' unparsable string shows "---", and an index past the table throws and is caught to
            ' "---" too.
            Dim idx As Integer = tools.tools.saveCastToInteger(s)

            If idx > 0 Then
                stext = standortTable(1, idx - 1)
            Else
                stext = "---"
            End If
        Catch ex As Exception
            stext = "---"
        End Try

        Try
            ' Resource texts come from row 4 of the table, with the same one-based index; any
            ' failure leaves the resource text empty.
            Dim idx As Integer = tools.tools.saveCastToInteger(r)
            If idx > 0 Then
                rtext = resourceTable(4, idx - 1)
            Else
                rtext = ""
            End If
        Catch ex As Exception
            rtext = ""
        End Try

        Return descrText & "<br/>Standort : " & stext & "<br/>Resource : " & rtext
    End Function


    ''' <summary>
    ''' Looks only in the model day of d, so the date must be the appointment's own day. The first
    ''' appointment with a matching Id is removed and the loop returns right away, since changing
    ''' the collection while the loop still reads it would break the enumeration.
    ''' </summary>
    Public Sub removeAppointmentView(index As Integer, d As Date)
        Dim x As DevComponents.Schedule.Model.Day = FormKalender.CalendarView1.CalendarModel.GetDay(d)

        For Each app As Appointment In x.Appointments
            If app.Id = index Then
                FormKalender.CalendarView1.CalendarModel.Appointments.Remove(app)
                FormKalender.CalendarView1.Refresh()
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Changes only the marker in the view; the stored category is left as it is.
    ''' </summary>
    Public Sub setAppointmentViewCategorie(index As Integer, d As Date, marker As String)
        Dim x As DevComponents.Schedule.Model.Day = FormKalender.CalendarView1.CalendarModel.GetDay(d)

        For Each app As Appointment In x.Appointments
            If app.Id = index Then
                app.TimeMarkedAs = marker
                Return
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fügt einen neuen Termin aus dem Selektierten Bereich hinzu
    ''' </summary>
    Public Sub neuerPatientenTermin(_bemerkung As String, _text As String, _mittarbeiter As Integer, _owner As String, _datum As Date, _enddate As Date, _standort As Integer, _resource As Integer, _patientIDX As Integer, _faktor As Double)
        ' Category 7 is CategoryNavy. The row is inserted first so its new IDX can become the
        ' appointment's Id.
        Dim category As Integer = 7
        Dim db_class As Integer
        Dim last_id As Integer

        db_class = ClassPatiententermin
        last_id = sql.SQL.InsertPatientenTermin(_mittarbeiter, _datum, _enddate, 0, "", _bemerkung, _text, db_class, _standort, _resource, _patientIDX, _faktor)
        Dim bschreibung As String = createDecription(_text, _standort, _resource)

        AddNewAppointment(_owner, category, last_id, _datum, _enddate, _bemerkung, bschreibung, _faktor)

    End Sub


    ' öffentlich allen Usern sichtbarer Freier Termin
    Public Sub neuerFreierTermin(_bemerkung As String, _text As String, _mittarbeiter As Integer, _owner As String, _datum As Date, _enddate As Date, _standort As Integer, _resource As Integer, _mehrfach As Boolean)
        ' A shared appointment becomes a Mehrfachtermin shown yellow; otherwise a free appointment
        ' shown green. The row is inserted first and its IDX becomes the Id; the view then scrolls
        ' to it.
        Dim category As Integer
        Dim db_class As Integer

        If (_mehrfach = False) Then
            db_class = ClassFreierTermin
            category = CategoryGreen
        Else
            db_class = ClassMehrfachtermin
            category = CategoryYellow
        End If

        Dim last_id As Integer = sql.SQL.InsertTermin(_mittarbeiter, _datum, _enddate, 0, "", _bemerkung, _text, db_class, _standort, _resource)

        Dim bschreibung As String = createDecription(_text, _standort, _resource)

        Dim app As Appointment = AddNewAppointment(_owner, category, last_id, _datum, _enddate, _bemerkung, bschreibung, 1.0)

        FormKalender.CalendarView1.EnsureVisible(app)
    End Sub

    ''' <summary>
    ''' Books a treatment into a prescription's appointment rows. The first row with an empty start
    ''' counts as an open slot and receives the chosen times. Without one, FormKeinFreierTermin
    ''' decides: cancel stops, overwrite takes the chosen row and removes its old view.
    ''' </summary>
    Public Sub neuerZugeordneterTermin(rezeptID As Integer, _mittarbeiter As Integer, _owner As String, _datum As Date, _enddate As Date, _standort As Integer, _resource As Integer)
        '' Wenn es einen freien Termin gibt, diesen überschreiben

        Dim termin() As String
        Dim free_idx As Integer
        Dim found As Boolean = False
        Dim termine(,) As String
        ' The HMVTyp value read here is later passed as the HMVType of the new appointment, so it
        ' selects the image and template.
        Dim s As String = "SELECT [HMVTyp] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " & rezeptID.ToString
        Dim faktor As String = sql.SQL.runSelectAtomicSql("Minezo", s)

        termine = sql.SQL.GetTermineFromHeilmittelIDX(sql.SQL.GetHeilmittelIDX(rezeptID))

        ' Stops at the first undated row; when none exists, termin still holds the last row read,
        ' or Nothing when there are no rows at all.
        For i = 0 To sql.SQL.getAnzahlDatensaetze(termine) - 1
            termin = sql.SQL.getDatensatz(termine, i)

            If termin(2) = "" Then
                found = True
                free_idx = tools.tools.saveCastToInteger(termin(0))
                Exit For
            End If
        Next

        If found = False Then
            FormKeinFreierTermin.termine = termine
            FormKeinFreierTermin.ShowDialog()

            If FormKeinFreierTermin.ButtonResult = FormKeinFreierTermin.EButtonResult.ButtonAbbrechen Then Return

            If FormKeinFreierTermin.ButtonResult = FormKeinFreierTermin.EButtonResult.ButtonUeberschreiben Then
                free_idx = FormKeinFreierTermin.resultIDX
                removeAppointmentView(free_idx, FormKeinFreierTermin.resultDate)
            End If

        End If

        ' Any failure below, including a termin that is Nothing, ends the booking without a
        ' message.
        Try
            Dim patient As Integer = Convert.ToInt32(termin(1))
            Dim rezept As Integer = _mittarbeiter

            sql.SQL.UpdateTermin(free_idx, rezept, _datum, _enddate, _standort, _resource)


            Dim bschreibung As String = createDecription("Patient: " & termin(6), _standort, _resource)
            ' The view shows the booking blue, and the stored category is then set to the plain
            ' assigned state so later loads give the same color.
            Dim a As Appointment = AddNewAppointment(_owner, CategoryBlue, free_idx, _datum, _enddate, "Behandlung", bschreibung, 1.0, faktor)
            sql.SQL.UpdateTerminKategorie(a.Id, ClassZugeordnet)

            FormKalender.CalendarView1.EnsureVisible(a)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Creates free appointments for the selected range. Without a selection the dialog starts
    ''' three days ahead at 05:00 and ends at 07:30. An assigned result goes to
    ''' neuerZugeordneterTermin; otherwise one free appointment is created for each target user
    ''' chosen in the dialog.
    ''' </summary>
    Private Sub ButtonItemNeuerTermin_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim user = FormKalender.CalendarView1.SelectedOwner
        Dim userArray() As String = sql.user.LoadDataForUser(user)

        If checkUserBerechtigung() = False Then Return

        Dim owner_mitarbeiter As Integer
        Try
            owner_mitarbeiter = Convert.ToInt16(userArray(0))
        Catch ex As Exception
            logfile.log("kalender.vb", ex.ToString())
        End Try

        Dim StartDateNEW As Date = Date.Today.AddDays(3).AddHours(5)
        Dim EndDateNEW As Date = StartDateNEW.AddHours(2.5)

        If (FormKalender.CalendarView1.DateSelectionStart.HasValue = True) Then
            If (FormKalender.CalendarView1.DateSelectionEnd.HasValue = True) Then

                StartDateNEW = FormKalender.CalendarView1.DateSelectionStart.Value
                EndDateNEW = FormKalender.CalendarView1.DateSelectionEnd.Value
            End If
        End If

        FormNeuerTermin.SetStartValues(StartDateNEW, EndDateNEW, "", "", owner_mitarbeiter, False, False, 0, 0, 0, 0, False, 0)
        FormNeuerTermin.SetMittarbeiter(userArray)
        FormNeuerTermin.ShowDialog()

        If (FormNeuerTermin._canceled = True) Then Return

        If (FormNeuerTermin._zugeordnet = True) Then
            neuerZugeordneterTermin(FormNeuerTermin._rezept, FormNeuerTermin._mittarbeiter,
                FormKalender.CalendarView1.SelectedOwner,
                FormNeuerTermin._datum, FormNeuerTermin._enddate, FormNeuerTermin._standort, FormNeuerTermin._resource)

            Return
        End If

        Dim einzeltermin As Boolean

        ' One target user gives a plain free appointment (green); several give a Mehrfachtermin
        ' (yellow) for each user.
        If _terminForUsers.Length = 1 Then
            einzeltermin = False
        Else
            einzeltermin = True
        End If

        Dim bschreibung As String = createDecription(FormNeuerTermin._bemerkung, FormNeuerTermin._standort, FormNeuerTermin._resource)

        For i = 0 To _terminForUsers.Length - 1
            neuerFreierTermin(FormNeuerTermin._termin, FormNeuerTermin._bemerkung,
                     _terminForUsers(i).ID, _terminForUsers(i).Owner, FormNeuerTermin._datum, FormNeuerTermin._enddate,
                     FormNeuerTermin._standort, FormNeuerTermin._resource, einzeltermin)
        Next

    End Sub

    ''' <summary>
    ''' Marks the selected range as absent: the row is stored with ClassAbwesend and location and
    ''' resource 0, and shown red. Without a full selection both dates keep their default minimum
    ''' value.
    ''' </summary>
    Private Sub ButtonItemAbwesend_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim userArray() As String = sql.user.LoadDataForUser(FormKalender.CalendarView1.SelectedOwner)
        Dim owner_mitarbeiter As Integer

        If checkUserBerechtigung() = False Then Return

        Try
            owner_mitarbeiter = Convert.ToInt16(userArray(0))
        Catch ex As Exception
            logfile.log("kalender.vb", ex.ToString())
        End Try

        Dim StartDate, EndDate As Date

        If (FormKalender.CalendarView1.DateSelectionStart.HasValue = True) Then
            If (FormKalender.CalendarView1.DateSelectionEnd.HasValue = True) Then

                StartDate = FormKalender.CalendarView1.DateSelectionStart.Value
                EndDate = FormKalender.CalendarView1.DateSelectionEnd.Value
            End If
        End If

        Dim subject As String = "Abwesend"
        Dim description As String = ""
        Dim last_id = sql.SQL.InsertTermin(owner_mitarbeiter, StartDate, EndDate, 0, "", subject, description, ClassAbwesend, 0, 0)
        Dim a As Appointment = AddNewAppointment(FormKalender.CalendarView1.SelectedOwner, CategoryRed, last_id, StartDate, EndDate, subject, description, 1.0)
        FormKalender.CalendarView1.EnsureVisible(a)
    End Sub

    ''' <summary>
    ''' Copies a source appointment to new times. Texts come from the stored row, a new row is
    ''' inserted with the given stored class, and a view with the given color is added; the new IDX
    ''' is returned.
    ''' </summary>
    Function freierFolgetermin(appointment As Appointment, nextStartDate As Date, nextEndDate As Date, app_cat As Integer, db_class As Integer) As Integer

        Dim a() = sql.SQL.GetTerminFromIDX(appointment.Id)
        Dim owner As String = appointment.OwnerKey
        Dim ownerArray() As String = sql.user.LoadDataForUser(owner)
        Dim owner_mitarbeiter As Integer = tools.tools.saveCastToInteger(ownerArray(0))

        Dim patient As Integer = tools.tools.saveCastToInteger(a(ClassZugeordnetOhneZeitangabe))
        Dim standort As Integer = tools.tools.saveCastToInteger(a(13))
        Dim n As Integer

        Dim bemerkung As String = a(9)
        Dim text As String = appointment.Subject
        Dim description As String = appointment.Description
        Dim userInput As String = a(ClassFreierTerminWahrgenommen)

        n = sql.SQL.InsertTermin(owner_mitarbeiter, nextStartDate, nextEndDate, 0, "", bemerkung, userInput, db_class, patient, standort)
        Dim app As Appointment = AddNewAppointment(owner, app_cat, n, nextStartDate, nextEndDate, text, description, 1.0)

        FormKalender.CalendarView1.EnsureVisible(app)

        Return n
    End Function

    ''' <summary>
    ''' Like freierFolgetermin, but for patient rows: the resource (index 8) and the faktor (index
    ''' 15) are copied into the new row and the view's suffix.
    ''' </summary>
    Function patientenFolgetermin(appointment As Appointment, nextStartDate As Date, nextEndDate As Date, app_cat As Integer, db_class As Integer) As Integer
        Dim a() = sql.SQL.GetTerminFromIDX(appointment.Id)
        Dim owner As String = appointment.OwnerKey
        Dim ownerArray() As String = sql.user.LoadDataForUser(owner)
        Dim owner_mitarbeiter As Integer = tools.tools.saveCastToInteger(ownerArray(0))

        Dim patient As Integer = tools.tools.saveCastToInteger(a(ClassZugeordnetOhneZeitangabe))
        Dim standort As Integer = tools.tools.saveCastToInteger(a(13))
        Dim resource As Integer = tools.tools.saveCastToInteger(a(8))
        Dim n As Integer

        Dim bemerkung As String = a(9)
        Dim text As String = appointment.Subject
        Dim description As String = appointment.Description
        Dim userInput As String = a(ClassFreierTerminWahrgenommen)
        Dim faktor As Double = tools.tools.saveCastToDouble(a(15))

        n = sql.SQL.InsertPatientenTermin(owner_mitarbeiter, nextStartDate, nextEndDate, 0, "", bemerkung, userInput, db_class, patient, standort, resource, faktor)
        Dim app As Appointment = AddNewAppointment(owner, app_cat, n, nextStartDate, nextEndDate, text, description, faktor)

        FormKalender.CalendarView1.EnsureVisible(app)

        Return n

    End Function

    ''' <summary>
    ''' Creates the next treatment for the same prescription through insertBehandlungsTermin. A
    ''' return of 0 means no further slot could be booked; then no view is added and the caller
    ''' decides what to do.
    ''' </summary>
    Function behandlungFolgetermin(appointment As Appointment, nextStartDate As Date, nextEndDate As Date) As Integer
        Dim n As Integer

        Dim a() = sql.SQL.GetTerminFromIDX(appointment.Id)
        Dim faktor As Integer = tools.tools.saveCastToInteger(a(4))
        Dim term_id As Integer = tools.tools.saveCastToInteger(a(1))
        Dim patient As Integer = tools.tools.saveCastToInteger(a(ClassZugeordnetOhneZeitangabe))
        Dim standort As Integer = tools.tools.saveCastToInteger(a(13))

        Dim bemerkung As String = a(9)
        Dim userInput As String = a(ClassFreierTerminWahrgenommen)

        Dim owner As String = appointment.OwnerKey
        Dim ownerArray() As String = sql.user.LoadDataForUser(owner)
        Dim owner_mitarbeiter As Integer = tools.tools.saveCastToInteger(ownerArray(0))

        Dim rezept As Integer = tools.tools.saveCastToInteger(a(4))  ' rezeptID wird bei Behandlung auch hier abgelegt
        Dim text As String = appointment.Subject
        Dim description As String = appointment.Description

        n = sql.SQL.insertBehandlungsTermin(rezept, term_id, nextStartDate, nextEndDate, patient, standort)

        If n = 0 Then
            Return n
        End If

        Dim app As Appointment = AddNewAppointment(owner, CategoryBlue, n, nextStartDate, nextEndDate, text, description, 1.0)
        FormKalender.CalendarView1.EnsureVisible(app)

        Return n
    End Function

    ''' <summary>
    ''' Creates a follow-up appointment at an offset chosen by the button's Tag. "anschluss" starts
    ''' right at the end with the same length, so 10:00 to 10:45 gives 10:45 to 11:30; "morgen" adds
    ''' 24 hours, "naechstewoche" 7 days, "zweiwochen" 14 days, and "wiederholen" repeats weekly.
    ''' The view's color decides which copy function runs.
    ''' </summary>
    Private Sub ButtonItemFolgeTermin_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)
        Dim folgetermin As String = TryCast(bi.Tag, String)

        Dim nextStartDate, nextEndDate As Date
        Dim wiederholen As Boolean = False

        If Not checkUserBerechtigung() Then Return
        If view Is Nothing Then Return

        Dim TS = view.Appointment.StartTime
        Dim TE = view.Appointment.EndTime

        If (folgetermin = "anschluss") Then
            Dim d_diff As TimeSpan = TE - TS
            nextStartDate = TE
            nextEndDate = TE + d_diff
        ElseIf (folgetermin = "morgen") Then
            nextStartDate = TS.AddHours(24)
            nextEndDate = TE.AddHours(24)
        ElseIf (folgetermin = "naechstewoche") Then
            nextStartDate = TS.AddHours(24 * 7)
            nextEndDate = TE.AddHours(24 * 7)
        ElseIf (folgetermin = "zweiwochen") Then
            nextStartDate = TS.AddHours(24 * 7 * 2)
            nextEndDate = TE.AddHours(24 * 7 * 2)
        ElseIf (folgetermin = "wiederholen") Then
            nextStartDate = TS.AddHours(24 * 7)
            nextEndDate = TE.AddHours(24 * 7)
            wiederholen = True
        End If

        Dim result() As String
        Dim user_data() As String = sql.user.LoadDataForUser(view.Appointment.OwnerKey)
        Dim Mitarbeiter As Integer = tools.tools.saveCastToInteger(user_data(0))

        result = sql.SQL.GetTerminFromIDX(view.Appointment.Id)

        ' A missing row means the appointment was removed elsewhere, so the view entry is dropped
        ' and nothing is copied.
        If result(0) Is Nothing Then
            UserMessage("Dieser Termin scheint in der Datenbank nicht " & vbCrLf & "mehr vorhanden zu sein." & vbCrLf & vbCrLf & "Der Termin wird aus der Ansicht entfernt!", "Hinweis")
            removeAppointmentView(view.Appointment.Id, TS)
            Return
        End If

        Dim patient As Integer = tools.tools.saveCastToInteger(result(ClassZugeordnetOhneZeitangabe))
        Dim standort As Integer = tools.tools.saveCastToInteger(result(13))
        Dim userinput As String = result(ClassFreierTerminWahrgenommen)

        ' Blue marks a treatment, which is booked against its prescription; other colors copy the
        ' appointment as the same kind.
        If (view.Appointment.CategoryColor = Appointment.CategoryBlue) Then
            If (wiederholen = False) Then
                Dim t As Integer = behandlungFolgetermin(view.Appointment, nextStartDate, nextEndDate)
                If (t = 0) Then
                    If (UserMessageYesNo("Für diese Verordnung konnte kein weiterer freier" & vbCrLf & "Termin gefunden werden!" & vbCrLf & vbCrLf & "Soll der Termin als freier Termin eingetragen werden ?", "Hinweis") = False) Then
                        Return
                    End If
                    ' When the prescription has no slot left and the user agrees, the follow-up is
                    ' stored as a free row using the source row's texts.
                    t = sql.SQL.InsertTermin(Mitarbeiter, nextStartDate, nextEndDate, 0, "", result(6), userinput, ClassFreierTermin, patient, standort)
                End If

            Else
                Dim i As Integer = 0

                ' Books one treatment per week until the prescription has no slot left; for
                ' example three successful bookings end with the message that 3 appointments were
                ' entered.
                While (behandlungFolgetermin(view.Appointment, nextStartDate, nextEndDate) <> 0)
                    i += 1
                    nextStartDate = nextStartDate.AddHours(24 * 7)
                    nextEndDate = nextEndDate.AddHours(24 * 7)
                End While
                UserMessage("Es wurden " & i.ToString() & " Termine eingetragen", "Hinweis")
            End If

        Else
            If (view.Appointment.CategoryColor = Appointment.CategoryPurple) Then
                freierFolgetermin(view.Appointment, nextStartDate, nextEndDate, CategoryPurple, ClassTelefontermin)
            End If
            If (view.Appointment.CategoryColor = Appointment.CategoryYellow) Then
                freierFolgetermin(view.Appointment, nextStartDate, nextEndDate, CategoryYellow, ClassMehrfachtermin)
            End If
            If (view.Appointment.CategoryColor = Appointment.CategoryGreen) Then
                freierFolgetermin(view.Appointment, nextStartDate, nextEndDate, CategoryGreen, ClassFreierTermin)
            End If
            If (view.Appointment.CategoryColor = Appointment.CategoryRed) Then
                freierFolgetermin(view.Appointment, nextStartDate, nextEndDate, CategoryRed, ClassAbwesend)
            End If

            If (view.Appointment.CategoryColor = "NavyColor") Then
                patientenFolgetermin(view.Appointment, nextStartDate, nextEndDate, CategoryNavy, ClassPatiententermin)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Hands the appointment's IDX and the appointment itself to the faktor dialog, which makes the
    ''' change.
    ''' </summary>
    Private Sub ButtonItemFaktorChange_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If view Is Nothing Then Return

        Dim app_id As Integer = view.Appointment.Id

        Dim f As New FormFaktorAendern
        f.IDX = app_id
        f.appointmentItem = view.Appointment
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Edits an appointment with the dialog for its stored category. The query returns seven
    ''' columns in the listed order, so termin_data(3, 0) is the category and termin_data(6, 0) the
    ''' subject. Patient rows use the patient dialog; all others use the general dialog, which may
    ''' also turn a phone appointment into a booked treatment.
    ''' </summary>
    Private Sub ButtonItemAendern_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If Not checkUserBerechtigung() Then Return
        If view Is Nothing Then Return

        Dim term_id As Integer = view.Appointment.Id

        Dim StartDate As Date = view.Appointment.StartTime
        Dim EndDate As Date = view.Appointment.EndTime

        Dim user_data() As String = sql.user.LoadDataForUser(view.Appointment.OwnerKey)

        ' Direktive geändert, so dass gleich nach .Id und .Bemerkung gesucht wird
        ' zudem wird sofort .Bemerkung als eingegebener Text ausgewertet.

        Dim s As String = "SELECT[Text],[Standort],[Resource],[Kategorie],[Bemerkung],[Patient],[Subject] FROM [DALDEMEX].[dbo].[Termin] where IDX = " & term_id.ToString
        Dim termin_data(,) As String = sql.SQL.runSelectMultiColSql("Minezo", s, 7)
        Dim text As String = termin_data(6, 0)
        Dim bemerkung As String = view.Appointment.Description

        Dim Mitarbeiter As Integer
        Try
            Mitarbeiter = Convert.ToInt32(user_data(0))
        Catch ex As Exception

        End Try

        Dim kategorie As Integer

        kategorie = tools.tools.saveCastToInteger(termin_data(3, 0))

        If (kategorie = ClassPatiententermin) Then
            Dim text_ As String = termin_data(6, 0)
            Dim _patient As Integer = tools.tools.saveCastToInteger(termin_data(5, 0))
            Dim bemerkung_ As String = termin_data(0, 0)

            FormPatiententermin.SetStartValues(StartDate, EndDate, text, bemerkung_, Mitarbeiter, False, False, 0, 0, False)
            FormPatiententermin.setPatient(text_, _patient)

            FormPatiententermin.ShowDialog()

            If Not FormPatiententermin._button_ok_pressed Then
                Return
            End If

            Dim text_neu As String = FormPatiententermin._termin
            Dim description_neu As String = FormPatiententermin._bemerkung
            Dim resource As Integer = FormPatiententermin._resource
            Dim standort As Integer = FormPatiententermin._standort
            Dim datum As Date = FormPatiententermin._datum
            Dim enddatum As Date = FormPatiententermin._enddate

            Dim bschreibung As String

            ' TerminView Subject ändern 
            view.Appointment.Subject = text_neu

            ' DB schreiben
            sql.SQL.UpdateTermin(view.Appointment.Id, datum, enddatum)
            ' View neu anordnen, also wenn Startdatum anders startzeit ändert und damit Position des Termins
            view.Appointment.MoveTo(datum)
            bschreibung = createDecription(description_neu, standort, resource)
            view.Appointment.Description = bschreibung

            sql.SQL.UpdateTerminDescription(view.Appointment.Id, FormPatiententermin._termin, FormPatiententermin._bemerkung)
            sql.SQL.UpdateTerminResource(view.Appointment.Id, resource)
            sql.SQL.UpdateTerminStandort(view.Appointment.Id, standort)
            sql.SQL.UpdateTerminPatientID(view.Appointment.Id, _patient)

        Else
            FormNeuerTermin.SetStartValues(StartDate, EndDate, text, termin_data(0, 0), Mitarbeiter, False, False, 0, 0, tools.tools.saveCastToInteger(termin_data(1, 0)), tools.tools.saveCastToInteger(termin_data(2, 0)), True, kategorie)
            FormNeuerTermin.SetMittarbeiter(user_data)
            FormNeuerTermin.ShowDialog()

            If FormNeuerTermin._canceled Then
                Return
            End If

            Dim standort As Integer

            Dim bschreibung As String

            If (FormNeuerTermin._zugeordnet = True) Then
                ' A phone appointment turned into a treatment is removed and the treatment takes
                ' the first open slot of the chosen prescription.
                If (kategorie = ClassTelefontermin) Or (kategorie = ClassTelefonterminNichtWahrgenommen) Or (kategorie = ClassTelefonterminWahrgenommen) Then
                    ' umgewandelter freier Termin
                    ' Neuanlage Behandlung, gelöschte Termin aus eigenem Kalender

                    Dim termine(,) As String
                    Dim termin() As String
                    Dim free_idx As Integer


                    termine = sql.SQL.GetTermineFromHeilmittelIDX(sql.SQL.GetHeilmittelIDX(FormNeuerTermin._rezept))

                    For i = 0 To sql.SQL.getAnzahlDatensaetze(termine) - 1
                        termin = sql.SQL.getDatensatz(termine, i)
                        If termin(2) = "" Then
                            Exit For
                        End If
                        ' Clearing here means only a matching row is left once the loop ends.
                        termin = Nothing
                    Next

                    ' With no undated row termin is Nothing: the exception ends the Try before
                    ' anything is removed or booked.
                    Try
                        free_idx = Convert.ToInt32(termin(0))
                        sql.SQL.RemoveTermin(term_id)
                        FormKalender.CalendarView1.CalendarModel.Appointments.Remove(view.Appointment)
                        Dim patient As Integer = Convert.ToInt32(termin(1))

                        Dim rezept As Integer = FormNeuerTermin._mittarbeiter

                        Dim resource As Integer = FormNeuerTermin._resource
                        standort = FormNeuerTermin._standort

                        sql.SQL.UpdateTermin(free_idx, rezept, FormNeuerTermin._datum, FormNeuerTermin._enddate, standort, resource)
                        ' view soll weg sein, dafür wird die gefundene appointmentview genutzt

                        bschreibung = createDecription("Patient: " & termin(6), standort, resource)

                        Dim a As Appointment = AddNewAppointment(FormKalender.CalendarView1.SelectedOwner, 2, free_idx, FormNeuerTermin._datum, FormNeuerTermin._enddate, "Behandlung", bschreibung, 1.0)
                        FormKalender.CalendarView1.EnsureVisible(a)
                        view.Appointment.CategoryColor = ClassZugeordnetWahrgenommen
                    Catch ex As Exception

                    End Try

                Else
                    ' gleichbleibend falls reine andere verordnung
                    Dim resource As Integer = FormNeuerTermin._resource
                    standort = FormNeuerTermin._standort

                    ' For a row that stays assigned, only the description, location and resource
                    ' change; the patient text comes from the Bemerkung column.
                    bschreibung = createDecription("Patient: " & termin_data(4, 0), standort, resource)
                    view.Appointment.Description = bschreibung
                    sql.SQL.UpdateTerminDescription(view.Appointment.Id, FormNeuerTermin._termin, FormNeuerTermin._bemerkung)
                    sql.SQL.UpdateTerminResource(view.Appointment.Id, resource)
                    sql.SQL.UpdateTerminStandort(view.Appointment.Id, standort)
                End If
            Else
                ' A plain appointment gets the dialog's subject, times, description, location and
                ' resource, written to both the view and the row.
                view.Appointment.Subject = FormNeuerTermin._termin
                Dim description As String = FormNeuerTermin._bemerkung
                Dim resource As Integer = FormNeuerTermin._resource
                standort = FormNeuerTermin._standort

                Dim startDatum As Date = FormNeuerTermin._datum
                Dim enddate_ As Date = FormNeuerTermin._enddate

                sql.SQL.UpdateTermin(view.Appointment.Id, startDatum, enddate_)

                view.Appointment.MoveTo(startDatum)
                bschreibung = createDecription(description, standort, resource)
                view.Appointment.Description = bschreibung
                sql.SQL.UpdateTerminDescription(view.Appointment.Id, FormNeuerTermin._termin, FormNeuerTermin._bemerkung)
                sql.SQL.UpdateTerminResource(view.Appointment.Id, resource)
                sql.SQL.UpdateTerminStandort(view.Appointment.Id, standort)
            End If

        End If
        FormKalender.CalendarView1.Refresh()
    End Sub

    ''' <summary>
    ''' Moves the stored category to its Wahrgenommen variant, for example 3 or 11 become 10 and 20
    ''' or 22 become 21. Other categories keep their value, yet the marker still changes.
    ''' </summary>
    Private Sub ButtonItemWahrgenommen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If Not checkUserBerechtigung() Then Return
        If view Is Nothing Then Return

        Dim newCategory As Integer
        Dim kategorie As Integer = sql.SQL.GetTerminKategorie(view.Appointment.Id)

        Select Case kategorie
            Case ClassTelefontermin, ClassTelefonterminNichtWahrgenommen
                newCategory = ClassTelefonterminWahrgenommen
            Case ClassZugeordnetNichtWahrgenommen, ClassZugeordnet
                newCategory = ClassZugeordnetWahrgenommen
            Case ClassFreierTermin, ClassFreierTerminNichtWahrgenommen
                newCategory = ClassFreierTerminWahrgenommen
            Case ClassPatiententermin, ClassPatiententerminNichtWahrgenommen
                newCategory = ClassPatiententerminWahrgenommen
            Case Else
                newCategory = kategorie
        End Select

        sql.SQL.UpdateTerminKategorie(view.Appointment.Id, newCategory)

        view.Appointment.TimeMarkedAs = TimeMarkerWahrgenommen
        FormKalender.CalendarView1.Refresh()
    End Sub

    ''' <summary>
    ''' Mirrors ButtonItemWahrgenommen_Click: 3 or 10 become 11, 20 or 21 become 22, and others keep
    ''' their value while the marker changes.
    ''' </summary>
    Private Sub ButtonItemNichtWahrgenommen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If Not checkUserBerechtigung() Then Return
        If view Is Nothing Then Return
        Dim newCategory As Integer
        Dim kategorie As Integer = sql.SQL.GetTerminKategorie(view.Appointment.Id)

        Select Case kategorie
            Case ClassTelefontermin, ClassTelefonterminWahrgenommen
                newCategory = ClassTelefonterminNichtWahrgenommen
            Case ClassZugeordnetWahrgenommen, ClassZugeordnet
                newCategory = ClassZugeordnetNichtWahrgenommen
            Case ClassFreierTermin, ClassFreierTerminWahrgenommen
                newCategory = ClassFreierTerminNichtWahrgenommen
            Case ClassPatiententermin, ClassPatiententerminWahrgenommen
                newCategory = ClassPatiententerminNichtWahrgenommen
            Case Else
                newCategory = kategorie
        End Select

        sql.SQL.UpdateTerminKategorie(view.Appointment.Id, newCategory)

        view.Appointment.TimeMarkedAs = TimeMarkerNichtWahrgenommen
        FormKalender.CalendarView1.Refresh()

    End Sub

    Private Sub ButtonItemReset_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If Not checkUserBerechtigung() Then Return

        If view Is Nothing Then Return

        ' Each marked state goes back to its base state; other categories keep their value.
        Dim newCategory As Integer = sql.SQL.GetTerminKategorie(view.Appointment.Id)
        ' Select Case has no fall-through, so the empty cases keep their value; for example 21
        ' becomes 20 and 5 stays 5.
        Select Case newCategory
            Case ClassZugeordnetNichtWahrgenommen
                newCategory = ClassZugeordnet
            Case ClassZugeordnetWahrgenommen
                newCategory = ClassZugeordnet
            Case ClassFreierTerminNichtWahrgenommen
                newCategory = ClassFreierTermin
            Case ClassFreierTerminWahrgenommen
                newCategory = ClassFreierTermin
            Case ClassMehrfachtermin
            Case ClassZugeordnet
            Case ClassTelefontermin
            Case ClassTelefonterminWahrgenommen
                newCategory = ClassTelefontermin
            Case ClassTelefonterminNichtWahrgenommen
                newCategory = ClassTelefontermin
            Case ClassFreierTermin
            Case ClassAbwesend
            Case ClassZugeordnetOhneZeitangabe
            Case ClassPatiententermin
            Case ClassPatiententerminWahrgenommen
                newCategory = ClassPatiententermin
            Case ClassPatiententerminNichtWahrgenommen
                newCategory = ClassPatiententermin

        End Select

        sql.SQL.UpdateTerminKategorie(view.Appointment.Id, newCategory)

        view.Appointment.TimeMarkedAs = TimeMarkerReset
        FormKalender.CalendarView1.Refresh()

    End Sub

    Private Sub ButtonItemTerminLoeschen_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If Not checkUserBerechtigung() Then Return

        If view Is Nothing Then Return

        Dim termin_id As Integer = view.Appointment.Id

        ' The appointment leaves the view before the row is changed; its subject can still be read
        ' afterwards.
        FormKalender.CalendarView1.CalendarModel.Appointments.Remove(view.Appointment)

        ' A treatment (subject "Behandlung" with its faktor) is kept, cleared and set back to
        ' category 6, so its prescription slot stays. Any other row is deleted.
        If view.Appointment.Subject.StartsWith("Behandlung (Faktor:") Then
            sql.SQL.ClearTermin(termin_id)
            sql.SQL.UpdateTerminKategorie(termin_id, TypeNothing + 6)
        Else
            sql.SQL.RemoveTermin(termin_id)
        End If
    End Sub

    ''' <summary>
    ''' Moves an all-day item to the working start time from the settings, which must be
    ''' "hours:minutes", and gives it 30 minutes. For example "07:30" gives 07:30 to 08:00 on the
    ''' same day. The old view is removed, a blue one is added, and the stored category is set to
    ''' the plain assigned state.
    ''' </summary>
    Private Sub ButtonItemAllDayMove_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim view As AppointmentView = TryCast(TryCast(sender, ButtonItem).Tag, AppointmentView)
        Dim termin_id As Integer

        If Not checkUserBerechtigung() Then Return
        If view Is Nothing Then Return

        termin_id = view.Appointment.Id

        Dim dstart = view.Appointment.StartTime.Date
        Dim owner As String = view.Appointment.OwnerKey
        Dim kategorie As Integer = 2
        Dim bemerkung As String = view.Appointment.Description
        Dim text As String = view.Appointment.Subject

        Dim d_zeit() As String =
            My.Settings.KalenderWorkTimeStart.Split(":")
        Dim d_ts As New TimeSpan(tools.tools.saveCastToInteger(d_zeit(0)), tools.tools.saveCastToInteger(d_zeit(1)), 0)
        Dim ds As Date = dstart + d_ts
        Dim de As Date = ds + New TimeSpan(0, 30, 0)

        removeAppointmentView(termin_id, dstart)
        sql.SQL.UpdateTermin(termin_id, ds, de)
        Dim a As Appointment = AddNewAppointment(owner, kategorie, termin_id, ds, de, text, bemerkung, 1.0)
        a.TimeMarkedAs = TimeMarkerReset
        FormKalender.CalendarView1.EnsureVisible(a)
        ChangeAppointmentKategorie(termin_id, ClassZugeordnet, TimeMarkerReset)
    End Sub

    ''' <summary>
    ''' Moves an appointment to a new day while keeping its start time and length. For example 10:15
    ''' to 11:00 moved to another day stays 10:15 to 11:00 there. The stored category is then set to
    ''' the plain assigned state.
    ''' </summary>
    Private Sub ButtonItemTerminVerschieben_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)

        If Not checkUserBerechtigung() Then Return

        If view Is Nothing Then Return

        Dim term_id As Integer = view.Appointment.Id

        FormTerminVerschieben.ShowDialog()

        'vom dialog kommen datum und zeit

        If (FormTerminVerschieben._button_ok_pressed = True) Then

            Dim NewDate As String = FormTerminVerschieben._datumNeu.ToShortDateString()
            Dim _startzeit As String = view.Appointment.StartTime.ToShortTimeString()

            ' Joining the short date and short time strings and parsing them back relies on the
            ' current culture reading its own formats.
            Dim newStartDateTime As Date = Date.Parse(NewDate & " " & _startzeit)
            Dim terminDauer As TimeSpan = view.Appointment.EndTime - view.Appointment.StartTime
            Dim newEndDateTime As Date = newStartDateTime.Add(terminDauer)

            view.Appointment.MoveTo(newStartDateTime)

            sql.SQL.UpdateTermin(term_id, newStartDateTime, newEndDateTime)
            sql.SQL.UpdateTerminKategorie(term_id, ClassZugeordnet)

            FormKalender.CalendarView1.EnsureVisible(view.Appointment)

        End If

    End Sub

    ''' <summary>
    ''' Same default range as ButtonItemNeuerTermin_Click; a confirmed dialog stores a phone row and
    ''' shows it purple with the dialog's subject.
    ''' </summary>
    Private Sub ButtonItemTelefontermin_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim user = FormKalender.CalendarView1.SelectedOwner
        Dim userArray() As String = sql.user.LoadDataForUser(user)
        Dim owner_mitarbeiter As Integer

        If checkUserBerechtigung() = False Then Return
        Try
            owner_mitarbeiter = Convert.ToInt16(userArray(0))
        Catch ex As Exception
            logfile.log("kalender.vb", ex.ToString())
        End Try

        Dim StartDateNEW As Date = Date.Today.AddDays(3).AddHours(5)
        Dim EndDateNEW As Date = StartDateNEW.AddHours(2.5)

        If (FormKalender.CalendarView1.DateSelectionStart.HasValue = True) Then
            If (FormKalender.CalendarView1.DateSelectionEnd.HasValue = True) Then

                StartDateNEW = FormKalender.CalendarView1.DateSelectionStart.Value
                EndDateNEW = FormKalender.CalendarView1.DateSelectionEnd.Value
            End If
        End If

        FormTelefontermin.SetStartValues(StartDateNEW, EndDateNEW, "", "", owner_mitarbeiter, False, False, 0, 0, False)
        FormTelefontermin.ShowDialog()

        If (FormTelefontermin._button_ok_pressed = True) Then

            Dim category As Integer = CategoryPurple
            Dim descr_category As Integer = ClassTelefontermin
            Dim last_id As Integer = sql.SQL.InsertTermin(FormTelefontermin._mittarbeiter, FormTelefontermin._datum,
                                                       FormTelefontermin._enddate, 0, "", FormTelefontermin._termin,
                                                       FormTelefontermin._bemerkung, descr_category, FormTelefontermin._standort, FormTelefontermin._resource)

            Dim bschreibung As String = createDecription(FormTelefontermin._bemerkung, FormTelefontermin._standort, FormTelefontermin._resource)

            Dim app As Appointment = AddNewAppointment(user, category, last_id, FormTelefontermin._datum, FormTelefontermin._enddate, FormTelefontermin._termin, bschreibung, 1.0)
            FormKalender.CalendarView1.EnsureVisible(app)
        End If
    End Sub

    ''' <summary>
    ''' Same default range; a confirmed dialog stores a patient row with faktor 1.0 and shows it
    ''' navy.
    ''' </summary>
    Private Sub ButtonItemPatiententermin_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim user = FormKalender.CalendarView1.SelectedOwner
        Dim userArray() As String = sql.user.LoadDataForUser(user)
        Dim owner_mitarbeiter As Integer

        If checkUserBerechtigung() = False Then Return
        Try
            owner_mitarbeiter = Convert.ToInt16(userArray(0))
        Catch ex As Exception
            logfile.log("kalender.vb", ex.ToString())
        End Try

        Dim StartDateNEW As Date = Date.Today.AddDays(3).AddHours(5)
        Dim EndDateNEW As Date = StartDateNEW.AddHours(2.5)

        If (FormKalender.CalendarView1.DateSelectionStart.HasValue = True) Then
            If (FormKalender.CalendarView1.DateSelectionEnd.HasValue = True) Then

                StartDateNEW = FormKalender.CalendarView1.DateSelectionStart.Value
                EndDateNEW = FormKalender.CalendarView1.DateSelectionEnd.Value
            End If
        End If

        FormPatiententermin.SetStartValues(StartDateNEW, EndDateNEW, "", "", owner_mitarbeiter, False, False, 0, 0, False)
        FormPatiententermin.ShowDialog()

        If (FormPatiententermin._button_ok_pressed = True) Then
            Dim category As Integer = CategoryNavy
            Dim descr_category As Integer = ClassPatiententermin
            Dim last_id As Integer = sql.SQL.InsertPatientenTermin(FormPatiententermin._mittarbeiter, FormPatiententermin._datum,
                                                       FormPatiententermin._enddate, 0, "", FormPatiententermin._termin,
                                                       FormPatiententermin._bemerkung, descr_category, FormPatiententermin._standort, FormPatiententermin._resource,
                                                       FormPatiententermin._patient, 1.0)
            Dim bschreibung As String = createDecription(FormPatiententermin._bemerkung, FormPatiententermin._standort, FormPatiententermin._resource)

            Dim app As Appointment = AddNewAppointment(user, category, last_id, FormPatiententermin._datum, FormPatiententermin._enddate, FormPatiententermin._termin, bschreibung, 1.0)

            FormKalender.CalendarView1.EnsureVisible(app)
        End If
    End Sub

    ''' <summary>
    ''' Opens patient data, the patient file or the prescription for the appointment, chosen by the
    ''' button's Tag. The patient number is read before the view is checked.
    ''' </summary>
    Private Sub ButtonItemGeheZu_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim bi As ButtonItem = TryCast(sender, ButtonItem)
        Dim view As AppointmentView = TryCast(bi.Parent.Tag, AppointmentView)
        Dim ziel As String = TryCast(bi.Tag, String)
        Dim termin_id As Integer = view.Appointment.Id

        Dim s As String = "SELECT [Patient] FROM [DALDEMEX].[dbo].[Termin] where IDX = " & termin_id.ToString
        Dim patient_idx As String = sql.SQL.runSelectAtomicSql("Minezo", s)

        If view Is Nothing Then Return

        If (ziel = "stammdaten") Then
            FormPatienten.presetGrid(tools.tools.saveCastToInteger(patient_idx))
            mainForm.openMdiChildForm(FormPatienten)
        ElseIf (ziel = "patientenakte") Then
            FormPKartei.Patient_IDX = tools.tools.saveCastToInteger(patient_idx)
            mainForm.openMdiChildForm(FormPKartei)
        ElseIf (ziel = "verordnung") Then
            ' neuerdings (ab v1.97) springt er direkt in die zugeordnete Verordnung 
            s = "SELECT [Behandlung_IDX] FROM [DALDEMEX].[dbo].[Termin] where IDX = " & termin_id.ToString
            Dim rz_idx As String = sql.SQL.runSelectAtomicSql("Minezo", s)

            ' erst die Behandlung von der der Termin stammt
            ' dann die Verordnung von der Behandlung
            s = "SELECT [Behandlung_IDX] FROM [DALDEMEX].[dbo].[Heilmittel] where IDX = " & tools.tools.saveCastToInteger(rz_idx).ToString
            Dim v_idx As String = sql.SQL.runSelectAtomicSql("Minezo", s)

            HMVSql.showVerordnung(tools.tools.saveCastToInteger(v_idx))

        End If
    End Sub

    ''' <summary>
    ''' Sets a stored category and marker for an appointment found by IDX. The stored date picks the
    ''' model day, and the row is updated only when that day holds the appointment. A date that does
    ''' not parse ends in the Catch, which sends the raw value as XML to the log and a debug mail
    ''' when SendDebugMail is set.
    ''' </summary>
    Public Sub ChangeAppointmentKategorie(index As Integer, c As Integer, timeMarker As String)
        Dim s As String

        s = "SELECT [Datum] FROM [DALDEMEX].[dbo].[Termin] Where IDX = " & index.ToString
        Dim x As String = sql.SQL.runSelectAtomicSql("Minezo", s)

        Try
            Dim d As Date = Date.Parse(x)
            Dim tv As DevComponents.Schedule.Model.Day = FormKalender.CalendarView1.CalendarModel.GetDay(d)

            For Each app As Appointment In tv.Appointments
                If (app.Id = index) Then
                    sql.SQL.UpdateTerminKategorie(index, c)
                    app.TimeMarkedAs = timeMarker
                    FormKalender.CalendarView1.Refresh()
                    Exit For
                End If
            Next
        Catch ex As Exception
            If (SendDebugMail) Then
                Dim _xm As Xml.Serialization.XmlSerializer
                Dim xsw As System.IO.StringWriter = New System.IO.StringWriter
                _xm = New System.Xml.Serialization.XmlSerializer(GetType(String))
                _xm.Serialize(xsw, x)
                Dim _output As String = xsw.ToString
                xsw.Close()

                logfile.log("ChangeAppointmentKategorie", _output)

                Dim dbgMailMessage = debugMail.compose(ex.ToString, _output)
                debugMail.send(debugMail.level.DEBUG, dbgMailMessage, "", "")
            End If
        End Try

    End Sub


End Module
