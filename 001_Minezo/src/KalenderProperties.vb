' Holds the calendar settings that a property grid shows under German categories and names. The
' constructor loads them from My.Settings and save writes them back. Per-user colours are kept as
' an array of KalenderUserProperties: DeSerialize builds it from one settings string and save
' turns it back into one through KalenderUserProperties.Serialize. getOwnerColorScheme maps a
' user's stored colour name to a calendar colour via translateColorScheme. setValues pushes the
' values onto FormKalender.CalendarView1 and goes through setWorkDay and setWDHours to give all
' seven weekdays the same working hours.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports tools.tools

Public Class KalenderProperties

    ''' <summary>
    ''' Number of days to look back, per the TimeSpanPast description; the next field is the
    ''' matching span into the future.
    ''' </summary>
    Private p_TimeSpan_Past As Integer
    Private p_TimeSpan_Future As Integer
    ''' <summary>
    ''' Length of one calendar slot in minutes, copied to CalendarView1 by setValues.
    ''' </summary>
    Private ip_TimeSlotDuration As Integer
    ''' <summary>
    ''' Working-time bounds as h:mm or hh:mm text. The setters do not check the format; setWorkDay
    ''' checks it only when setValues applies the values, so invalid text can be stored and saved.
    ''' </summary>
    Private sp_WorkTimeStart As String
    Private sp_WorkTimeEnd As String
    Private scp_ShowUsers As System.Collections.Specialized.StringCollection
    ''' <summary>
    ''' Public field that is also the backing store of UserProperties, so both refer to the same
    ''' array. It stays Nothing until DeSerialize gets a non-empty string or the property is set.
    ''' </summary>
    Public stp_UserProperties() As KalenderUserProperties
    Private b_ShowTime As Boolean
    Private b_ShowReplaceMenu As Boolean
    Private b_AutoMarkVersaumt As Boolean
    ''' <summary>
    ''' Grace period in minutes, per the Karenzzeit description.
    ''' </summary>
    Private i_Karenzzeit As Integer
    ''' <summary>
    ''' DispTemplate is for free slots and DispTemplateHMV for treatment appointments, per their
    ''' descriptions; both are edited as multi-line text through MultilineTextEditor.
    ''' </summary>
    Private s_DispTemplate As String
    Private s_DispTemplateHMV As String

    ''' <summary>
    ''' Maps a German colour name to the calendar colour enum by exact, case-sensitive match. Any
    ''' other text falls through to Automatic, so "Stahlblau" gives Steel but "blau" gives
    ''' Automatic.
    ''' </summary>
    Public Function translateColorScheme(color As String) As DevComponents.DotNetBar.Schedule.eCalendarColor
        Dim colorScheme As DevComponents.DotNetBar.Schedule.eCalendarColor = DevComponents.DotNetBar.Schedule.eCalendarColor.Automatic
        Select Case color
            Case "Automatisch" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Automatic
            Case "Blau" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Blue
            Case "Dunkelgrün" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.DarkGreen
            Case "Pfirsich" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.DarkPeach
            Case "Stahlgrau" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.DarkSteel
            Case "Grün" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Green
            Case "Kastanie" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Maroon
            Case "Olivgrün" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Olive
            Case "Purpur" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Purple
            Case "Rot" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Red
            Case "Stahlblau" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Steel
            Case "Aquamarin" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Teal
            Case "Gelb" : colorScheme = DevComponents.DotNetBar.Schedule.eCalendarColor.Yellow
        End Select

        Return colorScheme
    End Function
    ''' <summary>
    ''' Scans the user settings in order and returns the colour of the first entry whose Name equals
    ''' userName exactly. With no array or no match the result is Automatic.
    ''' </summary>
    Public Function getOwnerColorScheme(userName As String) As DevComponents.DotNetBar.Schedule.eCalendarColor
        Dim colorScheme As DevComponents.DotNetBar.Schedule.eCalendarColor = DevComponents.DotNetBar.Schedule.eCalendarColor.Automatic

        If Not Me.stp_UserProperties Is Nothing Then
            For i As Integer = 0 To Me.stp_UserProperties.Length - 1
                If userName = stp_UserProperties(i).Name Then
                    colorScheme = Me.translateColorScheme(stp_UserProperties(i).Color)
                    Return colorScheme
                End If
            Next
        End If
        Return colorScheme
    End Function

    ''' <summary>
    ''' Parses the stored user list, written as name,colour pairs joined by ':'. For
    ''' "u1,Blau:u2,Rot" the split gives two entries, u1 with Blau and u2 with Rot, and the new
    ''' array replaces the old one.
    ''' </summary>
    Public Sub DeSerialize(s As String)
        ' An empty or missing string returns at once and leaves the current user array untouched.
        If s Is Nothing Or s = "" Then Exit Sub
        Dim userProps() As KalenderUserProperties = New KalenderUserProperties() {}
        Dim values() As String = s.Split(":")

        ' Makes one element per ':'-separated pair; the empty array created above is discarded
        ' here.
        ReDim userProps(values.Length - 1)
        For i As Integer = 0 To values.Length - 1
            ' Only the first two comma parts are read, as name and colour; further parts are
            ' ignored.
            Dim value() As String = values(i).Split(",")
            userProps(i).Name = value(0)
            userProps(i).Color = value(1)
        Next
        Me.stp_UserProperties = userProps

    End Sub

    ''' <summary>
    ''' Category, Description and DisplayName supply the German texts that a property grid shows for
    ''' each property in this class.
    ''' </summary>
    <Category("Termine anzeigen von/bis"), Description("Geben Sie die Anzahl der Tage an "), DisplayName("Zurückliegende Termine")>
    Public Property TimeSpanPast As Integer
        Get
            Return p_TimeSpan_Past
        End Get
        Set(value As Integer)
            p_TimeSpan_Past = value
        End Set
    End Property

    <Category("Termine anzeigen von/bis"), Description("Zeitspanne in die Zukunft "), DisplayName("In der Zukunft")>
    Public Property TimeSpanFuture As Integer
        Get
            Return p_TimeSpan_Future
        End Get
        Set(value As Integer)
            p_TimeSpan_Future = value
        End Set
    End Property

    <Category("Darstellung"), Description("Zeiteinteilung in Minuten für die Kalenderansicht"), DisplayName("Zeiteinteilung")>
    Public Property TimeSlotDuration As Integer
        Get
            Return ip_TimeSlotDuration
        End Get
        Set(value As Integer)
            ip_TimeSlotDuration = value
        End Set
    End Property

    <Category("Arbeitszeiteinstellung"), Description("Beginn der Arbeitszeit im Format hh:mm (24h Format)"), DisplayName("Arbeitszeit Beginn")>
    Public Property WorkTimeStart As String
        Get
            Return sp_WorkTimeStart
        End Get
        Set(value As String)
            sp_WorkTimeStart = value
        End Set
    End Property

    <Category("Arbeitszeiteinstellung"), Description("Ende der Arbeitszeit im Format hh:mm (24h Format)"), DisplayName("Arbeitszeit Ende")>
    Public Property WorkTimeEnd As String
        Get
            Return sp_WorkTimeEnd
        End Get
        Set(value As String)
            sp_WorkTimeEnd = value
        End Set
    End Property

    <Category("Kalender anzeigen für:"), Description("Kalender für folgende Benutzer anzeigen"), DisplayName("Kalender für Benutzer")>
    Public Property ShowUsers As System.Collections.Specialized.StringCollection
        Get
            Return scp_ShowUsers
        End Get
        Set(value As System.Collections.Specialized.StringCollection)
            scp_ShowUsers = value
        End Set
    End Property

    <Category("Benutzereinstellungen"), Description("Besondere Einstellungen für jeden Benutzer anlegen"), DisplayName("Benutzereinstellungen")>
    Public Property UserProperties As KalenderUserProperties()
        Get
            Return stp_UserProperties
        End Get
        Set(value As KalenderUserProperties())
            stp_UserProperties = value
        End Set
    End Property

    ''' <summary>
    ''' The Boolean settings use YesNoConverter as their TypeConverter for display and editing in
    ''' the grid.
    ''' </summary>
    <TypeConverter(GetType(YesNoConverter)), Category("Darstellung"), Description("Aktuelle Zeit als Balken im Kalender anzeigen"), DisplayName("Aktuelle Zeit anzeigen")>
    Public Property ShowTime As Boolean
        Get
            Return b_ShowTime
        End Get
        Set(value As Boolean)
            b_ShowTime = value
        End Set
    End Property

    <TypeConverter(GetType(YesNoConverter)), Category("Darstellung"), Description("Kalender ersetzen Menu anzeigen"), DisplayName("Kalender ersetzen Menu anzeigen")>
    Public Property ShowReplaceMenu As Boolean
        Get
            Return b_ShowReplaceMenu
        End Get
        Set(value As Boolean)
            b_ShowReplaceMenu = value
        End Set
    End Property

    <TypeConverter(GetType(YesNoConverter)), Category("Handhabung versäumter Termine"), Description("Sollen versäumte Termine automatisch als solche markiert werden ?"), DisplayName("Versäumte Termine automatisch markieren")>
    Public Property AutoMarkVersaumt As Boolean
        Get
            Return b_AutoMarkVersaumt
        End Get
        Set(value As Boolean)
            b_AutoMarkVersaumt = value
        End Set
    End Property

    <Category("Handhabung versäumter Termine"), Description("Geben Sie die Karenzzeit in Minuten an nach der versäumte Termine automatisch markiert werden sollen."), DisplayName("Karenzzeit für versäumte Termine")>
    Public Property Karenzzeit As Integer
        Get
            Return i_Karenzzeit
        End Get
        Set(value As Integer)
            i_Karenzzeit = value
        End Set
    End Property

    <Category("Darstellung"), Description("Template das die Darstellung der freien Termine im Kalender steuert"), DisplayName("Darstellung der freien Termine"), Editor(GetType(MultilineTextEditor), GetType(UITypeEditor))>
    Public Property DispTemplate As String
        Get
            Return s_DispTemplate
        End Get
        Set(value As String)
            s_DispTemplate = value
        End Set
    End Property

    <Category("Darstellung"), Description("Template das die Darstellung der Behandlungstrmine im Kalender steuert"), DisplayName("Darstellung der Behandlungstermine"), Editor(GetType(MultilineTextEditor), GetType(UITypeEditor))>
    Public Property DispTemplateHMV As String
        Get
            Return s_DispTemplateHMV
        End Get
        Set(value As String)
            s_DispTemplateHMV = value
        End Set
    End Property

    ''' <summary>
    ''' Loads each setting from My.Settings under the same keys that save writes. The user colours
    ''' come from the stored string through DeSerialize, so UserProperties stays Nothing when that
    ''' string is empty.
    ''' </summary>
    Public Sub New()
        TimeSlotDuration = My.Settings.KalenderTimeSlotDuration
        WorkTimeStart = My.Settings.KalenderWorkTimeStart
        WorkTimeEnd = My.Settings.KalenderWorkTimeEnd
        ShowUsers = My.Settings.KalenderShowUsers
        ShowTime = My.Settings.KalenderShowActuallTime
        DeSerialize(My.Settings.KalenderUserProps)
        AutoMarkVersaumt = My.Settings.KalenderVersaumteTermineAutomatischMarkieren
        Karenzzeit = My.Settings.KalenderKarenzzeitMinuten
        TimeSpanPast = My.Settings.KalenderTimePast
        TimeSpanFuture = My.Settings.KalenderTimeFuture
        DispTemplate = My.Settings.Kalender_DispTemplate
        DispTemplateHMV = My.Settings.Kalender_DispTemplate_HMV
        ShowReplaceMenu = My.Settings.KalenderShowReplaceMenu
    End Sub

    ''' <summary>
    ''' Copies each property back into My.Settings under the keys the constructor reads. The user
    ''' array is stored as one string through KalenderUserProperties.Serialize, in the form
    ''' DeSerialize parses on the next construction.
    ''' </summary>
    Public Sub save()
        My.Settings.KalenderTimeSlotDuration = TimeSlotDuration
        My.Settings.KalenderWorkTimeStart = WorkTimeStart
        My.Settings.KalenderWorkTimeEnd = WorkTimeEnd
        My.Settings.KalenderShowActuallTime = ShowTime
        ' Runs before ShowUsers and the user array are written into the settings.
        _Kalender.saveUsersToProperty()
        My.Settings.KalenderShowUsers = ShowUsers
        My.Settings.KalenderUserProps = KalenderUserProperties.Serialize(stp_UserProperties)
        My.Settings.KalenderVersaumteTermineAutomatischMarkieren = AutoMarkVersaumt
        My.Settings.KalenderKarenzzeitMinuten = Karenzzeit
        My.Settings.KalenderTimePast = TimeSpanPast
        My.Settings.KalenderTimeFuture = TimeSpanFuture
        My.Settings.Kalender_DispTemplate = DispTemplate
        My.Settings.Kalender_DispTemplate_HMV = DispTemplateHMV
        My.Settings.KalenderShowReplaceMenu = ShowReplaceMenu
    End Sub

    ''' <summary>
    ''' Sets one work day's start and end from time text that is already split, with index 0 as the
    ''' hour and index 1 as the minute, each passed through saveCastToInteger. New WorkTime objects
    ''' are built on each call, so the days never share an instance. A Nothing day is skipped.
    ''' </summary>
    Public Sub setWDHours(workDay As DevComponents.Schedule.Model.WorkDay, wts() As String, wte() As String)
        Dim startTime As New DevComponents.Schedule.Model.WorkTime()
        Dim endTime As New DevComponents.Schedule.Model.WorkTime()
        If Not workDay Is Nothing Then
            startTime.Hour = saveCastToInteger(wts(0))
            startTime.Minute = saveCastToInteger(wts(1))
            workDay.WorkStartTime = startTime
            endTime.Hour = saveCastToInteger(wte(0))
            endTime.Minute = saveCastToInteger(wte(1))
            workDay.WorkEndTime = endTime
        End If
    End Sub

    ''' <summary>
    ''' Checks both times, then gives all seven weekdays on _Kalender._Model the same working hours,
    ''' Saturday and Sunday included.
    ''' </summary>
    Public Sub setWorkDay(wt_start As String, wt_end As String)
        Dim workDay As DevComponents.Schedule.Model.WorkDay
        Dim fehlerText As String = "In der Arbeitszeiteinstellung ist das Zeitformat falsch!" + vbCrLf + "Bitte geben Sie die Zeiten im Format " + vbCrLf + "HH:MM" + vbCrLf + "ein. z.B. 12:00 oder 08:30 oder 04:15"
        Try
            ' The pattern is anchored and checks ranges. The whole text must be h:mm or hh:mm with
            ' hour 0-23 and minute 00-59, so "25:99" is rejected. Hour and minute are then taken from
            ' splitting the whole string at ':'.
            Dim zeitFormat As New System.Text.RegularExpressions.Regex("^([01]?[0-9]|2[0-3]):([0-5][0-9])$")
            ' Both checks run before any day is changed, so a bad start or end shows the error
            ' once and leaves every work day as it was.
            If Not zeitFormat.Match(wt_start).Success Then
                Jalnevan.UserErr(fehlerText, "Falsches Format")
                Exit Sub
            End If
            If Not zeitFormat.Match(wt_end).Success Then
                Jalnevan.UserErr(fehlerText, "Falsches Format")
                Exit Sub
            End If
            ' After a successful match each array has exactly two parts, so "8:30" gives
            ' {"8","30"}.
            Dim wts() As String = wt_start.Split(":")
            Dim wte() As String = wt_end.Split(":")
            ' WorkDays is indexed by DayOfWeek; setWDHours skips any day for which the lookup
            ' gives Nothing.
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Monday)
            setWDHours(workDay, wts, wte)
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Tuesday)
            setWDHours(workDay, wts, wte)
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Wednesday)
            setWDHours(workDay, wts, wte)
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Thursday)
            setWDHours(workDay, wts, wte)
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Friday)
            setWDHours(workDay, wts, wte)
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Saturday)
            setWDHours(workDay, wts, wte)
            workDay = _Kalender._Model.WorkDays(DayOfWeek.Sunday)
            setWDHours(workDay, wts, wte)
        Catch ex As Exception
            Jalnevan.UserMessageFatal(ex.ToString(), "Fataler Konvertierungsfehler", 2)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the settings to the calendar form. If a working time is rejected, setWorkDay only
    ''' shows its message, and the colour and time-indicator steps below still run.
    ''' </summary>
    Public Sub setValues()
        My.Forms.FormKalender.CalendarView1.TimeSlotDuration = TimeSlotDuration
        setWorkDay(WorkTimeStart, WorkTimeEnd)
        _Kalender.setUserColors(My.Forms.FormKalender.CalendarView1)
        ' With ShowTime on, the indicator follows the system clock for all resources and the
        ' method returns early; otherwise the indicator is hidden.
        If ShowTime Then
            My.Forms.FormKalender.CalendarView1.TimeIndicator.IndicatorTime = DateTime.Now
            My.Forms.FormKalender.CalendarView1.TimeIndicator.Visibility = DevComponents.DotNetBar.Schedule.eTimeIndicatorVisibility.AllResources
            My.Forms.FormKalender.CalendarView1.TimeIndicator.IndicatorSource = DevComponents.DotNetBar.Schedule.eTimeIndicatorSource.SystemTime
            Exit Sub
        End If
        My.Forms.FormKalender.CalendarView1.TimeIndicator.Visibility = DevComponents.DotNetBar.Schedule.eTimeIndicatorVisibility.Hidden
    End Sub

    End Class
