''' <summary>
''' Dialog that lists the appointments the caller puts into termine before showing it, so the user
''' can tick one to overwrite or cancel. After it closes, the caller reads ButtonResult, and on
''' overwrite also resultIDX and resultDate.
''' </summary>
Public Class FormKeinFreierTermin


    Enum EButtonResult
        ButtonUeberschreiben = 1
        ButtonAbbrechen = 2
    End Enum


    Public ButtonResult As EButtonResult
    Public resultIDX As Integer
    Public resultDate As DateTime
    ''' <summary>
    ''' Record set read through sql.SQL; the row index and field 0 become the grid ID, field 2 the
    ''' time and field 11 the missed flag.
    ''' </summary>
    Public termine(,) As String

    Private Sub ButtonXWeiter_Click(sender As Object, e As EventArgs) Handles ButtonXWeiter.Click
        ' Every row is scanned, so with several boxes ticked the last one wins; with none ticked,
        ' resultIDX and resultDate keep their earlier values.
        ButtonResult = EButtonResult.ButtonUeberschreiben
        ' welcher termin ist nun gesetzt worden zum überschreiben ?
        For i As Integer = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            ' wenn die Checkbox angeklickt wurde !
            If tools.SuperGrid.getCellContent(SuperGridControl1, i, 3) Then
                'termin_idx der Zeile holen
                resultIDX = tools.SuperGrid.getCellContent(SuperGridControl1, i, 0)
                'termin zeit holen
                resultDate = tools.SuperGrid.getCellContent(SuperGridControl1, i, 1)
            End If
        Next
        Me.Close()
    End Sub

    Private Sub ButtonXAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonXAbbrechen.Click
        ButtonResult = EButtonResult.ButtonAbbrechen
        Me.Close()
    End Sub

    Private Sub FormTextYesNo_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Defaulting to cancel means closing the window any other way counts as Abbrechen.
        ButtonResult = EButtonResult.ButtonAbbrechen

        tools.SuperGrid.deleteAllRows(SuperGridControl1)
        If Not termine Is Nothing Then
            Dim datensatz As String()
            For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(termine) - 1
                datensatz = sql.SQL.getDatensatz(termine, i)
                'wenn der Termin nicht wahrgenommen also versäumt wurde !
                If tools.tools.saveCastToInteger(datensatz(11)) = 1 Then
                    ' Columns are ID, time, status text and an unticked checkbox in column 3,
                    ' which the Weiter handler reads.
                    SuperGridControl1.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow(datensatz(0), datensatz(2), "nicht wahrgenommen/versäumt", False))
                    tools.SuperGrid.setRowColor(SuperGridControl1, SuperGridControl1.PrimaryGrid.Rows.Count - 1, Color.LightCoral)
                Else
                    SuperGridControl1.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow(datensatz(0), datensatz(2), "wahrgenommen oder nicht markiert", False))
                End If
            Next

        End If

    End Sub


End Class
