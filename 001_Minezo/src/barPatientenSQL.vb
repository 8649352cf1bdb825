' Builds the patient tree in the calendar form from SQL queries. _FillTree loads a therapist's
' patients, then loads each patient's prescriptions through _SelectPatient and their appointments
' through NodeTermine, nesting patient, prescription and appointment nodes. Each query text ends
' with 'Therapeut = ', so the therapist index is appended directly. Results come back as string
' grids that are read row by row with getDatensatz.
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.WinForms
Imports DevComponents.AdvTree
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DevComponents.Editors

Imports sql.SQL
Imports eKarte
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevComponents.WinForms.Drawing

Imports sql
Imports System.Xml.Linq


Module barPatientenSQL

    ''' <summary>
    ''' Joining to the prescriptions table yields one row per prescription, so DISTINCT collapses it
    ''' to one row per patient, and only patients with at least one prescription appear. The columns
    ''' are 0 Satz_Nr, 1 Nachname, 2 Vorname and 3 geboren.
    ''' </summary>
    Dim sqlCommandPatientenMitRezept As String = <sql>
  SELECT distinct  [DALDEMEX].[dbo].[Patienten].[Satz_Nr],
		[DALDEMEX].[dbo].[Patienten].[Nachname],
        [DALDEMEX].[dbo].[Patienten].[Vorname],
    [DALDEMEX].[dbo].[Patienten].[geboren] 
  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] 
  INNER JOIN [DALDEMEX].[dbo].[Patienten] ON [DALDEMEX].[dbo].[Behandlungen_ERGO_64].Patient = [DALDEMEX].[dbo].[Patienten].Satz_Nr 
  Where [DALDEMEX].[dbo].[Patienten].Therapeut = 
                                                 </sql>
    ''' <summary>
    ''' This query has the same four columns but reads the patient table alone, so patients without
    ''' any prescription are included too.
    ''' </summary>
    Dim sqlCommandPatientenMitOhneRezept As String = <sql>
  SELECT [DALDEMEX].[dbo].[Patienten].[Satz_Nr],
		 [DALDEMEX].[dbo].[Patienten].[Nachname],
         [DALDEMEX].[dbo].[Patienten].[Vorname],
         [DALDEMEX].[dbo].[Patienten].[geboren] 
         FROM [DALDEMEX].[dbo].[Patienten]
         Where [DALDEMEX].[dbo].[Patienten].Therapeut = 
                                                 </sql>
    ''' <summary>
    ''' Callers index these nine columns by position: 0 IDX, 1 Rezept_Datum, 2 Diagnose, 3 Status, 4
    ''' Patient, 5 Satz_Nr, 6 Nachname, 7 Vorname, 8 HMVTyp. The XML literal converts to its text
    ''' content.
    ''' </summary>
    Dim sqlCommLoadAll As String = <sql>
SELECT  [DALDEMEX].[dbo].[Behandlungen_ERGO_64].[IDX] ,
		[DALDEMEX].[dbo].[Behandlungen_ERGO_64].[Rezept_Datum],
		[DALDEMEX].[dbo].[Behandlungen_ERGO_64].[Diagnose],
		[DALDEMEX].[dbo].[Behandlungen_ERGO_64].[Status],
		[DALDEMEX].[dbo].[Behandlungen_ERGO_64].[Patient],
        [DALDEMEX].[dbo].[Patienten].[Satz_Nr],
		[DALDEMEX].[dbo].[Patienten].[Nachname],
        [DALDEMEX].[dbo].[Patienten].[Vorname],
    [DALDEMEX].[dbo].[Behandlungen_ERGO_64].[HMVTyp]
  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] 
  INNER JOIN [DALDEMEX].[dbo].[Patienten] ON [DALDEMEX].[dbo].[Behandlungen_ERGO_64].Patient = [DALDEMEX].[dbo].[Patienten].Satz_Nr 
  Where [DALDEMEX].[dbo].[Patienten].Therapeut = 
                                   </sql>


    ''' <summary>
    ''' Maps a prescription's HMVTyp code to its tree icon. Type "4" gets the full-size image, and
    ''' any unlisted code, including an empty one, falls back to the hmv18 icon.
    ''' </summary>
    Private Function getHMVImage(hmvType As String) As Image
        If hmvType = "13" Then
            Return My.Resources.hmv13_klein
        ElseIf hmvType = "14" Then
            Return (My.Resources.hmv14_klein)
        ElseIf hmvType = "18" Then
            Return (My.Resources.hmv18_klein)
        ElseIf hmvType = "1" Then
            Return (My.Resources.hmvPr_klein)
        ElseIf hmvType = "20" Then
            Return (My.Resources.hmvdguv_klein)
        ElseIf hmvType = "4" Then
            Return (My.Resources.hmvPr)
        Else
            Return (My.Resources.hmv18_klein)
        End If
       
    End Function

    Public Function _SelectAll(TherapeutIDX As Integer) As String(,)
        Dim sql_command As String, ret As String(,)
        ' The therapist index completes the trailing 'Therapeut = ' of the query, and the 9
        ' matches the number of selected columns.
        sql_command = sqlCommLoadAll & TherapeutIDX.ToString
        ret = sql.SQL.runSelectMultiColSql("ERGO_32", sql_command, 9)
        Return (ret)

    End Function
    Public Function _SelectPatient(TherapeutIDX As Integer, PatientIDX As String) As String(,)
        Dim sql_command As String, ret As String(,)
        ' Narrows the nine-column query to one patient. Each single quote in PatientIDX is
        ' doubled, so a ' becomes '' and the value stays inside its SQL string literal.
        sql_command = sqlCommLoadAll & TherapeutIDX.ToString & " and [DALDEMEX].[dbo].[Behandlungen_ERGO_64].Patient = '" & Replace(PatientIDX, "'", "''") & "'"
        ret = sql.SQL.runSelectMultiColSql("ERGO_32", sql_command, 9)
        Return (ret)

    End Function

    ' nur Patienten für den Therapeuten mit Rezept
    Public Function _SelectPatientForTherapeutMitRezept(TherapeutIDX As Integer) As String(,)
        Dim sql_command As String, ret As String(,)

        sql_command = sqlCommandPatientenMitRezept & TherapeutIDX.ToString

        ret = sql.SQL.runSelectMultiColSql("ERGO_32", sql_command, 4)
        Return (ret)
    End Function

    ' alle Patienten für den Therapeuten, mit oder ohne Rezept
    Public Function _SelectPatientForTherapeutMitOhneRezept(TherapeutIDX As Integer) As String(,)
        Dim sql_command As String, ret As String(,)

        sql_command = sqlCommandPatientenMitOhneRezept & TherapeutIDX.ToString
        ret = sql.SQL.runSelectMultiColSql("ERGO_32", sql_command, 4)
        Return (ret)
    End Function


    ' Termine zum Rezept suchen und einfügen
    Public Function NodeTermine(ByVal parentNode As DevComponents.AdvTree.Node, rezeptIDX As Integer) As Boolean
        Dim data As String(,)
        Dim dataZeil As String()
        Dim node As DevComponents.AdvTree.Node
        Dim ret As Boolean = False

        Dim bool_nichtbehandelt As Boolean = False

        data = sql.SQL.LoadTermineFuerPrimaeresHM(rezeptIDX)
        If Not data Is Nothing Then
            For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(data) - 1
                dataZeil = sql.SQL.getDatensatz(data, i)
                node = New DevComponents.AdvTree.Node("Termin:")
                node.Cells.Add(New DevComponents.AdvTree.Cell(dataZeil(0)))
                If dataZeil(0) = "" Then
                    bool_nichtbehandelt = True
                End If
                parentNode.Nodes.Add(node)
            Next
            ret = bool_nichtbehandelt
        End If
        Return (ret)
    End Function

    Public Sub _FillTree(tree As DevComponents.AdvTree.AdvTree, TherapeutIDX As Integer, mitRezept As Boolean)
        Dim data As String(,)
        Dim PatientDaten As String()
        Dim HMData As String()
        Dim hmNode As DevComponents.AdvTree.Node
        Dim patientenNode As DevComponents.AdvTree.Node
        tree.Nodes.Clear()
        Dim partlyFinished As Boolean = False

        If mitRezept Then
            data = _SelectPatientForTherapeutMitRezept(TherapeutIDX)
        Else
            data = _SelectPatientForTherapeutMitOhneRezept(TherapeutIDX)
        End If

        If Not data Is Nothing Then
            For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(data) - 1
                PatientDaten = sql.SQL.getDatensatz(data, i)
                ' The node text is the last name, and the extra cells hold first name, birth date
                ' and Satz_Nr in that column order.
                patientenNode = New DevComponents.AdvTree.Node(PatientDaten(1))
                patientenNode.Image = My.Resources.patienten_klein
                patientenNode.Cells.Add(New DevComponents.AdvTree.Cell(PatientDaten(2)))
                ' Geburtsdatum
                patientenNode.Cells.Add(New DevComponents.AdvTree.Cell(tools.tools.saveCastToDateString(PatientDaten(3))))
                patientenNode.Cells.Add(New DevComponents.AdvTree.Cell(PatientDaten(0)))

                ' Reset for each patient, so one patient's open appointments cannot make the next
                ' patient visible.
                partlyFinished = False

                Dim sdata As String(,)
                sdata = _SelectPatient(TherapeutIDX, PatientDaten(0))

                ' jetzt die Rezepte mit Diagnosen
                If Not sdata Is Nothing Then
                    For j As Integer = 0 To sql.SQL.getAnzahlDatensaetze(sdata) - 1
                        HMData = sql.SQL.getDatensatz(sdata, j)
                        hmNode = New DevComponents.AdvTree.Node(HMData(0))
                        hmNode.Image = getHMVImage(HMData(8))
                        hmNode.Name = HMData(0)
                        hmNode.Cells.Add(New DevComponents.AdvTree.Cell(tools.tools.saveCastToDateString(HMData(1))))
                        hmNode.Cells.Add(New DevComponents.AdvTree.Cell(HMData(2)))
                        ' The Rezeptstatus bit of the Status column picks between the two
                        ' FormKalender styles.
                        If HMVStatus.getBit(HMVStatus.eStatusBit.Rezeptstatus, HMData(3)) Then
                            hmNode.Style = FormKalender.ElementStyle2
                        Else
                            hmNode.Style = FormKalender.ElementStyle3
                        End If

                        ' nur wenn Termine ohne Behandlung da sind
                        If NodeTermine(hmNode, tools.tools.saveCastToInteger(HMData(0))) Then
                            partlyFinished = True

                            patientenNode.Nodes.Add(hmNode)

                        End If
                    Next
                End If

                ' With mitRezept True, a patient is shown only if some prescription was attached.
                ' With False, every patient is shown; for example, one whose two prescriptions are
                ' fully filled appears with no child nodes.
                If partlyFinished = True Then

                    tree.Nodes.Add(patientenNode)
                Else

                    If mitRezept = False Then
                        tree.Nodes.Add(patientenNode)
                    End If
                End If


            Next
        End If

    End Sub

End Module
