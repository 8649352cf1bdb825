' Builds a monthly working-time report for one therapist in a DotNetBar SuperGrid. The toolbar
' button turns the chosen month and year into a date range, splits it into Monday-to-Sunday chunks
' and calls calcWeek for each. calcWeek queries the Termin table, lays each appointment out under
' its weekday, and appends day and week totals. Both methods share the grid and a running row
' counter, zeilen, which must equal the index of the next row to be added because cells are
' written by row index. The weekly totals are summed into a final month total row.
Imports DevComponents.DotNetBar
Imports tools.SuperGrid

Public Class FormArbeitszeit

    ''' <summary>
    ''' Returns a T-SQL CONVERT expression, not a date: style 104 reads the text as dd.mm.yyyy, and
    ''' the caller splices the result directly into the query string.
    ''' </summary>
    Private Function reformatDatum(ByVal d As String)
        Return "CONVERT(DATETIME,'" + d + "', 104)"
    End Function

    ''' <summary>
    ''' Computes the weekday from day, month and year, with Monday = 0 through Sunday = 6. January
    ''' and February count as months 13 and 14 of the previous year. Example: 1.1.2024 gives m=13,
    ''' y=2023 and the sum 34+1+2023+505-20+5 = 2548; 2548 Mod 7 = 0, a Monday.
    ''' </summary>
    Public Function dayofweek(ByVal d As Integer, ByVal m As Integer, ByVal y As Integer) As Integer
        Dim day = d
        Dim month = m
        Dim year = y
        If (month < 3) Then
            month += 12
            year -= 1
        End If
        Return ((13 * month + 3) \ 5 + day + year + year \ 4 - year \ 100 + year \ 400) Mod 7
    End Function

    ''' <summary>
    ''' Uses the same numbering as the numeric overload (Monday = 0 to Sunday = 6), which the report
    ''' uses both for column positions and for finding the end of a week. The final Return 0 is
    ''' reached only if none of the seven cases match.
    ''' </summary>
    Public Function dayofweek(ByVal datum As DateTime) As Integer

        If datum.DayOfWeek = System.DayOfWeek.Monday Then
            Return 0
        End If
        If datum.DayOfWeek = System.DayOfWeek.Tuesday Then
            Return 1
        End If
        If datum.DayOfWeek = System.DayOfWeek.Wednesday Then
            Return 2
        End If
        If datum.DayOfWeek = System.DayOfWeek.Thursday Then
            Return 3
        End If
        If datum.DayOfWeek = System.DayOfWeek.Friday Then
            Return 4
        End If
        If datum.DayOfWeek = System.DayOfWeek.Saturday Then
            Return 5
        End If
        If datum.DayOfWeek = System.DayOfWeek.Sunday Then
            Return 6
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Appends one week block to the grid and returns the week's total hours. zeilen is passed
    ''' ByRef and advanced by one for every row added, so it stays equal to the grid's row count.
    ''' Day mit owns columns mit*2 (subject) and mit*2+1 (hours), giving 14 columns for Monday
    ''' through Sunday.
    ''' </summary>
    Private Function calcWeek(ByRef zeilen As Integer, ByVal woche_start As DateTime, woche_ende As DateTime, ByVal IDX As Integer) As Double
        Dim r As SuperGrid.GridRow
        ' firstLine(d) is the next row in this block where day d can write. It starts at the row
        ' after the header, so appointments of different days share rows instead of each getting
        ' its own.
        Dim firstLine(7) As Integer
        r = New SuperGrid.GridRow("Woche vom:", woche_start.ToShortDateString, "bis", woche_ende.ToShortDateString, "", "", "", "", "", "", "", "", "", "")
        r.CellStyles.Default.TextColor = Color.Blue
        SuperGridControl1.PrimaryGrid.Rows.Add(r)
        zeilen += 1
        firstLine(0) = zeilen
        firstLine(1) = zeilen
        firstLine(2) = zeilen
        firstLine(3) = zeilen
        firstLine(4) = zeilen
        firstLine(5) = zeilen
        firstLine(6) = zeilen
        ' dt(d) accumulates the hours for each weekday, used for the day-total row.
        Dim dt(7) As Double
        dt(0) = 0
        dt(1) = 0
        dt(2) = 0
        dt(3) = 0
        dt(4) = 0
        dt(5) = 0
        dt(6) = 0
        ' The upper bound is the day after woche_ende, so appointments later on the last day still
        ' match Datum <= midnight of the next day. Category 4 entries are left out of the count.
        Dim sqlStr As String = "Select  [IDX]
                                      ,[Therapeut]
                                      ,[Datum]
                                      ,[Uhrzeit]
                                      ,[Behandlung_IDX]
                                      ,[Behandlung_2]
                                      ,[Bemerkung]
                                      ,[Zugeordnet]
                                      ,[Patient]
                                      ,[Subject]
                                      ,[Text]
                                      ,[Kategorie]
                                      ,[Standort]
                                      ,[Resource]
                                      ,[HMVTyp]
                                      ,[reminder]
                                      ,[alarm]
                                  FROM [DALDEMEX].[dbo].[Termin] where Therapeut = " & IDX.ToString & " and Datum >= " & reformatDatum(woche_start.ToShortDateString) &
                                       " and Datum <= " & reformatDatum(woche_ende.AddDays(1).ToShortDateString) & " and Kategorie != 4"
        ' 17 is the number of selected columns; ds(2) is Datum, ds(3) is Uhrzeit and ds(9) is
        ' Subject.
        Dim a1(,) As String = sql.SQL.runSelectMultiColSql("Minezo", sqlStr, 17)
        For y As Integer = 0 To sql.SQL.getAnzahlDatensaetze(a1) - 1
            Dim ds() As String = sql.SQL.getDatensatz(a1, y)
            Dim vonDate As DateTime = tools.tools.saveCastToDateTime(ds(2))
            Dim vonTime As DateTime = tools.tools.saveCastToDateTime(ds(3))
            ' The duration is Uhrzeit minus Datum, counted in fractional hours below.
            Dim zeitspanne As TimeSpan = vonTime - vonDate
            Dim mit As Integer = dayofweek(vonDate)
            Dim text As String = ds(9)
            ' When this day has already filled every existing row of the block, a new empty row is
            ' added at index zeilen. Example: with the header at row 0 and zeilen at 1, two Monday
            ' entries add rows 1 and 2 (zeilen becomes 3). A Tuesday entry then has firstLine(1) =
            ' 1 < 3 and writes into row 1, columns 2 and 3.
            If (firstLine(mit) >= zeilen) Then
                r = New SuperGrid.GridRow("", "", "", "", "", "", "", "", "", "", "", "", "", "")
                SuperGridControl1.PrimaryGrid.Rows.Add(r)
                setCellContent(SuperGridControl1, zeilen, mit * 2, text)
                setCellContent(SuperGridControl1, zeilen, (mit * 2) + 1, zeitspanne.TotalHours)

                zeilen += 1
            Else
                setCellContent(SuperGridControl1, firstLine(mit), mit * 2, text)
                setCellContent(SuperGridControl1, firstLine(mit), (mit * 2) + 1, zeitspanne.TotalHours)
            End If
            firstLine(mit) += 1
            dt(mit) += zeitspanne.TotalHours
        Next
        r = New SuperGrid.GridRow("Tag gesamt:", dt(0).ToString, "Tag gesamt:", dt(1).ToString, "Tag gesamt:", dt(2).ToString, "Tag gesamt:", dt(3).ToString, "Tag gesamt:", dt(4).ToString, "Tag gesamt:", dt(5).ToString, "Tag gesamt:", dt(6).ToString)
        SuperGridControl1.PrimaryGrid.Rows.Add(r)
        ' zeilen is still the index of the row just added, so the coloring uses it before the
        ' increment.
        setRowColor(SuperGridControl1, zeilen, Color.Beige)
        zeilen += 1
        Dim ht As Double = dt(0) + dt(1) + dt(2) + dt(3) + dt(4) + dt(5) + dt(6)
        r = New SuperGrid.GridRow("", "", "", "", "", "", "", "", "", "", "", "", "Woche gesamt:", ht.ToString)
        SuperGridControl1.PrimaryGrid.Rows.Add(r)
        ' Columns 12 and 13 are Sunday's pair, reused here for the week label and value.
        setCellColor(SuperGridControl1, zeilen, 12, Color.Aqua)
        setCellColor(SuperGridControl1, zeilen, 13, Color.Aqua)
        zeilen += 1
        r = New SuperGrid.GridRow("", "", "", "", "", "", "", "", "", "", "", "", "", "")
        SuperGridControl1.PrimaryGrid.Rows.Add(r)
        r.CellStyles.Default.Background.BackFillType = 0
        zeilen += 1

        Return ht
    End Function

    ''' <summary>
    ''' Validates the year, then the month, and builds the first and last day of the month as
    ''' dd.MM.yyyy text. It then clears the grid and reports week by week.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim str_start As String
        Dim str_ende As String
        Dim monat = ToolStripComboBoxMonat.Text
        Dim jahr = ToolStripComboBoxJahr.Text
        Dim ThIDX As Integer = ComboBoxExTherapeut.SelectedValue
        Dim ht As Double = 0
        If jahr = "" Then
            Jalnevan.UserMessage("Bitte wählen Sie einen Jahr aus!", "Warnung")
            Return
        End If
        Select Case monat
            Case "Januar"
                str_start = "01.01." & jahr
                str_ende = "31.01." & jahr
            Case "Februar"
                str_start = "01.02." & jahr
                str_ende = "28.02." & jahr
            Case "März"
                str_start = "01.03." & jahr
                str_ende = "31.03." & jahr
            Case "April"
                str_start = "01.04." & jahr
                str_ende = "30.04." & jahr
            Case "Mai"
                str_start = "01.05." & jahr
                str_ende = "31.05." & jahr
            Case "Juni"
                str_start = "01.06." & jahr
                str_ende = "30.06." & jahr
            Case "Juli"
                str_start = "01.07." & jahr
                str_ende = "31.07." & jahr
            Case "August"
                str_start = "01.08." & jahr
                str_ende = "31.08." & jahr
            Case "September"
                str_start = "01.09." & jahr
                str_ende = "30.09." & jahr
            Case "Oktober"
                str_start = "01.10." & jahr
                str_ende = "31.10." & jahr
            Case "November"
                str_start = "01.11." & jahr
                str_ende = "30.11." & jahr
            Case "Dezember"
                str_start = "01.12." & jahr
                str_ende = "31.12." & jahr
            Case Else
                Jalnevan.UserMessage("Bitte wählen Sie einen Monat aus!", "Warnung")
                Return
        End Select

        SuperGridControl1.PrimaryGrid.Header.Text = "Arbeitszeitauswertung " & monat & " für " & ComboBoxExTherapeut.Text
        ' Clearing the rows here and starting zeilen at 0 keeps row indices aligned with the
        ' counter that calcWeek relies on.
        SuperGridControl1.PrimaryGrid.Rows.Clear()
        Dim dString = tools.tools.saveCastToDateTime(str_start)
        Dim hDatum = tools.tools.saveCastToDateTime(str_ende)
        Dim wDatum As DateTime = dString
        Dim zeilen As Integer = 0
        Dim saveWDatum As DateTime
        Dim r As SuperGrid.GridRow
        ' Wochen um Wochen
        Do While True
            ' Each chunk runs from wDatum to the following Sunday (6 - weekday days later), cut
            ' off at the month's last day. Example: in May 2024, 1.5 is a Wednesday (2), so the
            ' first chunk ends on 5.5, the next starts Monday 6.5, and the last ends on 31.5.
            Dim dayofwk = dayofweek(wDatum)
            saveWDatum = wDatum.AddDays(6 - dayofwk)
            If (saveWDatum > hDatum) Then
                saveWDatum = hDatum
            End If
            ht += calcWeek(zeilen, wDatum, saveWDatum, ThIDX)
            wDatum = saveWDatum.AddDays(1)
            ' Stops once a chunk has reached the month end; the first and last chunks can be
            ' shorter than seven days.
            If (saveWDatum >= hDatum) Then
                Exit Do
            End If
        Loop
        ' Gesamt
        r = New SuperGrid.GridRow("", "", "", "", "", "", "", "", "", "", "", "", "Monat gesamt:", ht.ToString)
        SuperGridControl1.PrimaryGrid.Rows.Add(r)
        ' zeilen equals the index of the month total row because calcWeek advanced it past every
        ' row it added.
        setCellColor(SuperGridControl1, zeilen, 12, Color.BlueViolet)
        setCellColor(SuperGridControl1, zeilen, 13, Color.BlueViolet)
    End Sub

    Private Sub FormArbeitszeit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BenutzerTableAdapter.Fill(Me.Jalnevan32DataSet.Benutzer)
    End Sub
End Class
