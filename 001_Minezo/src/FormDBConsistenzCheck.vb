''' <summary>
''' Runs a fixed series of consistency checks against tables of the DALDEMEX database when the form
''' loads, and lists the results in SuperGridControl1. For each check, the load handler first adds a
''' summary row and keeps its index, then calls a check function that returns True when it found
''' nothing. Most check functions also add an indented detail row for each offending record, so
''' these rows follow their summary row. setTableResult then writes the verdict into column 1 of the
''' stored summary row and colors that row. All queries go through SQL.SQL with the connection name
''' "Minezo".
''' </summary>
Public Class FormDBConsistenzCheck
    Private Sub FormDBConsistenzCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim tempRes As Boolean = False ' tmporäres Ergebnis einer Pürfung
        Dim tempIDX As Integer = 0
        ' Empties the grid before any row is added, so the indices returned by addNewRow start
        ' from a fresh list on every load.
        tools.SuperGrid.deleteAllRows(SuperGridControl1)
        ' 1. untersuche ob n alle Formulare auf existente Formularbeschreibungen verweisen
        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe [DALDEMEX].[dbo].[Property] auf verwaiste Datensätze", "")
        ' The summary row is added before the check runs, so any detail rows the check adds come
        ' after it, while tempIDX still addresses the summary row.
        tempRes = checkFormulare()
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Zuordnung Krankenkassen --> Datenstellen", "")
        tempRes = checkKasseDatenstelle()
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Zuordnung Verordnungen --> Patienten", "")
        tempRes = checkVerordnungPatient()
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Zuordnung Verordnungen (HMV 13) --> Heilmittel --> Termine", "")
        ' The same check runs for HMV types "13", "14" and "18". The string is appended to the SQL
        ' without quotes, so HMVTyp is compared against a numeric literal.
        tempRes = checkVerordnungTermin("13")
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Zuordnung Verordnungen (HMV 14) --> Heilmittel --> Termine", "")
        tempRes = checkVerordnungTermin("14")
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Zuordnung Verordnungen (HMV 18) --> Heilmittel --> Termine", "")
        tempRes = checkVerordnungTermin("18")
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Arztverzeichnis auf doppelte IK", "")
        tempRes = checkArztverzeichnisIK()
        setTableResult(tempRes, tempIDX)

        tempIDX = tools.SuperGrid.addNewRow(SuperGridControl1, "Prüfe Patientenverzeichnis auf doppelte Versicherungsnummern", "")
        tempRes = checkPatientVersNummer()
        setTableResult(tempRes, tempIDX)


    End Sub
    ''' <summary>
    ''' Turns a check result into the summary row's second column, which addNewRow left as "". False
    ''' gives "Fehler vorhanden" on light coral, and True gives "keine Fehler" on light green.
    ''' </summary>
    Private Sub setTableResult(ByVal result As Boolean, ByVal idx As Integer)
        If result = False Then
            tools.SuperGrid.setCellContent(SuperGridControl1, idx, 1, "Fehler vorhanden")
            tools.SuperGrid.setRowColor(SuperGridControl1, idx, Color.LightCoral)
        Else
            tools.SuperGrid.setCellContent(SuperGridControl1, idx, 1, "keine Fehler")
            tools.SuperGrid.setRowColor(SuperGridControl1, idx, Color.LightGreen)
        End If
    End Sub
    ''' <summary>
    ''' Takes every distinct IDX_Formulare value in Property and looks it up in Formulare with one
    ''' query per value. A value with no match is collected as orphaned, but only the count is used:
    ''' one orphan makes the result False. Unlike the other checks, it adds no detail rows.
    ''' </summary>
    Private Function checkFormulare() As Boolean
        Dim result As Boolean
        Dim IdxArray() As Integer = {}
        Dim cmd As String = "SELECT DISTINCT [IDX_Formulare] FROM [DALDEMEX].[dbo].[Property]"
        Dim selRes() As String = SQL.SQL.runSelectSql("Minezo", cmd)
        ' When runSelectSql returns Nothing, IdxArray stays empty and the result is True.
        If Not selRes Is Nothing Then
            For idx As Integer = 0 To selRes.Length - 1
                cmd = "SELECT [IDX] FROM [DALDEMEX].[dbo].[Formulare] where IDX = " & selRes(idx)
                Dim selResTemp As String = SQL.SQL.runSelectAtomicSql("Minezo", cmd)
                ' A lookup counts as missing when it returns Nothing, an empty string or a single
                ' space.
                If selResTemp Is Nothing Or selResTemp = "" Or selResTemp = " " Then
                    ' Grows the array by one while keeping its contents. For example, length 0
                    ' becomes 1 and the new value goes to index 0.
                    ReDim Preserve IdxArray(IdxArray.Length)
                    IdxArray(IdxArray.Length - 1) = tools.tools.saveCastToInteger(selRes(idx))
                End If
            Next
        End If
        If IdxArray.Length > 0 Then
            result = False
        Else
            result = True
        End If
        Return result
    End Function
    ''' <summary>
    ''' For each Krankenkassen row, checks that a Datenannahmestellen row exists whose lfdnr equals
    ''' the Datenstelle value. Rows with an empty Datenstelle are skipped, so they never count as
    ''' errors. Each missing match adds a detail row naming the Kassennr.
    ''' </summary>
    Private Function checkKasseDatenstelle() As Boolean
        Dim cmd As String = "SELECT [Kassennr], [Datenstelle]  FROM [DALDEMEX].[dbo].[Krankenkassen]"
        Dim selRes(,) As String = SQL.SQL.runSelectMultiColSql("Minezo", cmd, 2)
        Dim res As Boolean = True
        For idx As Integer = 0 To SQL.SQL.getAnzahlDatensaetze(selRes) - 1
            ' getDatensatz returns one row in SELECT order: index 0 is Kassennr and index 1 is
            ' Datenstelle.
            Dim currentRecord() As String = SQL.SQL.getDatensatz(selRes, idx)
            If currentRecord(1) <> "" And currentRecord(1) Is Nothing = False Then
                cmd = "SELECT  [lfdnr] FROM [DALDEMEX].[dbo].[Datenannahmestellen] where lfdnr = " & currentRecord(1)
                Dim selResTemp As String = SQL.SQL.runSelectAtomicSql("Minezo", cmd)
                If selResTemp Is Nothing Or selResTemp = "" Or selResTemp = " " Then
                    res = False
                    tools.SuperGrid.addNewRow(SuperGridControl1, "    Fehler Kasse Nr. " & currentRecord(0) & " hat keine Datenstelle", "")
                End If
            End If
        Next
        Return res
    End Function
    ''' <summary>
    ''' Reads Behandlungen_ERGO_64 with SELECT * and 30 requested columns, then flags each row whose
    ''' second column is "0". Because of SELECT *, indices 0 and 1 follow the table's column order.
    ''' </summary>
    Private Function checkVerordnungPatient() As Boolean
        Dim cmd As String = "SELECT * FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64]"
        Dim selRes(,) As String = SQL.SQL.runSelectMultiColSql("Minezo", cmd, 30)
        Dim res As Boolean = True
        For idx As Integer = 0 To SQL.SQL.getAnzahlDatensaetze(selRes) - 1
            Dim currentRecord() As String = SQL.SQL.getDatensatz(selRes, idx)
            If currentRecord(1) = "0" Then
                res = False
                tools.SuperGrid.addNewRow(SuperGridControl1, "    Fehler Verordnung Nr. " & currentRecord(0).ToString & " ohne Patienten Zuordnung", "")
            End If
        Next
        Return res
    End Function
    ''' <summary>
    ''' Follows a chain for one HMV type. First it selects the prescriptions whose Status matches
    ''' the pattern from HMVStatus.getSQLSelectString for Rezeptstatus with 0. Then it finds their
    ''' Heilmittel rows by Behandlung_IDX. Finally it queries Termin with Behandlung_IDX equal to
    ''' each Heilmittel IDX. Each prescription yields at most one detail row: one message for no
    ''' Heilmittel, another for Heilmittel without any Termin.
    ''' </summary>
    Private Function checkVerordnungTermin(ByVal hmvType As String) As Boolean
        Dim cmd As String
        Dim res As Boolean = True
        Dim selResIdx() As String
        cmd = "SELECT IDX FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where Status like " & Minezo.HMVStatus.getSQLSelectString(Minezo.HMVStatus.eStatusBit.Rezeptstatus, 0) & " and HMVTyp = " & hmvType
        selResIdx = SQL.SQL.runSelectSql("Minezo", cmd)
        Dim idx As Integer = 0
        If Not selResIdx Is Nothing Then
            For idx = 0 To selResIdx.Length - 1
                cmd = "SELECT  IDX  FROM [DALDEMEX].[dbo].[Heilmittel] Where Behandlung_IDX = " & selResIdx(idx)
                Dim selResIdxType() As String = SQL.SQL.runSelectSql("Minezo", cmd)
                If selResIdxType Is Nothing Then ' keine Verknüpfung Verordnung zu Heilmittel
                    ' Nach Verordnungen suchen die keine verknüpften Heilmittel haben
                    res = False
                    tools.SuperGrid.addNewRow(SuperGridControl1, "    Fehler Die Verordnung " & selResIdx(idx) & " verweist auf keine Heilmittel", "")
                Else
                    ' Set to True as soon as any Heilmittel of this prescription returns a Termin.
                    ' The loop still runs through all remaining Heilmittel.
                    Dim x As Boolean = False
                    For idxType As Integer = 0 To selResIdxType.Length - 1
                        cmd = "SELECT  IDX  FROM [DALDEMEX].[dbo].[Termin] Where Behandlung_IDX = " & selResIdxType(idxType)
                        Dim selResIdxTyp() As String = SQL.SQL.runSelectSql("Minezo", cmd)
                        If Not selResIdxTyp Is Nothing Then
                            x = True
                        End If
                    Next
                    If x = False Then
                        res = False
                        tools.SuperGrid.addNewRow(SuperGridControl1, "    Fehler Die Verordnung " & selResIdx(idx) & " verweist auf keine Termine", "")
                    End If
                End If

            Next
        End If
        Return res
    End Function
    ''' <summary>
    ''' The GROUP BY with HAVING returns only IK values that occur more than once, with the count as
    ''' the second column. For example, an IK stored three times yields the row (IK, "3") and a
    ''' detail row with "Anzahl: 3".
    ''' </summary>
    Private Function checkArztverzeichnisIK() As Boolean
        Dim res As Boolean = True
        Dim cmd As String = "SELECT IKArzt, COUNT(IKArzt) AS NumOccurrences
                                    FROM [DALDEMEX].[dbo].[Aerzteverzeichnis]
                                    GROUP BY IKArzt
                                    HAVING ( COUNT(IKArzt) > 1 )"
        ' hier machen wirs mit einem Schuss also mit SQL Doublettensuche
        Dim selResIk(,) As String = SQL.SQL.runSelectMultiColSql("Minezo", cmd, 2)
        For idx As Integer = 0 To SQL.SQL.getAnzahlDatensaetze(selResIk) - 1
            Dim currentRecord() As String = SQL.SQL.getDatensatz(selResIk, idx)
            ' Repeats the HAVING filter on the count, after converting the string with
            ' saveCastToInteger.
            If tools.tools.saveCastToInteger(currentRecord(1)) > 1 Then
                res = False
                tools.SuperGrid.addNewRow(SuperGridControl1, "    Fehler Die IK " & currentRecord(0) & " kommt mehrfahch vor", "Anzahl: " & currentRecord(1))
            End If
        Next
        Return res
    End Function
    ''' <summary>
    ''' Uses the same duplicate search as the IK check, applied to Mitgliedsnr in Patienten. Each
    ''' repeated number adds a detail row with its count.
    ''' </summary>
    Private Function checkPatientVersNummer() As Boolean
        Dim res As Boolean = True
        Dim cmd As String = "SELECT Mitgliedsnr, COUNT(Mitgliedsnr) AS NumOccurrences
                                    FROM [DALDEMEX].[dbo].[Patienten]
                                    GROUP BY Mitgliedsnr
                                    HAVING ( COUNT(Mitgliedsnr) > 1 )"
        Dim selResVersNr(,) As String = SQL.SQL.runSelectMultiColSql("Minezo", cmd, 2)
        For idx As Integer = 0 To SQL.SQL.getAnzahlDatensaetze(selResVersNr) - 1
            Dim currentRecord() As String = SQL.SQL.getDatensatz(selResVersNr, idx)
            If tools.tools.saveCastToInteger(currentRecord(1)) > 1 Then
                res = False
                tools.SuperGrid.addNewRow(SuperGridControl1, "    Fehler Die Mitgliedsnummer " & currentRecord(0) & " kommt mehrfahch vor", "Anzahl: " & currentRecord(1))
            End If
        Next
        Return res
    End Function

    Private Sub ToolStripButtonPrint_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPrint.Click

    End Sub
End Class
