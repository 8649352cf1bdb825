' Collects one appointment as a dialog: date, staff member, attendance class, duration and two
' flags, plus up to maxAditionalDates extra days picked on the calendar. Callers set
' maxAditionalDates and call setStartValues before showing it, because Load reads the limit into
' the label. Clicking a day toggles it in mDates and marks or unmarks its label, and initLabels
' repaints the marks after a month change. OK validates, fills Result, sorts mDates and closes,
' after which the caller reads Result and mDates.
Imports DevComponents.Editors.DateTimeAdv
Public Class FormterminFestlegen

    Enum eButtonResult
        OK
        Cancel
    End Enum

    Enum eKlasse
        wahrgenommen = 2
        versaumt = 1
        stehtAus = 6
        ohneEinstufung = 0
    End Enum

    Structure sResult
        Dim datum As System.DateTime
        Dim UserIDX As Integer 'will ermittelt werden aus weiteren Funktionen
        Dim UserName As String
        Dim Kategorie As Integer
        Dim Klasse As Integer
        Dim status As String
        Dim ButtonResult As eButtonResult
        Dim dauer As TimeSpan
        Dim UhrzeitFuerAlle As Boolean
        Dim PreislisteUeberschreiben As Boolean
    End Structure

    ''' <summary>
    ''' Upper bound on mDates.Length; at 0 no calendar day can be picked, because the add branch
    ''' requires Length &lt; this value.
    ''' </summary>
    Public maxAditionalDates As Integer = 0
    ''' <summary>
    ''' Starts empty and grows by one per picked day, in click order, until OK sorts it.
    ''' </summary>
    Public mDates(-1) As Date
    Public Result As sResult
    ''' <summary>
    ''' These three texts fill the category combo in this order, so their indexes 0, 1 and 2 are the
    ''' cases handled in ButtonXOK_Click.
    ''' </summary>
    Public Const wahrgenommen As String = "Termin wahrgenommen"
    Public Const versaumt As String = "Termin versäumt"
    Public Const stehtaus As String = "Termin steht noch aus"

    Dim allUsers() As String

    Public Sub setStartValues(ByVal s As sResult)

        DateTimeInput1.Value = s.datum
        allUsers = sql.user.LoadAllUsers()

        ComboBoxMittarbeiter.Items.Clear()
        ComboBoxMittarbeiter.Items.AddRange(allUsers)
        ComboBoxMittarbeiter.SelectedItem = s.UserName

        ComboBoxExKategorie.Items.Clear()
        ComboBoxExKategorie.Items.Add(wahrgenommen)
        ComboBoxExKategorie.Items.Add(versaumt)
        ComboBoxExKategorie.Items.Add(stehtaus)
        ComboBoxExKategorie.SelectedItem = s.status

    End Sub

    Private Sub FormterminFestlegen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MonthCalendarAdv1.DisplayMonth = Date.Today
        ' Cancel is the default, so closing the window any way other than a validated OK reports
        ' Cancel.
        Result.ButtonResult = eButtonResult.Cancel

        LabelAnzahlTermine.Text = "Sie können noch " & maxAditionalDates.ToString & " Termine vergeben"
        ' Picked dates are emptied on every Load, so initLabels finds nothing to mark on first
        ' display.
        ReDim mDates(-1)
        initLabels()
        MonthCalendarAdv1.Refresh()
    End Sub

    Private Sub ButtonXOK_Click(sender As Object, e As EventArgs) Handles ButtonXOK.Click
        If Me.SuperValidator1.Validate Then
            Result.ButtonResult = eButtonResult.OK
            Result.datum = DateTimeInput1.Value
            Result.UserName = ComboBoxMittarbeiter.Text
            Result.UhrzeitFuerAlle = CheckBoxX1UhrzeitFuerAlle.Checked
            Result.PreislisteUeberschreiben = CheckBoxX1PreislisteUeberschreiben.Checked

            tools.tools.SaveCastToTimeSpan(IntegerInput1Dauer.Text, Result.dauer)
            Dim UserID As String
            UserID = sql.user.LoadIDForUser(ComboBoxMittarbeiter.Text)
            Result.UserIDX = tools.tools.saveCastToInteger(UserID)

            ' Every case sets Kategorie to 2; with no selection (index -1), Kategorie and Klasse
            ' keep their earlier values.
            Select Case ComboBoxExKategorie.SelectedIndex
                Case 0 'wahrgenommen
                    Result.Kategorie = 2
                    Result.Klasse = eKlasse.wahrgenommen
                Case 1 'nicht wahrgenommen
                    Result.Kategorie = 2
                    Result.Klasse = eKlasse.versaumt
                Case 2 'Ausarbeitung 
                    Result.Kategorie = 2
                    Result.Klasse = eKlasse.stehtAus
            End Select

            Array.Sort(mDates)

            Close()
        End If
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Result.ButtonResult = eButtonResult.Cancel
        Close()
    End Sub

    Private Function isDateInList(s As Date) As Boolean

        For i As Integer = 0 To mDates.Length - 1
            If mDates(i) = s Then
                Return True
            End If
        Next

        Return False

    End Function

    Private Sub printRest()
        ' Example: limit 5 with 2 days picked shows 3.
        Dim Rest As Integer = Me.maxAditionalDates - mDates.Length
        LabelAnzahlTermine.Text = "Sie können noch " & Rest.ToString & " Termine vergeben"
    End Sub

    ''' <summary>
    ''' Blanks the match to Nothing (Date.MinValue), sorts it to the front, reverses it to the end
    ''' and cuts the last slot. Example: {3.5, 1.5, 2.5} minus 1.5 gives {3.5, MinValue, 2.5}, then
    ''' {MinValue, 2.5, 3.5}, then {3.5, 2.5, MinValue}, then {3.5, 2.5}. It relies on s being
    ''' present exactly once, which the duplicate check before adding keeps.
    ''' </summary>
    Private Sub removeTermin(s As Date)

        For i As Integer = 0 To mDates.Length - 1
            If mDates(i) = s Then
                mDates(i) = Nothing
            End If
        Next

        System.Array.Sort(mDates)

        System.Array.Reverse(mDates) ' Ersetzt kurz gesagt den Nothing eintrag

        ReDim Preserve mDates(Me.mDates.Length - 2)

        printRest()
    End Sub
    ''' <summary>
    ''' A non-null Tag marks a picked day, so clicking it removes the date; an untagged day is added
    ''' only if new and under the limit. Week-of-year labels are ignored.
    ''' </summary>
    Private Sub MonthCalendarAdv1_ItemClick(sender As Object, e As EventArgs) Handles MonthCalendarAdv1.ItemClick
        Dim dayL As DayLabel = TryCast(sender, DayLabel)

        If dayL IsNot Nothing AndAlso dayL.Tag IsNot Nothing Then

            ' If multi-select is set to true then user can click a day to check it and click an already checked day to uncheck it
            If dayL IsNot Nothing AndAlso Not dayL.IsWeekOfYear Then
                Dim currentDate As Date = TryCast(sender, DayLabel).Date
                removeTermin(currentDate)
                dayL.BackgroundStyle.BackColor = Nothing
                dayL.BackgroundStyle.BackColor2 = Nothing
                dayL.Tag = Nothing
                dayL.Image = Nothing
            End If
        Else
            If dayL IsNot Nothing AndAlso Not dayL.IsWeekOfYear Then
                MonthCalendarAdv1.MultiSelect = True
                Dim currentDate As Date = TryCast(sender, DayLabel).Date

                If ((Not isDateInList(currentDate)) And (Me.mDates.Length < Me.maxAditionalDates)) Then
                    ReDim Preserve mDates(mDates.Length)
                    mDates(mDates.Length - 1) = currentDate
                    dayL.BackgroundStyle.BackColor = Color.Coral
                    dayL.BackgroundStyle.BackColor2 = Color.Coral
                    dayL.Image = My.Resources.tick_button
                    dayL.ImageAlign = eLabelPartAlignment.BottomRight
                    ' The stored index is only a marker, since removeTermin reorders mDates
                    ' afterwards.
                    dayL.Tag = (mDates.Length - 1)
                    printRest()
                End If


            End If
        End If

    End Sub

    ''' <summary>
    ''' Reapplies the coral mark and tick to each picked date shown in the current month; a date
    ''' without a label (GetDay gives Nothing) is skipped.
    ''' </summary>
    Private Sub initLabels()
        For i As Integer = 0 To Me.mDates.Length - 1
            Dim d As DayLabel = MonthCalendarAdv1.GetDay(Me.mDates(i))
            If d IsNot Nothing Then
                d.BackgroundStyle.BackColor = Color.Coral
                d.BackgroundStyle.BackColor2 = Color.Coral
                d.Image = My.Resources.tick_button
                d.ImageAlign = eLabelPartAlignment.BottomRight
                d.Tag = i
            End If
        Next
    End Sub

    Private Sub MonthCalendarAdv1_MonthChanged(sender As Object, e As EventArgs) Handles MonthCalendarAdv1.MonthChanged
        initLabels()
    End Sub

    Private Sub ButtonXWeitere_Click(sender As Object, e As EventArgs) Handles ButtonXWeitere.Click
        ' Enlarges the form to a fixed height; nothing here shrinks it back.
        Me.Height = 584
    End Sub
End Class
