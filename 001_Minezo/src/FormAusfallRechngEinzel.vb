' Builds one invoice for a single prescription record, in one of the two kinds named by eRgTyp. On
' load it resolves the owning therapist, draws the next invoice number, looks up the patient with
' SQL, fills the sender and recipient fields and seeds the grid for the chosen kind. berechnen
' recomputes line and invoice totals after each seeded row and each grid edit. The preview button
' packs the grid columns and header fields into a replacement table, passes them to
' zuzahlungStart.ZuzahlungStart with the template and target path, and then SaveToDatabase writes
' the invoice row. __rechngIDX ties repeated previews to that one row.
Imports TX_Text_Control_Words_Express
Imports tools.tools
Imports sql.SQL
Imports tools.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid
Imports sql.verordnung
Imports sql
Public Class FormAusfallRechngEinzel
    ''' <summary>
    ''' All four values are read in the Load handler, so they must be set here, before the form is
    ''' shown.
    ''' </summary>
    Sub New(i As Integer, m As Integer, typ As eRgTyp, zuzahlung As Double)
        MyBase.New()

        InitializeComponent()
        Me.__verordnungID = i
        Me.__menge = m
        Me.__Typ = typ
        Me.__zuzahlung = zuzahlung
    End Sub
    Private __verordnungID As Integer = 0
    Private __menge As Integer = 0
    Private __zuzahlung As Double
    Private __rechngNr As Integer = 0
    Private __Typ As eRgTyp
    Private __template As String = ""
    Private __target_file_prefix As String = ""
    Private __therapeut As Integer
    Private __RgTyp As String = ""
    ''' <summary>
    ''' Stays 0 until the first successful insert. After that, SaveToDatabase updates this row
    ''' instead of inserting another one.
    ''' </summary>
    Private __rechngIDX As Integer = 0
    ''' <summary>
    ''' Returns one grid column as a string array. Deleted rows are purged first so that the row
    ''' count matches the readable rows. With no rows, ReDim Str(-1) yields an empty array.
    ''' </summary>
    Private Function getCollumn(col As Integer) As Object
        Dim i As Integer
        Dim Str() As String = {}
        Dim R As Integer

        SuperGridControl1.PrimaryGrid.PurgeDeletedRows()
        R = SuperGridControl1.PrimaryGrid.Rows.Count
        ReDim Str(R - 1)
        For i = 0 To R - 1
            Str(i) = tools.SuperGrid.getCellContent(SuperGridControl1, i, col)
        Next

        Return Str
    End Function

    ''' <summary>
    ''' For each row, column 5 is set to column 1 (quantity) times column 4 (unit price), and these
    ''' products are summed as net. VAT is a fixed 19% of net: 3 × 12.5 gives 37.5; a net of 100
    ''' gives 19 VAT and 119 gross.
    ''' </summary>
    Private Sub berechnen()

        Dim count As Integer
        count = SuperGridControl1.PrimaryGrid.Rows.Count

        Dim i As Integer
        Dim Menge As Integer
        Dim EPreis As Double
        Dim GPreis As Double
        Dim GesamtNetto As Double = 0
        Dim MWST As Double
        Dim GesamtBrutto As Double
        For i = 0 To count - 1
            '1. Spalte Menge: 
            Try
                ' A non-numeric or empty cell makes the conversion throw, so the row counts as
                ' quantity 0 and adds nothing to the total.
                Menge = Convert.ToInt32(tools.SuperGrid.getCellContent(SuperGridControl1, i, 1))
            Catch ex As Exception
                Menge = 0
            End Try
            '4. Spalte EPreis
            Try
                EPreis = Convert.ToDouble(tools.SuperGrid.getCellContent(SuperGridControl1, i, 4))
            Catch ex As Exception
                EPreis = 0
            End Try

            GPreis = Menge * EPreis
            GesamtNetto = GesamtNetto + GPreis
            ' The line total goes back in the current culture's default number format, not through
            ' ReformatDoubleDE.
            tools.SuperGrid.setCellContent(SuperGridControl1, i, 5, GPreis.ToString)
        Next
        TextBoxXGesamtNetto.Text = ReformatDoubleDE(GesamtNetto)
        MWST = GesamtNetto * 0.19
        GesamtBrutto = GesamtNetto + MWST
        TextBoxXMehrwertsteuer.Text = ReformatDoubleDE(MWST)
        TextBoxXGesamtBrutto.Text = ReformatDoubleDE(GesamtBrutto)

    End Sub

    Private Sub FormAusfallRechngEinzel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim KTF As String
        Dim RefLeistNr As String

        Try
            ' If the owner lookup throws, therapist 0 is used for the number lookup and the user
            ' data lookup below.
            __therapeut = LoadEigentuemerForVerordnung(__verordnungID)
        Catch
            __therapeut = 0

        End Try

        ' A number is drawn each time the form loads, whether or not an invoice is later saved.
        __rechngNr = ausfallRechng.getNextPrivatRechnungNummer(__therapeut)


        TextBoxXRGNummer.Text = __rechngNr.ToString
        TextBoxXVerordnungIDX.Text = __verordnungID
        RefLeistNr = "SELECT [Patient] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " & __verordnungID.ToString

        KTF = sql.SQL.runSelectAtomicSql("Minezo", RefLeistNr)


        ' An empty or blank patient ID stops the load here, leaving the grid empty and the totals
        ' unset.
        If KTF = " " Or KTF = "" Or KTF Is Nothing Then
            UserErr("Der Patient konnte nicht gefunden werden", "Datenbankfehler")
            Exit Sub
        End If

        Dim pat() As String
        pat = LoadPatientFullRowFromID(saveCastToInteger(KTF))

        Dim th As String()
        th = LoadUserDataFullRowFromIDX(__therapeut)

        ' These fixed indexes of the user row fill the sender block. The IK value also becomes a
        ' folder name in the first invoice kind's target path.
        TextBoxXRgName.Text = th(3)
        TextBoxXRGStrasse.Text = th(7)
        TextBoxXRGPLZ.Text = th(8)
        TextBoxXRGOrt.Text = th(9)
        TextBoxXIK.Text = th(4)

        TextBoxXPatientName.Text = pat(2)
        TextBoxXPatientVorname.Text = pat(3)
        TextBoxXPatientStrasse.Text = pat(5)
        TextBoxXPatientPLZ.Text = pat(6)
        TextBoxXPatientOrt.Text = pat(7)

        'umleiten der Rechnung an einen anderen Empfänger? Wenn ja, daten setzen!
        If pat(16) = "True" Then
            ' Only the exact string "True" in pat(16) redirects the invoice. The Enabled state of
            ' the recipient group later decides which address the preview uses.
            GroupBoxPatient.Enabled = False
            GroupBoxRechnungsempfänger.Enabled = True

            TextBoxXRechnungName.Text = pat(18)
            TextBoxXRechnungVorname.Text = pat(19)
            TextBoxXRechnungStrasse.Text = pat(20)
            TextBoxXRechnungPLZ.Text = pat(21)
            TextBoxXRechnungOrt.Text = pat(22)
        Else
            GroupBoxPatient.Enabled = True
            GroupBoxRechnungsempfänger.Enabled = False

        End If


        ' The date is stored as display text in the current culture and passed to the invoice as
        ' is.
        TextBoxXRGDatum.Text = (DateTime.Now).ToShortDateString

        'heilmittel aus der Verordnung lesen und eintragen
        Dim decl = GetHeilmittelData(__verordnungID)
        Dim i

        ' The invoice kind selects the template, the output path prefix and the type text stored
        ' with the invoice row.
        If __Typ = eRgTyp.Ausfallrechnung Then
            __template = Template_Path & "\Ausfallrechnung.rtf"
            __target_file_prefix = Ausfallrechnungen_Path & "\" & TextBoxXIK.Text & "\Ausfallrechnung_"
            __RgTyp = "Ausfallrechnung"
            For i = 0 To getAnzahlDatensaetze(decl) - 1
                Dim ARow() As String
                ARow = getDatensatz(decl, i)

                Dim Menge_HM As Integer = 0
                ' The constructor quantity is preset only where ARow(8) is "0". Other rows start
                ' at 0 for the user to fill in.
                If ARow(8) = "0" Then
                    Menge_HM = __menge
                End If
                ' ARow(3) to ARow(6) fill the service, description, unit price and line total
                ' columns. berechnen then overwrites the line total with quantity × unit price.
                SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow((i + 1).ToString, Menge_HM.ToString, ARow(3), ARow(4), ARow(5), ARow(6)))
                berechnen()
            Next
        End If
        If __Typ = eRgTyp.Zuzahlungsrechnung Then
            __template = Template_Path & "\Zuzahlungsrechnung.rtf"
            __target_file_prefix = ZuzahlRg_Path & "\Zuzahlungsrechnung_"
            __RgTyp = "Zuzahlungsrechnung"


            ' Co-payment is split into a fixed 10 fee and the remainder. For example, __zuzahlung
            ' 35 gives 10 + 25 = 35 net, then berechnen adds 19%: 6.65 VAT and 41.65 gross.
            SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow("1", "1", "Rezeptgebühr", "", "10", "10"))
            SuperGridControl1.PrimaryGrid.Rows.Add(New GridRow("2", "1", "Prozentuale Zuzahlung", "10%", __zuzahlung - 10, __zuzahlung - 10))
            berechnen()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the line totals and summary boxes in step after each cell edit.
    ''' </summary>
    Private Sub SuperGridControl1_EndEdit(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridEditEventArgs) Handles SuperGridControl1.EndEdit
        berechnen()
    End Sub

    Private Sub ToolStripButtonVorschau_Click(sender As Object, e As EventArgs) Handles ToolStripButtonVorschau.Click

        ' Nothing is generated or saved unless every validated control has non-empty text.
        If SuperValidator1.Validate() Then
            Dim rangaben As zuzahlungStart.eZuzahlRgDaten
            ' Six placeholder entries, one per grid column. Each carries an array with one value
            ' per row.
            Dim content(5) As TX_Text_Control_Words_Express.FormMain.sReplacementTable


            content(0).__property = "*R:Pos"
            content(1).__property = "*R:Menge"
            content(2).__property = "*R:Leistung"
            content(3).__property = "*R:Beschr"
            content(4).__property = "*R:EPreis"
            content(5).__property = "*R:GPreis"

            'Formulardaten auslesen
            Dim count_rows As Integer
            count_rows = SuperGridControl1.PrimaryGrid.Rows.Count

            Dim Pos(count_rows - 1) As String
            Dim Menge(count_rows - 1) As String
            Dim Leistung(count_rows - 1) As String
            Dim Beschreibung(count_rows - 1) As String
            Dim EPreis(count_rows - 1) As String
            Dim GPreis(count_rows - 1) As String

            For i = 0 To count_rows - 1
                Pos(i) = tools.SuperGrid.getCellContent(SuperGridControl1, i, 0)
                Menge(i) = tools.SuperGrid.getCellContent(SuperGridControl1, i, 1)
                Leistung(i) = tools.SuperGrid.getCellContent(SuperGridControl1, i, 2)
                Beschreibung(i) = tools.SuperGrid.getCellContent(SuperGridControl1, i, 3)
                ' Prices are converted to German display format for the document, unlike quantity
                ' and position.
                EPreis(i) = ReformatDoubleDE(tools.SuperGrid.getCellContent(SuperGridControl1, i, 4))
                GPreis(i) = ReformatDoubleDE(tools.SuperGrid.getCellContent(SuperGridControl1, i, 5))
            Next


            content(0).__value = Pos
            content(1).__value = Menge
            content(2).__value = Leistung
            content(3).__value = Beschreibung
            content(4).__value = EPreis
            content(5).__value = GPreis

            Try
                ' The sender name is split on spaces and only the first two words are used, so "A
                ' B C" drops "C". A single-word name throws and aborts the preview before any file
                ' or database write.
                rangaben.AbsenderName1 = TextBoxXRgName.Text.Split(" ")(0)
                rangaben.AbsenderName2 = TextBoxXRgName.Text.Split(" ")(1)
            Catch ex As IndexOutOfRangeException
                UserErr("Für den abrechnenden Benutzer konnten keine korrekten Daten ermittelt werden!" & vbCrLf & _
                            "Bitte prüfen Sie die Daten in den Benutzereinstellungen!", "Fehler")

                Exit Sub
            End Try

            rangaben.AbsenderStrasse = TextBoxXRGStrasse.Text
            rangaben.AbsenderPLZ = TextBoxXRGPLZ.Text
            rangaben.AbsenderOrt = TextBoxXRGOrt.Text

            ' A disabled recipient group means the invoice goes to the patient address.
            If GroupBoxRechnungsempfänger.Enabled = False Then
                rangaben.RG_Vorname = TextBoxXPatientVorname.Text
                rangaben.RG_Name = TextBoxXPatientName.Text

                rangaben.RG_Strasse = TextBoxXPatientStrasse.Text
                rangaben.RG_PLZ = TextBoxXPatientPLZ.Text
                rangaben.RG_Ort = TextBoxXPatientOrt.Text
            Else
                rangaben.RG_Vorname = TextBoxXRechnungVorname.Text
                rangaben.RG_Name = TextBoxXRechnungName.Text

                rangaben.RG_Strasse = TextBoxXRechnungStrasse.Text
                rangaben.RG_PLZ = TextBoxXRechnungPLZ.Text
                rangaben.RG_Ort = TextBoxXRechnungOrt.Text
            End If

            rangaben.Datum = TextBoxXRGDatum.Text
            rangaben.Nummer = TextBoxXRGNummer.Text

            ' Totals are passed as the German-formatted text from the summary boxes.
            ' SaveToDatabase parses them back.
            rangaben.R_GesamtNetto = TextBoxXGesamtNetto.Text
            rangaben.R_Mehrwertsteuer = TextBoxXMehrwertsteuer.Text
            rangaben.R_GesamtBrutto = TextBoxXGesamtBrutto.Text
            rangaben.R_Freitext = TextBoxXFreitext.Text

            Dim target_file As String
            ' The invoice number fixes the file name, so repeated previews target the same file.
            target_file = __target_file_prefix & rangaben.Nummer & ".rtf"

            ' The document is produced first. The database row is written or updated on every
            ' successful preview, whatever ZuzahlungStart does.
            zuzahlungStart.ZuzahlungStart(__verordnungID, rangaben, content, __template, target_file, True)
            SaveToDatabase(rangaben, target_file, __RgTyp)
        End If
    End Sub

    ''' <summary>
    ''' Inserts the invoice row on the first call and updates the same row on later calls.
    ''' </summary>
    Private Sub SaveToDatabase(data As zuzahlungStart.eZuzahlRgDaten, target_file As String, typ As String)
        ''Daten schreiben

        Dim FieldsR() As String = {"Nummer", "Eigner", "Typ", "Brutto", "Netto", "FilePath", "Verordng_IDX"}
        Dim ContentR(6) As String

        Dim nummer As Long
        ' The number comes from the text box. Anything not parseable as Long aborts without
        ' writing.
        If Not Long.TryParse(data.Nummer, nummer) Then
            UserErr("Die Rechnung konnte nicht in der Datenbank gespeichert werden.", "Datenbankfehler")
            Exit Sub
        End If

        ContentR(0) = nummer.ToString
        ContentR(1) = __therapeut.ToString
        ' Text values are wrapped in quotes with inner single quotes doubled, as SQL literals.
        ' Numeric values stay unquoted.
        ContentR(2) = "'" & typ.Replace("'", "''") & "'"
        ' ReformatDoubleUS turns the German-formatted totals into decimal-point text for the SQL
        ' statement.
        ContentR(3) = ReformatDoubleUS(data.R_GesamtBrutto)
        ContentR(4) = ReformatDoubleUS(data.R_GesamtNetto)
        ContentR(5) = "'" & target_file.Replace("'", "''") & "'"
        ContentR(6) = __verordnungID.ToString


        ' A later preview of the same invoice updates the row the first one wrote instead of adding another.
        If __rechngIDX <> 0 Then
            ' The update passes parameters and leaves Eigner, Typ and Verordng_IDX as first
            ' inserted.
            runUpdateAtomicSql("Minezo", "UPDATE [DALDEMEX].[dbo].[Rechnung] SET [Nummer] = ?, [Brutto] = ?, [Netto] = ?, [FilePath] = ? WHERE [IDX] = ?",
                               nummer, saveCastToDouble(data.R_GesamtBrutto), saveCastToDouble(data.R_GesamtNetto), target_file, __rechngIDX)
            Exit Sub
        End If

        'Feldinhalte umwandeln 
        __rechngIDX = insertIntoSql("Minezo", "[DALDEMEX].[dbo].[Rechnung]", FieldsR, ContentR)
        ' A return of 0 counts as failure and leaves __rechngIDX at 0, so the next preview tries a
        ' fresh insert.
        If __rechngIDX = 0 Then
            UserErr("Die Rechnung konnte nicht in der Datenbank gespeichert werden.", "Datenbankfehler")
            Exit Sub
        End If
    End Sub

    Private Sub SuperValidator1_CustomValidatorValidateValue(sender As Object, e As DevComponents.DotNetBar.Validator.ValidateValueEventArgs) Handles SuperValidator1.CustomValidatorValidateValue
        ' Any non-empty text passes, including whitespace only.
        If e.ControlToValidate.Text <> "" Then
            e.IsValid = True
        Else
            e.IsValid = False
        End If
    End Sub

    Private Sub FormAusfallRechngEinzel_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Application settings are persisted when this form closes.
        My.Settings.Save()

    End Sub
    ''' <summary>
    ''' Chosen by the caller through the constructor. It decides template, path and grid seeding in
    ''' the Load handler.
    ''' </summary>
    Public Enum eRgTyp
        Ausfallrechnung
        Zuzahlungsrechnung
    End Enum
End Class
