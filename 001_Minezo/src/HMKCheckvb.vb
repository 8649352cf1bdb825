' A form that checks one prescription record against a catalogue database and against the same
' patient's earlier treatments, then lists the errors and warnings it finds. The caller hands the
' record over through setHMVData before the form loads. The Load handler resets the status, then
' runs Check, checkDates and showResult in that order. Check and checkDates only set flags in the
' shared status structure; showResult turns those flags into error-tree nodes through AddError,
' and also sets fehler and warnung. When the form closes, fehler alone decides the error status
' stored for the record, and the error lines gathered in fehlertext feed the feedback template.
Imports System.Data.OleDb
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar.SuperGrid
Public Class HMKCheckvb
    ''' <summary>
    ''' Set when at least one error-level entry is raised, either by Check for tags 101/102 or by
    ''' showResult. It drives the result label, the feedback button and the status written in
    ''' FormClosed.
    ''' </summary>
    Private fehler As Boolean = False
    ''' <summary>
    ''' Set only by showResult for warning-level flags; it colours the result label orange but does
    ''' not affect the stored record status.
    ''' </summary>
    Private warnung As Boolean = False
    ''' <summary>
    ''' The record under test; Check also writes catalogue limits and allowed remedies into it,
    ''' which checkZuordnungPrimaer and checkZuordnungErgaenzend then read.
    ''' </summary>
    Private data As HMVData
    ''' <summary>
    ''' Flags collected by Check and checkDates; showResult maps each set flag to one error-tree
    ''' entry.
    ''' </summary>
    Private status As FehlerStatus
    ''' <summary>
    ''' One flag per rule; the matching tag and text for each one are fixed in showResult.
    ''' </summary>
    Structure FehlerStatus
        Dim GesamtmengeUeberschritten As Boolean 'Die Gesamtmenge des Regelfalls ist überschritten
        Dim EinzelmengePrimaerUeberschritten As Boolean 'Die Einzelmenge des primaären Heilmittels ist überschritten
        Dim EinzelmengeSekundaerUeberschritten As Boolean 'Die Einzelmenge des sekundären Heilmittels ist überschritten
        Dim SekHMnichtZulaessig As Boolean 'Der Heilmittelkatalog sieht kein ergänzendes Heilmittel vor
        Dim SekHMFalsch As Boolean
        Dim PrimHMFalsch As Boolean
        Dim behaStartVorRezeptdatum As Boolean 'Der Behandlungsstart liegt vor dem Verordnungsdatum
        Dim IndikationsSchlFalsch As Boolean 'Der Indikationsschlüssel ist ungültig
        Dim RezeptdatumAlt As Boolean 'Das Rezept ist älter als 30 Tage
        Dim zuordnungFehlt As Boolean 'Die Zuordnung der Leistung zum Heilmittelkatalog fehlt
    End Structure
    ''' <summary>
    ''' Accumulates the second text of every error-level (e = 0) entry, one per line, for the
    ''' feedback template sent by ButtonXRueckmeldung_Click.
    ''' </summary>
    Private fehlertext As String = ""
    ''' <summary>
    ''' The caller fills the patient, doctor, date, quantity and service fields. Check fills
    ''' hmVorrangig through freq_max from the catalogue row of the indication group.
    ''' </summary>
    Structure HMVData
        Dim HMVIdx As Integer
        Dim hmvTyp As Integer
        Dim patientIDX As Integer
        Dim patientName As String
        Dim arztIDX As Integer
        Dim arztName As String
        Dim rezeptDatum As Date
        Dim behandlStart As Date
        Dim hmvArt As String
        Dim indikationsschluessel As String
        Dim diagnose As String
        Dim Menge_1 As Integer
        Dim Menge_2 As Integer
        Dim Leistung_1 As String
        Dim Leistung_2 As String
        Dim Leistung_1_Text As String
        Dim Leistung_2_Text As String
        ''' <summary>
        ''' Holds up to three entries, resized in Check only for non-empty catalogue columns; it
        ''' stays Nothing when all three are empty.
        ''' </summary>
        Dim hmVorrangig() As String
        Dim hmOptional As String
        Dim hmErgaenzend As String
        Dim E_max As Integer
        Dim F_max As Integer
        Dim G_max As Integer
        Dim freq_min As Integer
        Dim freq_max As Integer
    End Structure
    ''' <summary>
    ''' Resets every flag, both summary booleans and the error text, so a check run starts from a
    ''' clean state; Load calls it before Check.
    ''' </summary>
    Private Sub initFehlerStatus()
        fehlertext = ""
        status.GesamtmengeUeberschritten = False
        status.EinzelmengePrimaerUeberschritten = False
        status.EinzelmengeSekundaerUeberschritten = False
        status.SekHMnichtZulaessig = False
        status.SekHMFalsch = False
        status.PrimHMFalsch = False
        status.behaStartVorRezeptdatum = False
        status.IndikationsSchlFalsch = False
        status.RezeptdatumAlt = False
        status.zuordnungFehlt = False
        fehler = False
        warnung = False
    End Sub
    Sub InitErrorProvider()
        ' Called by AddError until the styles are registered, so they are in place before AddError
        ' looks them up by name. The names "InfoStyle", "ErrorStyle" and "WarningStyle" must match
        ' those lookups. Text width is the tree width less 60 pixels, so a 400-pixel tree wraps at
        ' 340.
        Dim intErrorwidth As Integer = mainForm.AdvTreeErrorProvider.Size.Width
        Dim styleInfo As New DevComponents.DotNetBar.ElementStyle
        styleInfo.WordWrap = True
        styleInfo.Name = "InfoStyle"
        styleInfo.MaximumWidth = intErrorwidth - 60
        styleInfo.TextColor = Color.FromKnownColor(KnownColor.HotTrack)
        mainForm.AdvTreeErrorProvider.Styles.Add(styleInfo)

        Dim styleError As New DevComponents.DotNetBar.ElementStyle
        styleError.WordWrap = True
        styleError.Name = "ErrorStyle"
        styleError.MaximumWidth = intErrorwidth - 60
        styleError.TextColor = Color.Red
        mainForm.AdvTreeErrorProvider.Styles.Add(styleError)

        Dim styleWarning As New DevComponents.DotNetBar.ElementStyle
        styleWarning.WordWrap = True
        styleWarning.Name = "WarningStyle"
        styleWarning.MaximumWidth = intErrorwidth - 60
        styleWarning.TextColor = Color.Orange
        mainForm.AdvTreeErrorProvider.Styles.Add(styleWarning)

    End Sub
    ''' <summary>
    ''' Adds one error-tree node with the tag as its name, and a child node holding txt3. e selects
    ''' the severity: 0 is an error (red style, appends txt2 to fehlertext), 1 is a warning
    ''' (orange), and 2 or any other value uses the info style. The two images are bullet_bulb_on
    ''' for 2 and bullet_error for 1 or any other non-zero value.
    ''' </summary>
    Sub AddError(ByVal tag As Integer, ByVal e As Integer, ByVal txt1 As String, ByVal txt2 As String, ByVal txt3 As String)
        Dim n As New Node

        ' The styles are registered lazily on first use; checking for only one of the three names
        ' works because InitErrorProvider adds all three together.
        If mainForm.AdvTreeErrorProvider.Styles("WarningStyle") Is Nothing Then InitErrorProvider()
        ' When a node named after this tag is already found, the whole method does nothing, so the
        ' same tag cannot add its text to fehlertext twice.
        n = mainForm.AdvTreeErrorProvider.FindNodeByName(tag.ToString)

        If n Is Nothing Then
            n = New Node

            n.Name = tag.ToString
            n.Text = txt1 & " : " & txt2
            If e = 0 Then
                n.Image = My.Resources.bullet_delete
                fehlertext = fehlertext & txt2 & vbNewLine
            ElseIf e = 1 Then
                n.Image = My.Resources.bullet_error
            ElseIf e = 2 Then
                n.Image = My.Resources.bullet_bulb_on
            Else
                n.Image = My.Resources.bullet_error
            End If

            Dim n1 As New Node(txt3)
            n1.FullRowBackground = True
            If e = 0 Then
                n1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("ErrorStyle")
                n.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("ErrorStyle")
            ElseIf e = 1 Then
                n1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningStyle")
                n.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("WarningStyle")
            ElseIf e = 2 Then
                n1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
                n.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
            Else
                n1.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
                n.Cells(0).StyleNormal = mainForm.AdvTreeErrorProvider.Styles("InfoStyle")
            End If
            n.Nodes.Add(n1)
            ' The node is added to this form's own tree, while the lookup and the styles use
            ' mainForm's tree.
            AdvTreeError.Nodes.Add(n)
        End If

    End Sub
    ''' <summary>
    ''' Runs a query against the catalogue connection and returns the first column of every row as
    ''' strings. The result is Nothing when there are no rows or when the query throws, because s
    ''' starts as Nothing. Callers must test for Nothing before indexing.
    ''' </summary>
    Public Shared Function runSelectSql(Sqlcmd As String) As String()
        Dim dataQueryCon As New OleDbConnection
        Dim dataQueryCmd As New OleDbCommand
        Dim dataQueryReader As OleDbDataReader

        Dim cnt As Integer = 0
        Dim s() As String = Nothing

        dataQueryCon.ConnectionString = My.Settings.hmkConnectionString
        dataQueryCmd.Connection = dataQueryCon

        Try
            dataQueryCon.Open()
            dataQueryCmd.CommandText = Sqlcmd
            dataQueryReader = dataQueryCmd.ExecuteReader()

            ' The array grows by one slot per row, so three rows give s(0..2).
            While dataQueryReader.Read()
                ReDim Preserve s(cnt)
                s(cnt) = dataQueryReader(0).ToString
                cnt += 1
            End While
            dataQueryCon.Close()
        Catch ex As Exception
            ' Failures are only logged, never rethrown, so callers cannot tell a failed query from
            ' an empty result.
            logfile.log("sql", ex.ToString)
        Finally
            ' The connection is closed here even after an exception; a second Close on a
            ' connection that is already closed has no effect.
            dataQueryCon.Close()
        End Try

        Return s

    End Function
    ''' <summary>
    ''' Reads the first r columns of every row into an array indexed (column, row). Rows must be the
    ''' last dimension because ReDim Preserve can only resize the last one.
    ''' </summary>
    Public Shared Function runSelectMultiColSql(Sqlcmd As String, r As Integer) As String(,)
        Dim dataQueryCon As New OleDbConnection
        Dim dataQueryCmd As New OleDbCommand
        Dim dataQueryReader As OleDbDataReader

        Dim cnt As Integer = 0
        Dim zcnt As Integer
        ' Pre-sized to one row, so a query with no rows or a failing query still returns an r×1
        ' array of Nothing strings, not Nothing.
        Dim s(r - 1, 0) As String

        dataQueryCon.ConnectionString = My.Settings.hmkConnectionString
        dataQueryCmd.Connection = dataQueryCon

        Try
            dataQueryCon.Open()
            dataQueryCmd.CommandText = Sqlcmd
            dataQueryReader = dataQueryCmd.ExecuteReader()

            While dataQueryReader.Read()
                ' With r = 2 and three rows, the final array is s(1, 2), which holds 2 columns × 3
                ' rows.
                ReDim Preserve s(r - 1, cnt)
                For zcnt = 0 To r - 1
                    ' Convert.ToString maps DBNull to an empty string, so NULL columns show up as
                    ' "".
                    s(zcnt, cnt) = Convert.ToString(dataQueryReader(zcnt))
                Next
                cnt += 1
            End While
            dataQueryCon.Close()
        Catch ex As Exception
            logfile.log("sql", ex.ToString)
        Finally
            dataQueryCon.Close()
        End Try

        Return s

    End Function
    ''' <summary>
    ''' Must be called before the form is shown, because the Load handler reads data immediately.
    ''' The structure is copied, so later changes made by Check stay in this form.
    ''' </summary>
    Public Sub setHMVData(s As HMVData)
        data = s
    End Sub
    Private Sub HMKCheckvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TextBoxXIndikationsschluessel.Text = data.indikationsschluessel
        TextBoxXVerordnungsart.Text = data.hmvArt
        TextBoxXPatientName.Text = data.patientName
        TextBoxXArztName.Text = data.arztName
        TextBoxXRezeptdatum.Text = data.rezeptDatum.ToShortDateString
        TextBoxXBehandlStart.Text = data.behandlStart.ToShortDateString

        ' The order matters: status must be reset before Check and checkDates set flags, and
        ' showResult must run last to report them.
        initFehlerStatus()
        Check()
        checkDates()
        showResult()
    End Sub
    ''' <summary>
    ''' Validates the indication key: its first three characters must match a group of catalogue
    ''' category 18. On success it returns True with gruppe set to those three characters. A fourth
    ''' character, when present, is returned in LSympt. For a key "ABCx", gruppe becomes "ABC" and
    ''' LSympt becomes "x".
    ''' </summary>
    Private Function checkIndiKey(ByRef gruppe As String, ByRef LSympt As String) As Boolean
        Dim cnt As Integer = 0

        ' The group list is loaded before the length check, so the query runs even when the key is
        ' too short.
        Dim gruppen As String() = hmkCheckvb.runSelectSql("SELECT gruppe FROM  hmk WHERE kategorie = 18")

        ' Keys shorter than three characters fail at once; LSympt is left as the caller passed it.
        If Not data.indikationsschluessel.Length >= 3 Then
            gruppe = ""
            checkIndiKey = False
            Exit Function
        End If

        ' Only a key of exactly four characters yields a fourth-character value; longer keys still
        ' validate on their first three characters, and LSympt is set to "".
        If data.indikationsschluessel.Length = 4 Then
            LSympt = data.indikationsschluessel.Substring(3, 1)
        Else
            LSympt = ""
        End If

        Dim s As String = data.indikationsschluessel.Substring(0, 3)

        ' Nothing means the category query returned no rows or failed; either way the key is
        ' rejected.
        If gruppen Is Nothing Then
            gruppe = ""
            Return False
        End If

        For cnt = 0 To gruppen.Length - 1
            If s = gruppen(cnt) Then
                gruppe = s
                Return True
            End If
        Next

        gruppe = ""
        Return False

    End Function
    ''' <summary>
    ''' Runs all catalogue checks for a valid key. It shows the group and symptom texts, loads the
    ''' catalogue limits into data and checks each prescribed service against the allowed remedies.
    ''' It lists earlier treatments while adding up their quantities, then compares quantities with
    ''' the limits. An invalid key skips all of this and only sets IndikationsSchlFalsch.
    ''' </summary>
    Private Sub Check()
        Dim cnt As Integer = 0
        Dim gruppe As String = ""
        Dim LSympt As String = ""

        Dim zuordnung_prim As String
        Dim zuordnung_sek As String

        Dim Einzelmenge_prim As Integer = 0
        Dim Einzelmenge_sek As Integer = 0


        If checkIndiKey(gruppe, LSympt) Then
            Dim hmk_row As String = "SELECT gruppe_text,gruppe_erlauterung FROM  hmk WHERE gruppe = """ & gruppe & """"
            Dim hmk_text As String(,) = hmkCheckvb.runSelectMultiColSql(hmk_row, 2)
            ' Row 0 of the (column, row) result, taken as its two columns: the group text and its
            ' explanation.
            Dim hmkinfo() As String = sql.SQL.getDatensatz(hmk_text, 0)
            RichTextBoxIndikationsschluessel.AppendText(hmkinfo(0))
            RichTextBoxIndikationsschluessel.AppendText(vbCrLf)
            RichTextBoxIndikationsschluessel.AppendText(hmkinfo(1))
            If Not LSympt = "" Then
                ' LSympt is put into the query as a quoted string. No matching row and a failing query both
                ' return Nothing, and either case shows the "falsch angegeben" text.
                Dim leitsymp As String() = hmkCheckvb.runSelectSql("SELECT leitsymptomatik_text FROM  hmk WHERE leitsymptomatik = """ & LSympt & """ and gruppe = """ & gruppe & """")
                If Not leitsymp Is Nothing Then
                    RichTextBoxLeitsymptomatik.AppendText(leitsymp(0))
                Else
                    RichTextBoxLeitsymptomatik.AppendText("Die Leitsymptomatik wurde falsch angegeben")
                End If
            Else
                RichTextBoxLeitsymptomatik.AppendText("Es wurde keine Leitsymptomatik angegeben")
            End If

            ' The whole catalogue row for the group, read as 19 columns. By position, columns 9–11
            ' are the three entries for LabelVorrangig, 12 and 13 the optional and supplementary
            ' remedies, and 14–18 the five numeric limits.
            Dim hilfsmittelPrimErgz As String() = sql.SQL.getDatensatz(hmkCheckvb.runSelectMultiColSql("SELECT * FROM  hmk WHERE gruppe = """ & gruppe & """", 19), 0)

            LabelVorrangig.Text = hilfsmittelPrimErgz(9) & "," & hilfsmittelPrimErgz(10) & "," & hilfsmittelPrimErgz(11)
            LabelOptional.Text = hilfsmittelPrimErgz(12)
            LabelErgaenzend.Text = hilfsmittelPrimErgz(13)
            LabelErst.Text = hilfsmittelPrimErgz(14)
            LabelFolge.Text = hilfsmittelPrimErgz(15)
            LabelGesamt.Text = hilfsmittelPrimErgz(16)
            LabelMin.Text = hilfsmittelPrimErgz(17)
            LabelMax.Text = hilfsmittelPrimErgz(18)

            ' Each slot is created only when its column is non-empty. If column 9 is empty but
            ' column 10 is not, the array gets two slots with slot 0 left as Nothing.
            If Not hilfsmittelPrimErgz(9) = "" Then
                ReDim Preserve data.hmVorrangig(0)
                data.hmVorrangig(0) = hilfsmittelPrimErgz(9)
            End If
            If Not hilfsmittelPrimErgz(10) = "" Then
                ReDim Preserve data.hmVorrangig(1)
                data.hmVorrangig(1) = hilfsmittelPrimErgz(10)
            End If
            If Not hilfsmittelPrimErgz(11) = "" Then
                ReDim Preserve data.hmVorrangig(2)
                data.hmVorrangig(2) = hilfsmittelPrimErgz(11)
            End If
            data.hmOptional = hilfsmittelPrimErgz(12)
            data.hmErgaenzend = hilfsmittelPrimErgz(13)
            ' The numeric limits come from text columns; E_max, F_max and G_max are the bounds
            ' compared in the quantity check further down.
            data.E_max = tools.tools.saveCastToInteger(hilfsmittelPrimErgz(14))
            data.F_max = tools.tools.saveCastToInteger(hilfsmittelPrimErgz(15))
            data.G_max = tools.tools.saveCastToInteger(hilfsmittelPrimErgz(16))
            data.freq_min = tools.tools.saveCastToInteger(hilfsmittelPrimErgz(17))
            data.freq_max = tools.tools.saveCastToInteger(hilfsmittelPrimErgz(18))

            'Menge und Leistung für die primäre Position
            If Not data.Menge_1 = 0 Then
                ' The current primary quantity starts the running total that the history loop
                ' extends and G_max limits.
                Einzelmenge_prim = Einzelmenge_prim + data.Menge_1
                ' Single quotes in the service code are doubled so the value stays inside the SQL
                ' string literal.
                zuordnung_prim = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Zuordnung_HMK  FROM [DALDEMEX].[dbo].[Verguetungssaetze_Neu] where Position = '" & Replace(data.Leistung_1, "'", "''") & "'")
                ' An empty or Nothing mapping adds the grid row with "Zuordnung nicht vorhanden"
                ' and raises the missing-mapping warning, not an error.
                If zuordnung_prim <> "" And Not zuordnung_prim Is Nothing Then
                    Dim idx As Integer = tools.tools.saveCastToInteger(zuordnung_prim)
                    Dim hmName As String() = runSelectSql("SELECT Heilmittel FROM heilmittel WHERE IDX = " & idx.ToString)
                    If Not hmName Is Nothing Then
                        SuperGridControlHeilmittel.PrimaryGrid.Rows.Add(New GridRow(data.Menge_1.ToString, data.Leistung_1, data.Leistung_1_Text, hmName(0)))
                        'Zuordnung HMK prüfen
                        If Not checkZuordnungPrimaer(hmName(0)) Then
                            AddError(101, 0, "Fehler", "Das verordnete primaere Heilmittel entspricht nicht dem Heilmittelkatalog", "")
                            fehler = True
                        End If
                    Else
                        SuperGridControlHeilmittel.PrimaryGrid.Rows.Add(New GridRow(data.Menge_1.ToString, data.Leistung_1, data.Leistung_1_Text, "Zuordnung nicht vorhanden"))
                        ' Row index 0 is correct here because the primary position is always the
                        ' first row added to this grid.
                        tools.SuperGrid.setCellColor(SuperGridControlHeilmittel, 0, "Heilmittel_HMK", Color.Orange)
                        status.zuordnungFehlt = True
                    End If
                Else
                    SuperGridControlHeilmittel.PrimaryGrid.Rows.Add(New GridRow(data.Menge_1.ToString, data.Leistung_1, data.Leistung_1_Text, "Zuordnung nicht vorhanden"))
                    tools.SuperGrid.setCellColor(SuperGridControlHeilmittel, 0, "Heilmittel_HMK", Color.Orange)
                    status.zuordnungFehlt = True
                End If

            End If

            'Menge und Leistung für die sekundäre Position
            If Not data.Menge_2 = 0 Then
                ' The secondary position may be row 0 or row 1 depending on whether Menge_1 was
                ' zero, which is why the colouring below uses the last row index.
                Einzelmenge_sek = Einzelmenge_sek + data.Menge_2
                zuordnung_sek = sql.SQL.runSelectAtomicSql("Minezo", "SELECT Zuordnung_HMK  FROM [DALDEMEX].[dbo].[Verguetungssaetze_Neu] where Position = '" & Replace(data.Leistung_2, "'", "''") & "'")
                If zuordnung_sek <> "" And Not zuordnung_sek Is Nothing Then
                    Dim idx As Integer = tools.tools.saveCastToInteger(zuordnung_sek)
                    Dim hmName As String() = runSelectSql("SELECT Heilmittel FROM heilmittel WHERE IDX = " & idx.ToString)
                    If Not hmName Is Nothing Then
                        SuperGridControlHeilmittel.PrimaryGrid.Rows.Add(New GridRow(data.Menge_2.ToString, data.Leistung_2, data.Leistung_2_Text, hmName(0)))

                        ' Raises SekHMnichtZulaessig when the catalogue allows no supplementary
                        ' remedy; the check against hmErgaenzend that follows can add error 102 as
                        ' well.
                        checkHMSekundaer(hmName(0))
                        'Zuordnung HMK prüfen
                        If Not checkZuordnungErgaenzend(hmName(0)) Then
                            AddError(102, 0, "Fehler", "Das verordnete ergänzende Heilmittel entspricht nicht dem Heilmittelkatalog", "")
                            fehler = True
                        End If
                    Else
                        SuperGridControlHeilmittel.PrimaryGrid.Rows.Add(New GridRow(data.Menge_2.ToString, data.Leistung_2, data.Leistung_2_Text, "Zuordnung nicht vorhanden"))
                        tools.SuperGrid.setCellColor(SuperGridControlHeilmittel, SuperGridControlHeilmittel.PrimaryGrid.Rows.Count - 1, "Heilmittel_HMK", Color.Orange)
                        status.zuordnungFehlt = True
                    End If
                Else
                    SuperGridControlHeilmittel.PrimaryGrid.Rows.Add(New GridRow(data.Menge_2.ToString, data.Leistung_2, data.Leistung_2_Text, "Zuordnung nicht vorhanden"))
                    tools.SuperGrid.setCellColor(SuperGridControlHeilmittel, SuperGridControlHeilmittel.PrimaryGrid.Rows.Count - 1, "Heilmittel_HMK", Color.Orange)
                    status.zuordnungFehlt = True
                End If
            End If

            'Historie prüfen
            Dim hmv_row As String = "SELECT * FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] WHERE Indikationsschluessel LIKE '" & gruppe & "%' and Patient = " & data.patientIDX.ToString & " and arzt = " & data.arztIDX.ToString & " and HMVTyp = 18 and  Rezept_Datum < '" & data.rezeptDatum.ToShortDateString & "'"
            ' The history query selects only earlier prescriptions whose key starts with the same
            ' group, for the same patient and doctor and type 18. Each record is read as 31
            ' columns.
            Dim hmv_text As String(,) = sql.SQL.runSelectMultiColSql("Minezo", hmv_row, 31)

            ' cnt also serves as the history-grid row index; this holds because exactly one grid
            ' row is added per record, in the same order.
            For cnt = 0 To sql.SQL.getAnzahlDatensaetze(hmv_text) - 1
                Dim infos() As String = sql.SQL.getDatensatz(hmv_text, cnt)
                ' Column 3 holds the prescription date; a value that does not parse makes
                ' DateTime.Parse throw.
                Dim d = DateTime.Parse(infos(3))


                SuperGridControlHistorie.PrimaryGrid.Rows.Add(New GridRow(d.ToShortDateString, infos(14), infos(8), "", "", "", ""))

                ' infos(0) is the treatment key used to load that treatment's remedy rows (types 0
                ' and 1).
                hmv_row = "SELECT *  FROM [DALDEMEX].[dbo].[Heilmittel] where (HMType = 0 or HMType = 1) and Behandlung_IDX = " & infos(0).ToString
                Dim hm_text As String(,) = sql.SQL.runSelectMultiColSql("Minezo", hmv_row, 9)

                Dim c As Integer
                For c = 0 To sql.SQL.getAnzahlDatensaetze(hm_text) - 1
                    Dim hmv() As String = sql.SQL.getDatensatz(hm_text, c)
                    ' Column 8 decides the position: 0 fills the primary cells, 1 the secondary
                    ' ones, and any other value is ignored. Column 3 gives the name and column 2
                    ' the quantity, which is added to the matching running total.
                    If tools.tools.saveCastToInteger(hmv(8)) = 0 Then
                        tools.SuperGrid.setCellContent(SuperGridControlHistorie, cnt, "primHM", hmv(3))
                        tools.SuperGrid.setCellContent(SuperGridControlHistorie, cnt, "primHMMenge", hmv(2))
                        Einzelmenge_prim = Einzelmenge_prim + tools.tools.saveCastToInteger(hmv(2))
                    End If
                    If tools.tools.saveCastToInteger(hmv(8)) = 1 Then
                        tools.SuperGrid.setCellContent(SuperGridControlHistorie, cnt, "secHM", hmv(3))
                        tools.SuperGrid.setCellContent(SuperGridControlHistorie, cnt, "secHMMenge", hmv(2))
                        Einzelmenge_sek = Einzelmenge_sek + tools.tools.saveCastToInteger(hmv(2))
                    End If
                Next
            Next

            'Mengencheck
            LabelVerordnungsmengeEinzelPrimaer.Text = data.Menge_1.ToString
            ' The plain quantities are set first and then overwritten below with an OK or exceeded
            ' suffix.
            LabelVerordnungsmengeEinzelSekundaer.Text = data.Menge_2.ToString

            ' Only the exact text "Erstverordnung" selects the E_max limit; every other value of
            ' hmvArt, including empty, is checked against F_max.
            If data.hmvArt = "Erstverordnung" Then
                If data.Menge_1 <= data.E_max Then
                    LabelVerordnungsmengeEinzelPrimaer.Text = data.Menge_1.ToString & " (OK) "
                    LabelVerordnungsmengeEinzelPrimaer.ForeColor = Color.Green
                Else
                    LabelVerordnungsmengeEinzelPrimaer.Text = data.Menge_1.ToString & " (Verordnungsmenge Erstverordnung ist überschritten!) "
                    LabelVerordnungsmengeEinzelPrimaer.ForeColor = Color.Red
                    status.EinzelmengePrimaerUeberschritten = True
                End If
                ' A zero secondary quantity always passes, because 0 is never above a non-negative
                ' limit.
                If data.Menge_2 <= data.E_max Then
                    LabelVerordnungsmengeEinzelSekundaer.Text = data.Menge_2.ToString & " (OK) "
                    LabelVerordnungsmengeEinzelSekundaer.ForeColor = Color.Green
                Else
                    LabelVerordnungsmengeEinzelSekundaer.Text = data.Menge_2.ToString & " (Verordnungsmenge Erstverordnung ist überschritten!) "
                    LabelVerordnungsmengeEinzelSekundaer.ForeColor = Color.Red
                    status.EinzelmengeSekundaerUeberschritten = True
                End If
            Else
                If data.Menge_1 <= data.F_max Then
                    LabelVerordnungsmengeEinzelPrimaer.Text = data.Menge_1.ToString & " (OK) "
                    LabelVerordnungsmengeEinzelPrimaer.ForeColor = Color.Green
                Else
                    LabelVerordnungsmengeEinzelPrimaer.Text = data.Menge_1.ToString & " (Verordnungsmenge Folgeverordnung ist überschritten!) "
                    LabelVerordnungsmengeEinzelPrimaer.ForeColor = Color.Red
                    status.EinzelmengePrimaerUeberschritten = True
                End If
                If data.Menge_2 <= data.F_max Then
                    LabelVerordnungsmengeEinzelSekundaer.Text = data.Menge_2.ToString & " (OK) "
                    LabelVerordnungsmengeEinzelSekundaer.ForeColor = Color.Green
                Else
                    LabelVerordnungsmengeEinzelSekundaer.Text = data.Menge_2.ToString & " (Verordnungsmenge Folgeverordnung ist überschritten!) "
                    LabelVerordnungsmengeEinzelSekundaer.ForeColor = Color.Red
                    status.EinzelmengeSekundaerUeberschritten = True

                End If
            End If

            ' The total is the current primary quantity plus all earlier primary quantities. For
            ' example, 6 now plus 10 and 6 from history gives 22; with G_max = 18 the label turns
            ' red and GesamtmengeUeberschritten is set.
            LabelVerordnungsmengeGesamt.Text = Einzelmenge_prim.ToString
            If Einzelmenge_prim <= data.G_max Then
                LabelVerordnungsmengeGesamt.ForeColor = Color.Green
                LabelVerordnungsmengeGesamt.Text = Einzelmenge_prim.ToString & " (OK)"
            Else
                LabelVerordnungsmengeGesamt.ForeColor = Color.Red
                LabelVerordnungsmengeGesamt.Text = Einzelmenge_prim.ToString & " (Gesamtmenge ist überschritten)"
                status.GesamtmengeUeberschritten = True
            End If
        Else
            ' With an invalid key no catalogue data is loaded, so data keeps its zero limits and
            ' empty remedy fields.
            status.IndikationsSchlFalsch = True
        End If

    End Sub
    ''' <summary>
    ''' Only tests whether the catalogue row names any supplementary remedy; an empty hmErgaenzend
    ''' means no secondary remedy is allowed at all.
    ''' </summary>
    Private Sub checkHMSekundaer(ByVal zuordnung As String)
        If data.hmErgaenzend = "" Then
            status.SekHMnichtZulaessig = True
            Return
        End If
    End Sub

    ''' <summary>
    ''' Sets the date flags: the treatment started before the prescription date, or the prescription
    ''' date lies more than 30 days back.
    ''' </summary>
    Private Sub checkDates()
        If data.behandlStart < data.rezeptDatum Then
            status.behaStartVorRezeptdatum = True
        End If
        Dim hmvdate As Date = Date.Now
        ' The cutoff keeps the current time of day. If the check runs at 10:00, a prescription
        ' dated exactly 30 days earlier counts as 00:00 of that day and is older than the cutoff,
        ' so it is flagged.
        Dim pendeldatum As Date = hmvdate.Subtract(New TimeSpan(30, 0, 0, 0))
        If data.rezeptDatum < pendeldatum Then
            status.RezeptdatumAlt = True
        End If

    End Sub

    ''' <summary>
    ''' Maps each status flag to a fixed tag and text in AddError, then sets the summary label and
    ''' the feedback button.
    ''' </summary>
    Private Sub showResult()
        ' Tags 0–7 are error level and set fehler; tags 10 and 11 are warnings and set warnung.
        ' Tags 101/102 are raised directly inside Check.
        If status.GesamtmengeUeberschritten = True Then AddError(0, 0, "Fehler", "Die Gesamtmenge des Regelfalls ist überschritten", "") : fehler = True
        If status.EinzelmengePrimaerUeberschritten = True Then AddError(1, 0, "Fehler", "Die Einzelmenge des primaären Heilmittels ist überschritten", "") : fehler = True
        If status.EinzelmengeSekundaerUeberschritten = True Then AddError(2, 0, "Fehler", "Die Einzelmenge des sekundären Heilmittels ist überschritten", "") : fehler = True
        If status.SekHMnichtZulaessig = True Then AddError(3, 0, "Fehler", "Der Heilmittelkatalog sieht kein ergänzendes Heilmittel vor", "") : fehler = True
        If status.behaStartVorRezeptdatum = True Then AddError(6, 0, "Fehler", "Der Behandlungsstart liegt vor dem Verordnungsdatum", "") : fehler = True
        If status.IndikationsSchlFalsch = True Then AddError(7, 0, "Fehler", "Der Indikationsschlüssel ist ungültig", "") : fehler = True
        If status.RezeptdatumAlt = True Then AddError(10, 1, "Warnung", "Achtung, das Rezept ist älter als 30 Tage", "") : warnung = True
        If status.zuordnungFehlt = True Then AddError(11, 1, "Warnung", "Die Zuordnung der Leistung zum Heilmittelkatalog fehlt", "") : warnung = True

        ' A warning colours the label orange, but the error branch below runs afterwards and
        ' overrides it, so errors always win.
        If warnung = True Then LabelResultat.Text = "Hinweise vorhanden" : LabelResultat.ForeColor = Color.Orange

        ' The feedback button is shown only when errors exist; warnings alone leave it hidden.
        If fehler = True Then
            LabelResultat.Text = "Fehler vorhanden"
            LabelResultat.ForeColor = Color.Red
            ButtonXRueckmeldung.Visible = True
        Else
            ButtonXRueckmeldung.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' The primary remedy is accepted when it equals any of the listed entries or the optional
    ''' remedy; the comparison is an exact string match.
    ''' </summary>
    Private Function checkZuordnungPrimaer(ByVal zuordnung As String) As Boolean
        Dim i As Integer
        ' Nothing here means the catalogue row listed no entries in columns 9–11, so only the
        ' optional remedy can match.
        If Not data.hmVorrangig Is Nothing Then
            For i = 0 To data.hmVorrangig.Length - 1

                If data.hmVorrangig(i) = zuordnung Then
                    Return True
                End If

            Next
        End If
        If data.hmOptional = zuordnung Then
            Return True
        End If

        Return False
    End Function
    ''' <summary>
    ''' The secondary remedy is accepted only on an exact match with the single supplementary remedy
    ''' named in the catalogue.
    ''' </summary>
    Private Function checkZuordnungErgaenzend(ByVal zuordnung As String) As Boolean
        If data.hmErgaenzend = zuordnung Then
            Return True
        End If

        Return False
    End Function

    Private Sub ButtonXRueckmeldung_Click(sender As Object, e As EventArgs) Handles ButtonXRueckmeldung.Click
        ' Sends the record key and the accumulated error lines to the feedback template
        ' "Rueckmeldung.rtf" in the therapy report folder.
        rueckmeldungStart.fillTemplate(data.HMVIdx, Jalnevan.Therapiebericht_Path & "\" & "Rueckmeldung.rtf", fehlertext, True)

    End Sub

    Private Sub HMKCheckvb_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Only errors set the stored error bit and put the record on the error output list; a run
        ' with warnings only clears both.
        If fehler = True Then
            HMVStatus.setHMVStatus(data.HMVIdx, HMVStatus.eStatusBit.Fehlerstatus, 1)
            HMVStatus.addHMVErrorToAusgabe(data.HMVIdx)
        Else
            HMVStatus.setHMVStatus(data.HMVIdx, HMVStatus.eStatusBit.Fehlerstatus, 0)
            HMVStatus.removeHMVErrorFromAusgabe(data.HMVIdx)
        End If

    End Sub
End Class
