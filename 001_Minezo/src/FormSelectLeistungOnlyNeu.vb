' A service-picker form that lists position and service pairs for a patient's remuneration rate
' set, optionally limited to one category. After construction, the caller runs one of the
' checkIfPatientHasVsaetze overloads. Each one resolves a rate-set number, sets the window title
' and fills the parallel saetze and leistung arrays. Load shows those arrays or closes the form
' when either is Nothing. Double-clicking a single row stores its texts in ResultLeistung and
' ResultBeschreibung for the caller.
Imports System.Math
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar


Public Class FormSelectLeistungOnlyNeu
    Dim saetze As String()
    Dim leistung As String()
    Public ResultLeistung As String
    Public ResultBeschreibung As String
    Public ResultEPreis As Double
    Dim Kategorie As String
    Dim KategorieIDX As Integer
    ''' <summary>
    ''' Maps a zero-based index to a rate column name. Callers pass the rate-set number minus one,
    ''' so 1 gives "AOK" and 8 gives "Privat_2". Any index outside 0 to 7 throws, and the callers'
    ''' Catch blocks handle it.
    ''' </summary>
    Private Function VerguetungssaetzeIDXTranslationTable(ByRef idx As Integer) As String
        Dim result As String() = {"AOK", "VDAK", "Sonstige", "Sonstige_1", "Sonstige_2", "Sonstige_3", "Privat_1", "Privat_2"}
        Return result(idx)
    End Function
    ''' <summary>
    ''' This overload takes an already known rate-set number as text.
    ''' </summary>
    Public Function checkIfPatientHasVsaetze(result As String) As Boolean
        Dim sqlString As String = "SELECT [Txt] FROM [ALGE].[dbo].[Verguetungssaetze_Fuer] where Idx = " & result

        Dim Kasse As String
        If tools.tools.checkIfInteger(result) Then
            Dim Titel As String = sql.SQL.runSelectAtomicSql("Minezo", sqlString)
            Me.Text = "Auswahl Leistung (" & Titel & ")"
        Else
            Jalnevan.UserMessage("Dem Patienten konnten keine Vergütungssätze zugeordnet werden. Möglicherweise ist dem Patienten keine gültige Krankenkasse zugeordnet", "Warnung")
            saetze = Nothing
            leistung = Nothing
            Return False
        End If
        Try
            ' The string result is converted to a number for the subtraction. For example, "3"
            ' becomes 2, which selects "Sonstige"; "0" or "9" fall outside the table and land in
            ' the Catch.
            Kasse = VerguetungssaetzeIDXTranslationTable(Convert.ToInt32(result - 1))

        Catch ex As Exception
            Jalnevan.UserMessage("Dem Patienten konnten keine Vergütungssätze zugeordnet werden. Möglicherweise ist dem Patienten keine gültige Krankenkasse zugeordnet", "Warnung")
            saetze = Nothing
            leistung = Nothing
            Return False
        End Try
        ' Kasse is used as a column name, so only services with a nonzero rate for that fund are
        ' selected. Both queries use the same filter and order, which keeps saetze(i) and
        ' leistung(i) on the same row.
        sqlString = "SELECT [Position] FROM Verguetungssaetze_Neu WHERE " & Kasse & " <> 0 " & If(KategorieIDX <> 0, "and Kategorie = " & KategorieIDX.ToString & " ", "") & "ORDER BY [Position], Leistung"
        saetze = sql.SQL.runSelectSql("ERGO_32", sqlString)
        sqlString = "SELECT Leistung FROM Verguetungssaetze_Neu WHERE " & Kasse & " <> 0 " & If(KategorieIDX <> 0, "and Kategorie = " & KategorieIDX.ToString & " ", "") & "ORDER BY [Position], Leistung"
        leistung = sql.SQL.runSelectSql("ERGO_32", sqlString)
        Return True
    End Function


    ''' <summary>
    ''' This overload derives the rate-set number from the cost bearer's institution code, falling
    ''' back to the patient record.
    ''' </summary>
    Public Function checkIfPatientHasVsaetze(Kostentraeger_IK As String, Patient_ID As Integer) As Boolean
        Dim sqlString As String = "SELECT Saetze from Krankenkassen WHERE Kassennr = '" & Replace(Kostentraeger_IK, "'", "''") & "'"
        Dim Kasse As String
        Dim result As String = sql.SQL.runSelectAtomicSql("ERGO_32", sqlString)
        ' When the first lookup yields a single space, the fund number stored on the patient
        ' record is looked up instead, and that fund's rate set is read.
        If result = " " Then
            sqlString = "SELECT Kasse FROM Patienten WHERE Satz_Nr = " & Convert.ToString(Patient_ID)
            result = sql.SQL.runSelectAtomicSql("ERGO_32", sqlString)
            sqlString = "SELECT Saetze from Krankenkassen WHERE Kassennr = '" & Replace(Convert.ToString(result), "'", "''") & "'"
            result = sql.SQL.runSelectAtomicSql("ERGO_32", sqlString)
        End If
        If tools.tools.checkIfInteger(result) Then
            sqlString = "SELECT [Txt] FROM [ALGE].[dbo].[Verguetungssaetze_Fuer] where Idx = " & result
            Dim Titel As String = sql.SQL.runSelectAtomicSql("Minezo", sqlString)
            Me.Text = "Auswahl Leistung (" & Titel & ")"
        Else
            Jalnevan.UserMessage("Dem Patienten konnten keine Vergütungssätze zugeordnet werden. Möglicherweise ist dem Patienten keine gültige Krankenkasse zugeordnet", "Warnung")
            saetze = Nothing
            leistung = Nothing
            Return False
        End If

        Try
            Kasse = VerguetungssaetzeIDXTranslationTable(Convert.ToInt32(result - 1))

        Catch ex As Exception
            Jalnevan.UserMessage("Dem Patienten konnten keine Vergütungssätze zugeordnet werden. Möglicherweise ist dem Patienten keine gültige Krankenkasse zugeordnet", "Warnung")
            saetze = Nothing
            leistung = Nothing
            Return False
        End Try
        ' This is the same pair of queries as the other overload, written as two branches. A
        ' nonzero KategorieIDX adds the category filter.
        If KategorieIDX <> 0 Then
            sqlString = "SELECT [Position] FROM Verguetungssaetze_Neu WHERE " & Kasse & " <> 0 and Kategorie = " & KategorieIDX.ToString & " ORDER BY [Position], Leistung"
            saetze = sql.SQL.runSelectSql("ERGO_32", sqlString)
            sqlString = "SELECT Leistung FROM Verguetungssaetze_Neu WHERE " & Kasse & " <> 0 and Kategorie = " & KategorieIDX.ToString & " ORDER BY [Position], Leistung"
            leistung = sql.SQL.runSelectSql("ERGO_32", sqlString)
        Else
            sqlString = "SELECT [Position] FROM Verguetungssaetze_Neu WHERE " & Kasse & " <> 0 ORDER BY [Position], Leistung"
            saetze = sql.SQL.runSelectSql("ERGO_32", sqlString)
            sqlString = "SELECT Leistung FROM Verguetungssaetze_Neu WHERE " & Kasse & " <> 0 ORDER BY [Position], Leistung"
            leistung = sql.SQL.runSelectSql("ERGO_32", sqlString)
        End If


        Return True
    End Function
    ''' <summary>
    ''' Without a category, KategorieIDX stays 0 and no category filter is applied.
    ''' </summary>
    Public Sub New()
        KategorieIDX = 0
        Kategorie = "*"
        KategorieIDX = 0
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' The category name has its quotes doubled and is resolved to its ID in the Minezo database.
    ''' The integer result becomes KategorieIDX, where 0 means no filter.
    ''' </summary>
    Public Sub New(Kategorie As String)
        KategorieIDX = 0
        Me.Kategorie = Kategorie
        Dim sqlString As String = "SELECT [ID]  FROM [ALGE].[dbo].[Verguetungssaetze_Kategorie] where Kategorie = '" & Replace(Kategorie, "'", "''") & "'"
        Dim KategorieID As String = sql.SQL.runSelectAtomicSql("Minezo", sqlString)
        KategorieIDX = tools.tools.saveCastToInteger(KategorieID)
        InitializeComponent()
    End Sub
    Private Sub FormSelectLeistungOnly_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Or evaluates both operands. The form closes if a check failed or if neither check method
        ' ran before it was shown.
        If saetze Is Nothing Or leistung Is Nothing Then
            Me.Close()
            Exit Sub
        End If

        ' Indexes leistung with the same i as saetze, which relies on both arrays having equal
        ' length and matching order.
        For i = 0 To saetze.Count - 1
            ListViewEx1.Items.Add(saetze(i))
            ListViewEx1.Items.Item(i).SubItems.Add(leistung(i))
        Next
    End Sub
    Private Sub ListViewEx1_DoubleClick(sender As Object, e As EventArgs) Handles ListViewEx1.DoubleClick
        ' Results are set only for exactly one selected row; otherwise the form closes with them
        ' unchanged.
        If ListViewEx1.SelectedItems.Count = 1 Then
            ResultLeistung = ListViewEx1.SelectedItems(0).Text
            ResultBeschreibung = ListViewEx1.SelectedItems(0).SubItems(1).Text


        End If
        Me.Close()
    End Sub
End Class
