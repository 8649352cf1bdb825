Imports DevComponents.DotNetBar.SuperGrid
Public Class FormVolltextSuche



    '/*****
    ' * Einfache Funktion zum Umwandeln eines Datums in das richtige Format
    ' */
    Public Function convertDate(d As DateTime) As String
        ' Style 104 is the German dd.mm.yyyy format and matches the ToString pattern; the time is
        ' dropped, so the lower bound starts at midnight of the chosen day.
        Return "CONVERT(DATETIME,'" & d.ToString("dd.MM.yyyy") & "', 104)"
    End Function
    ''' <summary>
    ''' The text ends inside an open LIKE literal; FillTable appends the search term and closes it
    ''' with "%'".
    ''' </summary>
    Private sqlCommand As String = <sql>
       SELECT [DALDEMEX].[dbo].[Termin].[Datum]
      ,[DALDEMEX].[dbo].[Termin].[Bemerkung]
	  ,[DALDEMEX].[dbo].[Termin].[Subject]
      ,[DALDEMEX].[dbo].[Benutzer].[Vorname]
	  FROM [DALDEMEX].[dbo].[Termin]
	  Left JOIN [DALDEMEX].[dbo].[Benutzer] ON  [DALDEMEX].[dbo].[Termin].Therapeut = [DALDEMEX].[dbo].[Benutzer].lfdnr
   where Subject Like '%</sql>.Value

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        '/*****
        ' * die Tabelle wird sofort nach eingabe gefüllt, wenn die textlänge mindestens 2 ist
        ' */
        If TextBox1.Text.Length >= 2 Then
            FillTable(TextBox1.Text)
        End If

    End Sub

    ''' <summary>
    ''' A new date reruns the search only when at least two letters are already typed.
    ''' </summary>
    Private Sub DateTimeInput1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimeInput1.ValueChanged
        '/*****
        ' * die Tabelle wird sofort nach eingabe gefüllt, wenn die textlänge mindestens 2 ist
        ' */
        If TextBox1.Text.Length >= 2 Then
            FillTable(TextBox1.Text)
        End If
    End Sub

    Private Sub FormVolltextSuche_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '/*****
        ' * Beim laden des Formulars wir das Fenster eingestellt und die Datumsauswahl ausgefüllt
        ' */
        Me.DateTimeInput1.Value = Date.Today
        tools.SuperGrid.defaultInit(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)
    End Sub
    '/*****
    ' * Die Tabelle in der Vollzeitsuche wird mit den übergebenen Wert gefüllt
    ' */
    Private Sub FillTable(s As String)
        ' Apostrophes are doubled so the term stays inside the literal; the term may match
        ' anywhere in the subject.
        Dim query As String = Me.sqlCommand & s.Replace("'", "''") & "%' and  [DALDEMEX].[dbo].[Termin].[Datum] >= " & convertDate(DateTimeInput1.Value) & " order by  [DALDEMEX].[dbo].[Termin].[Datum]"
        ' 4 is the number of columns in the SELECT.
        Dim feld(,) As String = sql.SQL.runSelectMultiColSql("Minezo", query, 4)

        tools.SuperGrid.deleteAllRows(Me.SuperGridControl1)
        For i As Integer = 0 To CInt(sql.SQL.getAnzahlDatensaetze(feld)) - 1
            Dim s1 As String() = sql.SQL.getDatensatz(feld, i)
            ' The query returns Datum, Bemerkung, Subject, Vorname, but the grid shows date,
            ' subject, remark, therapist, hence indices 0, 2, 1, 3.
            Dim row As New GridRow(s1(0), s1(2), s1(1), s1(3))
            Me.SuperGridControl1.PrimaryGrid.Rows.Add(row)
        Next
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        '/*****
        ' * Schließen des Fensters nach beenden
        ' */
        Me.Close()
    End Sub

End Class
