' Builds an EDI billing file from invoice data and writes it alongside XML copies and side files.
' The segment structures are filled either from the text boxes of the two forms (the Fill_
' functions) or from PrivRechng records (the _Fill_ functions). They are then linked into a tree
' through their Follower arrays. PrintSegment walks that tree depth-first and writes each node as
' one segment line to the writer opened by createFileWriter. createEDIFile runs the whole path: it
' sums the selected invoices, creates the folder and file, and builds UNB, an SLGA message, an
' SLLA message with one INV group per invoice, and UNZ. It then prints, closes the file, and
' records the cover sheet, the order file and the XML copies. The module-level stream and writer
' are shared, so the file must be opened before printing and closed afterwards.
Imports DevComponents.DotNetBar

Public Module EDI
    ''' <summary>
    ''' Stream and writer shared by createFileWriter, PrintSegment and closeFileWriter. Only one EDI
    ''' file can be open at a time, and PrintSegment fails unless createFileWriter ran first.
    ''' </summary>
    Private fs As IO.FileStream
    Private w As IO.StreamWriter

    ''' <summary>
    ''' The Fill_ functions without a leading underscore read these two forms directly, so both
    ''' fields must be assigned before any of them is called.
    ''' </summary>
    Public FormMain As FormMain
    Public FormStammdaten As FormStammdaten

    Public EDI_Version As String = "11"

    ''' <summary>
    ''' The message identifiers are built once, when the module is initialised, e.g. "SLGA:11:0:0".
    ''' Changing EDI_Version later at run time does not change what the UNH segments carry.
    ''' </summary>
    Private SLGA_Kennung As String = "SLGA:" & EDI_Version & ":0:0"

    Private SLLA_Kennung As String = "SLLA:" & EDI_Version & ":0:0"

    ''' <summary>
    ''' path and filename are joined without a separator, so path must already end with one.
    ''' FileMode.Create replaces any existing file of that name.
    ''' </summary>
    Public Sub serialize(ByVal path As String, ByVal filename As String, ByVal rechng() As PrivRechng)
        ' Serialisiert (mit XML) und speichert
        ' Liste mit Rechnungsinformationen
        Dim filew As New System.IO.FileStream(path & filename, IO.FileMode.Create)
        ' The serializer is built from the runtime type, so the XML root reflects an array of
        ' PrivRechng. No exception is caught here, so a failure can leave the stream open.
        Dim x As New System.Xml.Serialization.XmlSerializer(rechng.GetType)
        x.Serialize(filew, rechng)
        filew.Close()
    End Sub
    ''' <summary>
    ''' Single-invoice overload, used by createEDIFile for each per-case XML file. Same rules as the
    ''' array overload.
    ''' </summary>
    Public Sub serialize(ByVal path As String, ByVal filename As String, ByVal rechng As PrivRechng)
        ' Serialisiert (mit XML) und speichert
        ' Liste mit Rechnungsinformationen
        Dim filew As New System.IO.FileStream(path & filename, IO.FileMode.Create)
        Dim x As New System.Xml.Serialization.XmlSerializer(rechng.GetType)
        x.Serialize(filew, rechng)
        filew.Close()
    End Sub

    ''' <summary>
    ''' Unlike the other overloads, a serialization error is shown in a message box and the stream
    ''' is still closed afterwards.
    ''' </summary>
    Public Sub serialize(ByVal path As String, ByVal filename As String, ByVal edistruct As sUNB)
        ' Serialisiert (mit XML) und speichert Struktur
        Dim filew As New System.IO.FileStream(path & filename, IO.FileMode.Create)
        Dim x As New System.Xml.Serialization.XmlSerializer(edistruct.GetType)
        Try
            x.Serialize(filew, edistruct)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

        filew.Close()
    End Sub

    ''' <summary>
    ''' The text must begin with the pattern DD.MM.YYYY. Characters after position 9, such as the
    ''' time part of a Date.ToString in German format, are ignored.
    ''' </summary>
    Private Function GetDatum(ByVal datum As String) As String
        ' Konvertiert ein Datum (TT.MM.JJJJ)
        ' in JJJJMMTT
        Dim c(9) As Char
        Dim s As String

        c = datum.ToCharArray

        If c.Length = 0 Then
            s = "__ERROR__INVALID_DATE__"
        Else
            ' Picks year (positions 6 to 9), month (3 and 4) and day (0 and 1), so "DD.MM.YYYY"
            ' becomes "YYYYMMDD".
            s = Convert.ToString(New String(New Char() {c(6), c(7), c(8), c(9), _
                                            c(3), c(4), c(0), c(1)}))
        End If

        Return s
    End Function
    ''' <summary>
    ''' Uses positions 0, 1, 3 and 4, so both "HH:MM:SS" and the shorter "HH:MM" from
    ''' ToShortTimeString give "HHMM".
    ''' </summary>
    Private Function GetTime(ByVal time As String) As String
        ' Extrahiert aus einem String Zeit (HH:MM:SS)
        ' HHMM
        Dim c(4) As Char

        c = time.ToCharArray

        Return Convert.ToString(New String(New Char() {c(0), c(1), c(3), c(4)}))
    End Function

    ''' <summary>
    ''' rechng is ByRef so that the generated name is written back into the caller's record. The
    ''' running file counter is read from and stored back to the database.
    ''' </summary>
    Private Function createFileWriter(ByRef rechng As PrivRechng, ByVal path As String) As String
        ' Dateiname wird anhand Dateinamensgenerator aus sql.vb bestimmt
        Dim id As Integer = sql.SQL.GetFileID
        ' The counter is padded to three digits and appended to the stored base name, e.g. base
        ' "ABC" and counter 7 give "ABC007", and the stored counter becomes 8.
        Dim Filename As String = rechng.empfaenger.Dateiname & id.ToString("D3")
        id += 1
        sql.SQL.SetFileID(id)
        rechng.empfaenger.Dateiname = Filename

        ' Opens the module-wide stream and writer that PrintSegment writes to. They stay open
        ' until closeFileWriter.
        fs = New System.IO.FileStream(path & Filename, IO.FileMode.OpenOrCreate, IO.FileAccess.Write)
        w = New System.IO.StreamWriter(fs)
        Return Filename
    End Function
    ''' <summary>
    ''' Closing the writer flushes its buffer. CreateAuftragsdatei reads the file size afterwards,
    ''' so this must happen before it.
    ''' </summary>
    Private Sub closeFileWriter()
        w.Close()
        fs.Close()
    End Sub

    ''' <summary>
    ''' Writes one segment and then, recursively, all of its Follower objects. A whole tree rooted
    ''' in sEDI therefore comes out in pre-order. Follower and Segment are accessed late-bound, so
    ''' every object passed in must declare both, as all output structures here do.
    ''' </summary>
    Private Sub PrintSegment(ByVal s As Object)
        Dim f() As System.Reflection.FieldInfo
        Dim fv() As String
        Dim ft() As Object
        Dim lastValidEntry As Integer
        Dim lastEntry As Integer
        ' Only public instance fields are read. The Shared Segment tag is therefore not among the
        ' values, and the values appear in field declaration order.
        f = s.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
        ReDim fv(f.Length - 1)
        ReDim ft(f.Length - 1)

        ' Children are fetched before the fields are formatted. A Nothing Follower simply ends the
        ' recursion for this node.
        Dim fol() As Object = s.Follower
        ' The root sEDI has an empty tag and no elements of its own; only its children are
        ' written.
        Dim isEDI As Boolean = TypeOf s Is sEDI

        ' Each field value becomes its string form in fv. The Follower field stays Nothing, and
        ' any exception while reading a field turns that element into an empty string.
        For i As Integer = 0 To f.Length - 1
            Try
                ' The check on Name keeps the child array out of the element list, so children are
                ' only printed as their own segments.
                If f(i) IsNot Nothing And f(i).Name <> "Follower" Then
                    If f(i).GetValue(s) IsNot Nothing Then
                        fv(i) = f(i).GetValue(s).ToString
                        ft(i) = f(i).GetType
                    Else
                        MessageBoxEx.Show("Es ist ein schwerwiegender Datenbankfehler aufgetreten," & vbCrLf & _
                                          " bitte prüfen Sie die Datenbank auf Konsistenz", "Datenbankfehler", _
                        MessageBoxButtons.OK, MessageBoxIcon.Error)

                    End If
                Else
                    ' A Nothing entry is treated like an empty one by the trimming below.
                    fv(i) = Nothing
                End If
            Catch ex As Exception
                fv(i) = ""
            End Try
        Next
        ' "Trim" records
        lastValidEntry = f.Length - 2
        If f.Length >= 2 Then
            ' If every element is empty, the loop runs past 0 and lastEntry ends at -1. For
            ' example, _Fill_SLGA_UNT with both fields empty prints just "UNT'".
            For lastEntry = lastValidEntry To 0 Step -1
                If fv(lastEntry) IsNot Nothing Then
                    If fv(lastEntry) <> "" Then Exit For
                End If
            Next


        Else
            lastEntry = 0
        End If

        ' The tag is written first, then "+", then the elements joined by "+", closed by an
        ' apostrophe and a line break. For example, a UST with an empty exemption flag prints as
        ' "UST+<Steuernummer>'".
        w.Write(s.Segment)
        ' For the sEDI root nothing is written apart from its empty tag, so no empty line or
        ' apostrophe appears.
        If Not isEDI Then

            ' A segment whose elements are all empty (lastEntry -1) is written as its tag alone.
            If lastEntry < 0 Then w.WriteLine("'") Else w.Write("+")

            For i As Integer = 0 To lastEntry
                w.Write(fv(i))
                If i <> lastEntry Then
                    w.Write("+")
                Else
                    w.WriteLine("'")
                End If
            Next
        End If

        ' Recursion is depth-first, so a UNH's FKT, REC and other children appear directly after
        ' the UNH line and before the next sibling.
        If fol IsNot Nothing Then
            For i As Integer = 0 To fol.Length - 1
                PrintSegment(fol(i))
            Next i
        End If

    End Sub
    ''' <summary>
    ''' Form-driven variant of the ZHE segment. Most fields are copied as typed; only the
    ''' prescription date is converted to YYYYMMDD.
    ''' </summary>
    Public Function Fill_SLLA_ZHE() As sZHE
        Dim zhe As sZHE

        zhe.Betriebsstaettennummer = FormMain.TextBoxXBetrStaettenNr.Text
        zhe.Arztnummer = FormMain.TextBoxXArztnummer.Text
        zhe.Verordnungsdatum = GetDatum(FormMain.TextBoxXVerordnungsdatum.Text)
        zhe.Zuzahlungskennzeichen = FormMain.TextBoxXZuzahlkennzeichen.Text
        zhe.Indikationsschluessel = FormMain.TextBoxXIndikationsschlüssel.Text
        zhe.Verordnungsart_bei_Heilmitteln = FormMain.TextBoxXVerordnungsartHeilmittel.Text
        zhe.Verordnungsbesonderheiten = FormMain.TextBoxXVerordnungsBesonderheiten.Text
        zhe.Unfallkennzeichen = FormMain.TextBoxXUnfallkennzeichen.Text
        zhe.Kennzeichen_BVG = FormMain.TextBoxXKennzeichenBVG.Text
        zhe.Behandlungsbeginn = FormMain.TextBoxXBehandlungsbeginn.Text
        ' A non-empty text box sets the flag to "1"; otherwise the field stays Nothing, whereas
        ' the PrivRechng variant writes "0".
        If FormMain.TextBoxXHausbesuch.Text <> "" Then
            zhe.Hausbesuch = "1"
        Else
            zhe.Hausbesuch = Nothing
        End If
        If FormMain.TextBoxXTherapiebericht.Text <> "" Then
            zhe.Therapiebericht = "1"
        Else
            zhe.Therapiebericht = Nothing
        End If

        Return zhe
    End Function
    ''' <summary>
    ''' Builds one service line from row r of the grid. The group field joins the billing code and
    ''' the tariff code with ":".
    ''' </summary>
    Public Function Fill_SLLA_EHE(ByVal r As Integer) As sEHE
        Dim ehe As New sEHE

        ehe.LE_Gruppe = FormMain.DataGridViewX1.Rows(r).Cells("ColumnAbrCode").Value.ToString & ":" & _
                        FormMain.DataGridViewX1.Rows(r).Cells("ColumnTarifkennzeichen").Value.ToString
        ehe.Art_der_Leistung = FormMain.DataGridViewX1.Rows(r).Cells("ColumnLeistung").Value.ToString
        ehe.Anzahl = FormMain.DataGridViewX1.Rows(r).Cells("ColumnMenge").Value.ToString
        ehe.Einzelbetrag = FormMain.DataGridViewX1.Rows(r).Cells("ColumnEinzelbetrag").Value.ToString
        ehe.Datum = GetDatum(FormMain.DataGridViewX1.Rows(r).Cells("ColumnDatum").Value.ToString)
        ehe.Zuzahlung = FormMain.DataGridViewX1.Rows(r).Cells("ColumnZuzahlung").Value.ToString
        ehe.Gefahrene_Km = FormMain.DataGridViewX1.Rows(r).Cells("ColumnKm").Value.ToString

        Return ehe
    End Function
    ''' <summary>
    ''' Takes every amount from the grid, so the grid must hold parseable numbers in all rows.
    ''' </summary>
    Public Function Fill_SLLA_BES() As sBES
        Dim bes As New sBES
        Dim nLeistungen As Integer = FormMain.DataGridViewX1.Rows.Count
        Dim Brutto As Double = 0
        Dim EPreis As Double
        Dim Zuzahlg As Double
        Dim Menge As Integer

        ' Gross total is the sum of unit price times quantity, e.g. rows 20×3 and 15×2 give 90.
        ' The VAT amount from the text box is added afterwards.
        For i As Integer = 0 To nLeistungen - 1
            EPreis = Convert.ToDouble(FormMain.DataGridViewX1.Rows(i).Cells("ColumnEinzelbetrag").Value)
            Menge = Convert.ToInt32(FormMain.DataGridViewX1.Rows(i).Cells("ColumnMenge").Value)

            Brutto += EPreis * Menge
        Next

        ' The total is written back as a string by Double.ToString, so the decimal separator
        ' follows the current culture.
        Brutto += Convert.ToDouble(FormMain.TextBoxX_MWS_Betrag.Text)

        bes.Gesamtbetrag_Brutto = Brutto.ToString

        Brutto = 0
        For i As Integer = 0 To nLeistungen - 1
            ' Second pass with the same loop shape: the per-unit co-payment times quantity gives
            ' the percentage co-payment total.
            EPreis = Convert.ToDouble(FormMain.DataGridViewX1.Rows(i).Cells("ColumnZuzahlung").Value)
            Menge = Convert.ToInt32(FormMain.DataGridViewX1.Rows(i).Cells("ColumnMenge").Value)

            Brutto += EPreis * Menge
        Next
        bes.Gesamtbetrag_prozentuale_Zuzahlung = Brutto.ToString

        Zuzahlg = Convert.ToDouble(bes.Gesamtbetrag_Brutto)
        Brutto = Convert.ToDouble(bes.Gesamtbetrag_prozentuale_Zuzahlung)

        ' The flat co-payment is fixed at 10,00 and added to the percentage part. For example, 12
        ' plus 10 gives a statutory co-payment of 22. "10,00" parses as 10 only where the current
        ' culture uses a comma as the decimal separator.
        bes.Pauschale_Zuzahlung = "10,00"
        bes.Gesamtbetrag_gesetzliche_Zuzahlung = Convert.ToDouble(bes.Gesamtbetrag_prozentuale_Zuzahlung) + _
                                        Convert.ToDouble(bes.Pauschale_Zuzahlung)

        Return bes
    End Function
    ''' <summary>
    ''' The insured person's address block comes from the form; only the birth date is converted to
    ''' YYYYMMDD.
    ''' </summary>
    Public Function Fill_SLLA_NAD() As sSLLA_NAD
        Dim nad As New sSLLA_NAD

        nad.Name = FormMain.TextBoxXVersName.Text
        nad.Vorname = FormMain.TextBoxXVersVorname.Text
        nad.GebDatum = GetDatum(FormMain.TextBoxXVersGebDatum.Text)
        nad.Strasse = FormMain.TextBoxXVersStrasse.Text
        nad.PLZ = FormMain.TextBoxXVersPLZ.Text
        nad.Ort = FormMain.TextBoxXVersOrt.Text
        nad.Laenderkennzeichen = FormMain.TextBoxXVersLaenderKennzeichen.Text

        Return nad

    End Function

    ''' <summary>
    ''' The free field is left empty, and the document number is fixed at "1" in this form-driven
    ''' variant.
    ''' </summary>
    Public Function Fill_SLLA_INV() As sSLLA_INV
        Dim inv As New sSLLA_INV
        inv.Versicherten_Nummer = FormMain.TextBoxXVersichertennummer.Text
        inv.Versicherten_Status = FormMain.TextBoxXVersichertenstatus.Text
        inv.Freifeld = ""
        inv.Belegnummer = "1"
        inv.Versorgungsform = FormMain.TextBoxXVersorgungsform.Text

        Return inv
    End Function
    ''' <summary>
    ''' The form-driven REC leaves the invoice number unset.
    ''' </summary>
    Public Function Fill_SLLA_REC() As sSLLA_REC
        Dim rec As New sSLLA_REC
        rec.Rechnungsdatum = GetDatum(FormMain.TextBoxXRGDatum.Text)
        rec.Rechnungsart = FormMain.TextBoxXRGArt.Text
        Return rec
    End Function
    ''' <summary>
    ''' The sender IK from the master data form fills both the service provider and the invoicing
    ''' party fields.
    ''' </summary>
    Public Function Fill_SLLA_FKT() As sSLLA_FKT
        Dim fkt As New sSLLA_FKT

        fkt.Verarbeitungskennzeichen = FormMain.TextBoxXVerarbKennzeichen.Text
        fkt.Freifeld = ""
        fkt.IK_Leistungserbringer = FormStammdaten.TextBoxXIKRechnungssteller.Text
        fkt.IK_Kostentraeger = FormMain.TextBoxXIKKostentraeger.Text
        fkt.IK_Krankenkasse = FormMain.TextBoxXIKKasse.Text
        fkt.IK_Rechnungssteller = FormStammdaten.TextBoxXIKRechnungssteller.Text

        Return fkt

    End Function
    ''' <summary>
    ''' The reference number is padded to five digits, e.g. 2 gives "00002". The message identifier
    ''' is the SLLA one.
    ''' </summary>
    Public Function Fill_SLLA_UNH(ByVal n As Integer) As sUNH
        'Für SLLA Nachricht (EDI)

        Dim unh As New sUNH

        unh.Nachrichtenreferenznummer = n.ToString("D5")
        unh.Nachrichtenkennung = SLLA_Kennung
        Return unh
    End Function

    ''' <summary>
    ''' Segment count padded to six digits and message reference to five, e.g. (13, 2) gives
    ''' "000013" and "00002".
    ''' </summary>
    Public Function Fill_UNT(ByVal nEinheiten As Integer, ByVal ref As Integer) As sUNT
        ' Anzahl der Elemente sowie letzte Referenznummer bekommen!
        Dim unt As New sUNT

        unt.Anzahl_Einheiten = nEinheiten.ToString("D6")
        unt.NAchrichtenreferenznummer = ref.ToString("D5")

        Return unt
    End Function
    ''' <summary>
    ''' Processing code fixed at "00001". The sender IK and file sender come from the master data
    ''' form.
    ''' </summary>
    Public Function Fill_SLGA_FKT() As sSLGA_FKT
        Dim slga_fkt As New sSLGA_FKT
        slga_fkt.Verarbeitungskennzeichen = "00001"
        slga_fkt.Sammelrechnung = ""
        slga_fkt.IK_Rechnungssteller = FormStammdaten.TextBoxXIKRechnungssteller.Text
        slga_fkt.IK_Kostentraeger = FormMain.TextBoxXIKKostentraeger.Text
        slga_fkt.IK_Krankenkasse = FormMain.TextBoxXIKKasse.Text
        slga_fkt.IK_Absender_Datei = FormStammdaten.TextBoxXAbsender.Text
        Return slga_fkt
    End Function
    Public Function Fill_SLGA_REC() As sSLGA_REC
        Dim slga_rec As New sSLGA_REC
        slga_rec.Rechnungsdatum = GetDatum(FormMain.TextBoxXRGDatum.Text)
        slga_rec.Rechnungsart = FormMain.TextBoxXRGArt.Text
        Return slga_rec
    End Function
    ''' <summary>
    ''' Tax number and VAT-exempt flag are copied unchanged from the master data form.
    ''' </summary>
    Public Function Fill_SLGA_UST() As sSLGA_UST
        Dim slga_ust As New sSLGA_UST
        slga_ust.Steuernummer = FormStammdaten.TextBoxXSteuernummer.Text
        slga_ust.UST_Befreit = FormStammdaten.TextBoxXUSTBefreit.Text
        Return slga_ust
    End Function
    ''' <summary>
    ''' Discount and payment term are copied as typed, with no number formatting.
    ''' </summary>
    Public Function Fill_SLGA_SKO() As sSLGA_SKO
        Dim slga_sko As New sSLGA_SKO
        slga_sko.Skonto = FormStammdaten.TextBoxXSkonto.Text
        slga_sko.Zahlungsziel = FormStammdaten.TextBoxXZahlungsziel.Text
        Return slga_sko
    End Function
    ''' <summary>
    ''' The amount billed is gross minus statutory co-payment. For example, 90 − 22 gives 68,
    ''' written with Double.ToString.
    ''' </summary>
    Public Function Fill_SLGA_GES(ByVal summenstatus As String, ByVal bes As sBES) As sSLGA_GES
        Dim ges As New sSLGA_GES
        ges.Summenstatus = summenstatus

        Dim NetPayment As Double
        NetPayment = Convert.ToDouble(bes.Gesamtbetrag_Brutto) - Convert.ToDouble(bes.Gesamtbetrag_gesetzliche_Zuzahlung)

        ges.Gesamt_Rechnungsbetrag = NetPayment.ToString
        ges.Gesamt_Bruttobetrag = bes.Gesamtbetrag_Brutto
        ' The statutory co-payment already holds the flat one (Fill_SLLA_BES).
        ges.Gesamt_Zuzahlung = bes.Gesamtbetrag_gesetzliche_Zuzahlung
        Return ges
    End Function
    ''' <summary>
    ''' The four name lines of the invoicing party come from the master data form.
    ''' </summary>
    Public Function Fill_SLGA_NAM() As sSLGA_NAM
        Dim slga_nam As New sSLGA_NAM
        slga_nam.Name_1 = FormStammdaten.TextBoxName1.Text
        slga_nam.Name_2 = FormStammdaten.TextBoxXName2.Text
        slga_nam.Name_3 = FormStammdaten.TextBoxXName3.Text
        slga_nam.Name_4 = FormStammdaten.TextBoxXName4.Text

        Return slga_nam
    End Function
    Public Function Fill_SLGA_UNH(ByVal n As Integer) As sUNH
        Dim unh As New sUNH
        unh.Nachrichtenreferenznummer = n.ToString("D5")
        unh.Nachrichtenkennung = SLGA_Kennung
        Return unh
    End Function
    ''' <summary>
    ''' Both fields are empty, so PrintSegment writes this segment as the bare tag "UNT'".
    ''' </summary>
    Public Function Fill_SLGA_UNT() As sUNT
        Dim unt As New sUNT
        unt.Anzahl_Einheiten = ""
        unt.NAchrichtenreferenznummer = ""
        Return unt
    End Function
    ''' <summary>
    ''' Interchange header from the form data. ref distinguishes exchanges and dateiname becomes the
    ''' application reference.
    ''' </summary>
    Public Function Fill_UNB(ByVal ref As Integer, ByVal dateiname As String) As sUNB
        Dim unb As New sUNB
        unb.Syntax = "UNOC:3"
        unb.Absender_Datei = FormStammdaten.TextBoxXAbsender.Text
        unb.Empfaenger_Datei = FormMain.TextBoxXEmpfaenger.Text
        ' Date and time are both cut out of the same text box, by GetDatum and GetTime
        ' respectively.
        unb.DatumUhrzeit = GetDatum(FormMain.TextBoxXDatum.Text) & ":" & _
                GetTime(FormMain.TextBoxXDatum.Text)
        unb.Datenaustausch_Referenz = ref.ToString("D5")    ' Referenz muss verschiedene Tausche unterscheiden!
        unb.Leistungsbereich = FormStammdaten.TextBoxXLeistungsbereich.Text
        unb.Anwendungsreferenz = dateiname
        unb.Testindikator = FormMain.TextBoxXTestindikator.Text
        Return unb
    End Function
    ''' <summary>
    ''' Message count padded to six digits, reference to five, e.g. (2, 14) gives "000002" and
    ''' "00014".
    ''' </summary>
    Public Function Fill_UNZ(ByVal n As Integer, ByVal ref As Integer) As sUNZ
        Dim unz As New sUNZ
        unz.Anzahl_Nachrichten = n.ToString("D6")
        unz.Datenaustauschreferenz = ref.ToString("D5")
        Return unz
    End Function

    ''' <summary>
    ''' ZHE from the prescription stored in the record. Both the prescription date and the treatment
    ''' start are converted to YYYYMMDD.
    ''' </summary>
    Public Function _Fill_SLLA_ZHE(ByVal rechng As PrivRechng) As sZHE
        Dim zhe As sZHE

        zhe.Betriebsstaettennummer = rechng.verordnung.Betriebsstaettennummer
        zhe.Arztnummer = rechng.verordnung.Arztnummer
        zhe.Verordnungsdatum = GetDatum(rechng.verordnung.Verordnungsdatum)
        zhe.Zuzahlungskennzeichen = rechng.verordnung.Zuzahlungskennzeichen
        zhe.Indikationsschluessel = rechng.verordnung.Indikationsschlüssel
        zhe.Verordnungsart_bei_Heilmitteln = rechng.verordnung.Verordnungsart
        zhe.Verordnungsbesonderheiten = rechng.verordnung.Verordnungsbesonderheiten
        zhe.Unfallkennzeichen = rechng.verordnung.Unfallkennzeichen
        zhe.Kennzeichen_BVG = rechng.verordnung.Kennzeichen_BVG
        zhe.Behandlungsbeginn = GetDatum(rechng.verordnung.Behandlungsbegin)
        ' The two Boolean prescription flags are written as "1" or "0", so these elements are
        ' never empty.
        If rechng.verordnung.Hausbesuch Then
            zhe.Hausbesuch = "1"
        Else
            zhe.Hausbesuch = "0"
        End If
        If rechng.verordnung.Therapiebericht Then
            zhe.Therapiebericht = "1"
        Else
            zhe.Therapiebericht = "0"
        End If

        Return zhe
    End Function
    ''' <summary>
    ''' One EHE per treatment date: leistungIdx selects the service and datumIdx selects one entry
    ''' in its BehaDatum and Zuzahlung arrays, so both arrays need at least Anzahl entries.
    ''' </summary>
    Public Function _Fill_SLLA_EHE(ByVal leistungIdx As Integer, ByVal datumIdx As Integer, ByVal rechng As PrivRechng) As sEHE
        Dim ehe As sEHE

        ' Group is billing code, ":" and tariff code with "000" appended, e.g. "AB" and "12" give
        ' "AB:12000".
        ehe.LE_Gruppe = rechng.sender.Abrechnungscode & ":" & rechng.sender.Tarifkennzeichen & "000"
        ehe.Art_der_Leistung = rechng.leistung(leistungIdx).Leistung
        ' Each line stands for exactly one treatment, so the quantity is always "1,00" and the
        ' unit price is the full price.
        ehe.Anzahl = "1,00"
        ehe.Einzelbetrag = tools.tools.ReformatDoubleDE(rechng.leistung(leistungIdx).EPreis)
        ehe.Datum = GetDatum(rechng.leistung(leistungIdx).BehaDatum(datumIdx).ToString)
        ehe.Zuzahlung = tools.tools.ReformatDoubleDE(rechng.leistung(leistungIdx).Zuzahlung(datumIdx))
        ' Kilometres are written only when positive; otherwise the empty element is left for
        ' PrintSegment to trim or keep in place.
        If rechng.leistung(leistungIdx).Km > 0 Then
            ehe.Gefahrene_Km = rechng.leistung(leistungIdx).Km.ToString
        Else
            ehe.Gefahrene_Km = ""
        End If

        Return ehe
    End Function
    ''' <summary>
    ''' Copies the totals already held in rechng.summen into German number format; nothing is
    ''' recomputed from the EHE lines.
    ''' </summary>
    Public Function _Fill_SLLA_BES(ByVal nEHE() As sEHE, ByRef rechng As PrivRechng) As sBES
        Dim bes As New sBES

        bes.Gesamtbetrag_Brutto = tools.tools.ReformatDoubleDE(rechng.summen.Ges_Brutto)
        bes.Gesamtbetrag_gesetzliche_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.summen.Ges_gesZuzahlung)
        bes.Gesamtbetrag_prozentuale_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.summen.Ges_prozZuzahlung)
        bes.Pauschale_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.summen.Ges_pauschZuzahlung)

        Return bes
    End Function
    Public Function _Fill_SLLA_NAD(ByVal rechng As PrivRechng) As sSLLA_NAD
        Dim nad As New sSLLA_NAD

        nad.Name = rechng.Name
        nad.Vorname = rechng.Vorname
        nad.GebDatum = GetDatum(rechng.Geburtsdatum.ToString)
        nad.Strasse = rechng.Strasse
        nad.PLZ = rechng.PLZ
        nad.Ort = rechng.Ort
        ' The country code is always "D" for the record-driven address.
        nad.Laenderkennzeichen = "D"

        Return nad
    End Function
    ''' <summary>
    ''' The free field is left empty, so its position stays in the output as "++".
    ''' </summary>
    Public Function _Fill_SLLA_INV(ByVal rechng As PrivRechng) As sSLLA_INV
        Dim inv As New sSLLA_INV
        inv.Versicherten_Nummer = rechng.Versichertennummer
        inv.Versicherten_Status = rechng.Versichertenstatus
        inv.Freifeld = ""
        inv.Belegnummer = rechng.Belegnummer
        inv.Versorgungsform = rechng.Versorgungsform

        Return inv
    End Function
    Public Function _Fill_SLLA_REC(ByVal rechng As PrivRechng) As sSLLA_REC
        Dim rec As New sSLLA_REC
        ' The invoice number gets ":0" appended, e.g. 1234 becomes "1234:0"; the date comes from
        ' Rechng_Datum.
        rec.Rechnungsnummer = rechng.Rechng_Nr.ToString & ":0"
        rec.Rechnungsdatum = GetDatum(rechng.Rechng_Datum.ToString)
        rec.Rechnungsart = rechng.Rechnungsart
        Return rec
    End Function
    ''' <summary>
    ''' The file sender IK stands in both provider fields, as in the SLGA FKT.
    ''' </summary>
    Public Function _Fill_SLLA_FKT(ByVal rechng As PrivRechng) As sSLLA_FKT
        Dim fkt As New sSLLA_FKT

        fkt.Verarbeitungskennzeichen = rechng.Verarbeitungskennzeichen
        fkt.Freifeld = ""
        fkt.IK_Leistungserbringer = rechng.empfaenger.DateiSender
        fkt.IK_Kostentraeger = rechng.IK_Kostentraeger
        fkt.IK_Krankenkasse = rechng.IK_Krankenkasse
        fkt.IK_Rechnungssteller = rechng.empfaenger.DateiSender

        Return fkt
    End Function
    ''' <summary>
    ''' Same as Fill_SLLA_UNH; kept apart for the record-driven path.
    ''' </summary>
    Public Function _Fill_SLLA_UNH(ByVal n As Integer) As sUNH
        Dim unh As New sUNH

        unh.Nachrichtenreferenznummer = n.ToString("D5")
        unh.Nachrichtenkennung = SLLA_Kennung
        Return unh
    End Function
    ''' <summary>
    ''' Same formatting as Fill_UNT: six-digit count, five-digit reference.
    ''' </summary>
    Public Function _Fill_UNT(ByVal nEinheiten As Integer, ByVal ref As Integer) As sUNT
        Dim unt As New sUNT

        unt.Anzahl_Einheiten = nEinheiten.ToString("D6")
        unt.NAchrichtenreferenznummer = ref.ToString("D5")

        Return unt
    End Function
    ''' <summary>
    ''' Processing code comes from the record; the collective-invoice field is left empty.
    ''' </summary>
    Public Function _Fill_SLGA_FKT(ByVal rechng As PrivRechng) As sSLGA_FKT
        Dim slga_fkt As New sSLGA_FKT
        slga_fkt.Verarbeitungskennzeichen = rechng.Verarbeitungskennzeichen
        slga_fkt.Sammelrechnung = ""
        slga_fkt.IK_Rechnungssteller = rechng.empfaenger.DateiSender
        slga_fkt.IK_Kostentraeger = rechng.IK_Kostentraeger
        slga_fkt.IK_Krankenkasse = rechng.IK_Krankenkasse
        slga_fkt.IK_Absender_Datei = rechng.empfaenger.DateiSender
        Return slga_fkt
    End Function
    ''' <summary>
    ''' Unlike the SLLA REC, the date here comes from the string field Rechnungsdatum rather than
    ''' Rechng_Datum.
    ''' </summary>
    Public Function _Fill_SLGA_REC(ByVal rechng As PrivRechng) As sSLGA_REC
        Dim slga_rec As New sSLGA_REC
        slga_rec.Rechnungsnummer = rechng.Rechng_Nr.ToString & ":0"
        slga_rec.Rechnungsdatum = GetDatum(rechng.Rechnungsdatum.ToString)
        slga_rec.Rechnungsart = rechng.Rechnungsart
        Return slga_rec
    End Function
    ''' <summary>
    ''' Only the exact value "J" is passed through. Every other indicator becomes empty, so the
    ''' segment prints as just the tax number.
    ''' </summary>
    Public Function _Fill_SLGA_UST(ByVal rechng As PrivRechng) As sSLGA_UST
        Dim slga_ust As sSLGA_UST
        slga_ust.Steuernummer = rechng.Steuernummer
        If rechng.Steuerindikator = "J" Then
            slga_ust.UST_Befreit = "J"
        Else
            slga_ust.UST_Befreit = ""
        End If
        Return slga_ust
    End Function
    ''' <summary>
    ''' One SKO per discount entry: amount in German format and term in days.
    ''' </summary>
    Public Function _Fill_SLGA_SKO(ByVal s As tools.skonto.sSkonto) As sSLGA_SKO
        Dim slga_sko As New sSLGA_SKO
        slga_sko.Skonto = tools.tools.ReformatDoubleDE(s.wert)
        slga_sko.Zahlungsziel = s.tage.ToString
        Return slga_sko
    End Function
    ''' <summary>
    ''' Single-invoice totals derived from the BES. The amount billed is gross minus the statutory
    ''' co-payment, which already holds the flat part.
    ''' </summary>
    Public Function _Fill_SLGA_GES(ByVal rechng As PrivRechng, ByVal summenstatus As String, ByVal bes As sBES) As sSLGA_GES
        Dim ges As sSLGA_GES
        ges.Summenstatus = summenstatus

        Dim NetPayment As Double = Convert.ToDouble(bes.Gesamtbetrag_Brutto) - Convert.ToDouble(bes.Gesamtbetrag_gesetzliche_Zuzahlung)

        ges.Gesamt_Rechnungsbetrag = tools.tools.ReformatDoubleDE(NetPayment)
        ges.Gesamt_Bruttobetrag = tools.tools.ReformatDoubleDE(bes.Gesamtbetrag_Brutto)
        ' The statutory co-payment already holds the flat one (summen.Ges_gesZuzahlung).
        Dim Zuzahlung As Double = Convert.ToDouble(bes.Gesamtbetrag_gesetzliche_Zuzahlung)
        ges.Gesamt_Zuzahlung = tools.tools.ReformatDoubleDE(Zuzahlung)
        Return ges
    End Function
    ''' <summary>
    ''' Reads the sums that createEDIFile accumulated into the record. Any status other than "00",
    ''' "11", "33" or "55" leaves all three amounts unset.
    ''' </summary>
    Public Function _Fill_SLGA_GES_2(ByVal rechng As PrivRechng, ByVal summenstatus As String) As sSLGA_GES
        Dim ges As sSLGA_GES
        ges.Summenstatus = summenstatus

        Select Case summenstatus
            Case "00"
                ges.Gesamt_Rechnungsbetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme00.gesRechnung)
                ges.Gesamt_Bruttobetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme00.gesBrutto)
                ges.Gesamt_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.slgaSumme00.gesZuzahlg)
            Case "11"
                ges.Gesamt_Rechnungsbetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme11.gesRechnung)
                ges.Gesamt_Bruttobetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme11.gesBrutto)
                ges.Gesamt_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.slgaSumme11.gesZuzahlg)
            Case "33"
                ges.Gesamt_Rechnungsbetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme33.gesRechnung)
                ges.Gesamt_Bruttobetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme33.gesBrutto)
                ges.Gesamt_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.slgaSumme33.gesZuzahlg)
            Case "55"
                ges.Gesamt_Rechnungsbetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme55.gesRechnung)
                ges.Gesamt_Bruttobetrag = tools.tools.ReformatDoubleDE(rechng.slgaSumme55.gesBrutto)
                ges.Gesamt_Zuzahlung = tools.tools.ReformatDoubleDE(rechng.slgaSumme55.gesZuzahlg)
        End Select

        Return ges
    End Function
    ''' <summary>
    ''' Name lines come from the sender block of the record.
    ''' </summary>
    Public Function _Fill_SLGA_NAM(ByVal rechng As PrivRechng) As sSLGA_NAM
        Dim slga_nam As New sSLGA_NAM
        slga_nam.Name_1 = rechng.sender.name1
        slga_nam.Name_2 = rechng.sender.name2
        slga_nam.Name_3 = rechng.sender.name3
        slga_nam.Name_4 = rechng.sender.name4

        Return slga_nam
    End Function
    ''' <summary>
    ''' SLGA is always message reference 1, and the SLLA that follows it is 2.
    ''' </summary>
    Public Function _Fill_SLGA_UNH(ByVal n As Integer) As sUNH
        Dim unh As New sUNH
        unh.Nachrichtenreferenznummer = n.ToString("D5")
        unh.Nachrichtenkennung = SLGA_Kennung
        Return unh
    End Function
    Public Function _Fill_SLGA_UNT() As sUNT
        Dim unt As New sUNT
        unt.Anzahl_Einheiten = ""
        unt.NAchrichtenreferenznummer = ""
        Return unt
    End Function
    ''' <summary>
    ''' Takes characters 2 to 7 of the sender IK, so the IK needs at least 8 characters. For
    ''' example, IK "123456789" and month 3 give "SL345678S03".
    ''' </summary>
    Public Function createLogdateiname(ByVal Sender_IK As String, ByVal abrMonat As Integer) As String
        Dim ik() As Char = Sender_IK.ToCharArray
        Dim monat() As Char = abrMonat.ToString("D2").ToCharArray

        Return Convert.ToString(New String(New Char() {"S"c, "L"c, ik(2), ik(3), ik(4), ik(5), ik(6), ik(7), _
                                                       "S"c, monat(0), monat(1)}))
    End Function
    ''' <summary>
    ''' The type character, "SOL0" and a three-digit number, e.g. 'E' and 12 give "ESOL0012".
    ''' </summary>
    Public Function createPhysDateiname(ByVal et As Char, ByVal lfdNr As Integer) As String
        Dim c(7) As Char
        Dim nr() As Char = lfdNr.ToString("D3").ToCharArray

        c(0) = et
        c(1) = "S"c
        c(2) = "O"c
        c(3) = "L"c
        c(4) = "0"c
        c(5) = nr(0)
        c(6) = nr(1)
        c(7) = nr(2)

        Return Convert.ToString(New String(c))
    End Function
    ''' <summary>
    ''' rechng is ByRef because the recipient e-mail is stored back into it. checkPath later uses
    ''' that value as a folder name.
    ''' </summary>
    Public Function _Fill_UNB(ByRef rechng As PrivRechng) As sUNB
        Dim unb As sUNB
        unb.Syntax = "UNOC:3"
        unb.Absender_Datei = rechng.empfaenger.DateiSender
        unb.Empfaenger_Datei = rechng.empfaenger.DateiEmpfaenger

        ' The clearing-house row for the receiver IK; element 14 is used as the e-mail address.
        Dim datenstelle() As String = sql.SQL.LoadDatenstelleDataFromIK(rechng.empfaenger.DateiEmpfaenger)
        Dim email As String
        ' For prescription types "3" and "4" the e-mail field holds the recipient's name and first
        ' name joined by "+" instead of the database value.
        If rechng.verordnung.HMVType = "3" Or rechng.verordnung.HMVType = "4" Then
            email = rechng.empfaenger.Name & "+" & rechng.empfaenger.Vorname
        Else
            email = datenstelle(14)
        End If

        ' Current date and time in YYYYMMDD:HHMM form, built from Now with the same slicing
        ' helpers.
        unb.DatumUhrzeit = GetDatum(Now.Date.ToString) & ":" & GetTime(Now.ToShortTimeString)
        ' The exchange reference is looked up per sender/receiver pair. createEDIFile advances the
        ' stored value only after UNB and UNZ have both read it.
        unb.Datenaustausch_Referenz = sql.SQL.GetDatenaustauschreferenz(unb.Absender_Datei, unb.Empfaenger_Datei)
        unb.Leistungsbereich = rechng.Leistungsbereich
        ' The application reference is the log name built from the sender IK and the billing
        ' month.
        unb.Anwendungsreferenz = createLogdateiname(rechng.empfaenger.DateiSender, rechng.Abrechnungsmonat)
        unb.Testindikator = rechng.Testindikator
        rechng.empfaenger.EMail = email
        Return unb
    End Function
    ''' <summary>
    ''' Writes n+1 as the message count, so createEDIFile passes 1 for its two messages, giving
    ''' "000002". The reference is read again, so it matches UNB as long as it has not been advanced
    ''' in between.
    ''' </summary>
    Public Function _Fill_UNZ(ByVal n As Integer, ByVal rechng As PrivRechng) As sUNZ
        Dim unz As New sUNZ
        unz.Anzahl_Nachrichten = (n + 1).ToString("D6")
        unz.Datenaustauschreferenz = sql.SQL.GetDatenaustauschreferenz(rechng.empfaenger.DateiSender, rechng.empfaenger.DateiEmpfaenger)
        Return unz
    End Function
#Region "Edit-Mode - Kommandos"
    ''' <summary>
    ''' One invoice case with patient, services, prescription, sender and recipient data. It also
    ''' holds the group totals that createEDIFile writes into the first selected record and the file
    ''' paths recorded during processing.
    ''' </summary>
    Public Structure PrivRechng
        Dim Rechng_Nr As Integer

        Dim Steuernummer As String
        Dim Steuerindikator As String
        Dim Rezept_Nr As Integer
        Dim Patient_Nr As Integer
        Dim Rechng_Datum As Date

        ' Rezept Holen aus sql.verordnung
        Dim Anrede As String
        Dim Name As String
        Dim Vorname As String
        Dim Geburtsdatum As Date
        Dim Strasse As String
        Dim PLZ As String
        Dim Ort As String

        Dim Versichertennummer As String
        Dim Versichertenstatus As String

        ' Leistungen holen aus sql.Leistungen
        Dim leistung() As Leistung
        Dim summen As sSummen
        Dim verordnung As sVerordnung
        Dim empfaenger As sEmpfaenger
        Dim sender As sSender
        Dim skonto() As tools.skonto.sSkonto

        Dim Verarbeitungskennzeichen As String
        Dim Testindikator As String
        Dim TestindikatorTxt As String
        Dim Sammelrechnung As String
        Dim IK_Kostentraeger As String
        Dim IK_Krankenkasse As String
        Dim Anwendungsreferenz As String
        Dim Sammelrechnungsnummer As String
        Dim Einzelrechnungsnummer As String
        Dim Rechnungsdatum As String
        Dim Rechnungsart As String
        Dim Leistungsbereich As String
        Dim Abrechnungsmonat As Integer
        Dim Belegnummer As String
        Dim Versorgungsform As String

        Dim gesBrutto As Double
        Dim gesRechnung As Double
        Dim gesZuzahlg As Double
        Dim gesNetto As Double
        Dim mwst As Double

        ''' <summary>
        ''' Totals per summary status. 00 covers all invoices; 11, 33 and 55 cover invoices whose
        ''' insured status starts with 1, 3 or 5.
        ''' </summary>
        Dim slgaSumme00 As sSLGASummen
        Dim slgaSumme11 As sSLGASummen
        Dim slgaSumme33 As sSLGASummen
        Dim slgaSumme55 As sSLGASummen

        Dim Path As String
        Dim PathP7s As String
        Dim PathP7m As String
        Dim PathUrbeleg As String
        Dim PathAuftragsdatei As String
        Dim verarbeitung As sVerarbeitung
    End Structure
    ''' <summary>
    ''' Processing flags. createEDIFile sets DTAgespeichert after each case's data has been stored.
    ''' </summary>
    Public Structure sVerarbeitung
        Dim DTAgespeichert As Boolean
        Dim DTAsigned As Boolean
        Dim DTAencrypted As Boolean
        Dim DTAsent As Boolean
    End Structure
    Public Structure sEmpfaenger
        Dim DateiEmpfaenger As String
        Dim IK_DS_Kasse_Kostentraeger As String
        Dim DateiSender As String
        Dim Datum As String
        Dim Uhrzeit As String
        Dim Datenaustauschreferenz As String
        Dim Anwendungsreferenz As String
        Dim Dateiname As String        ' Dateiname kann nur auf Anfrage erzeugt werden!
        Dim EMail As String
        Dim Name As String
        Dim Vorname As String
        Dim Strasse As String
        Dim PLZ As String
        Dim Ort As String
    End Structure
    Public Structure sSender
        Dim name1 As String
        Dim name2 As String
        Dim name3 As String
        Dim name4 As String
        Dim userID As Integer
        Dim strasse As String
        Dim plz As String
        Dim ort As String
        Dim Abrechnungscode As String
        Dim Tarifkennzeichen As String
    End Structure
    Public Structure sSLGASummen
        Dim gesBrutto As Double
        Dim gesRechnung As Double
        Dim gesZuzahlg As Double
        Dim gesNetto As Double
    End Structure
    Public Structure sEinzelrechnungTyp1

        Dim Follower() As Object
    End Structure

    Public Structure sTXT
        Dim txt As String

        Dim Follower() As Object

    End Structure
    ''' <summary>
    ''' Prescription data. HMVType decides the e-mail folder in _Fill_UNB, and the two Booleans
    ''' become the ZHE flags.
    ''' </summary>
    Public Structure sVerordnung
        ' enthält nur noch Rezeptdaten und sonstige...
        ' Empfänger-Daten kommen aus sLeistung, Sender aus  PrivSender
        Dim Verordnung_IDX As Integer
        Dim Betriebsstaettennummer As String
        Dim Arztnummer As String
        Dim ArztName As String
        Dim AzrtVorname As String
        Dim ArztTitel As String
        Dim Verordnungsdatum As String
        Dim Zuzahlungskennzeichen As String
        Dim Indikationsschlüssel As String
        Dim Verordnungsart As String
        Dim Verordnungsbesonderheiten As String
        Dim Unfallkennzeichen As String
        Dim Kennzeichen_BVG As String
        Dim Diagnoseschluessel As String
        Dim Diagnosetext As String

        Dim HausbesuchPauschal As String
        Dim HausbesuchPauschalMenge As Integer
        Dim HausbesuchPauschalKm As Integer
        Dim Rezeptgebuehr As Double

        Dim HMVType As String

        Dim Behandlungsbegin As String
        Dim Therapiebericht As Boolean
        Dim Hausbesuch As Boolean

    End Structure
#End Region

    ' Structures für EDI Output   --- Outgoing (Output)
#Region "Structures für EDI Output   --- Outgoing (Output)"
    ''' <summary>
    ''' Root of the segment tree. Its empty tag and lack of elements make PrintSegment write only
    ''' its children.
    ''' </summary>
    Public Structure sEDI
        Public Shared Segment As String = ""
        Dim Follower() As Object

    End Structure
    ''' <summary>
    ''' In every output structure the Shared Segment field is the tag. The instance fields, in
    ''' declaration order, are the elements, and Follower, declared last, holds the segments printed
    ''' after this one.
    ''' </summary>
    Public Structure sUNB
        Public Shared Segment As String = "UNB"
        Dim Syntax As String             ' im Stammdaten-Dialog festlegen
        Dim Absender_Datei As String     ' _Sender, *
        Dim Empfaenger_Datei As String   ' _Received, *
        Dim DatumUhrzeit As String       ' FormMain, _Received
        Dim Datenaustausch_Referenz As String
        Dim Leistungsbereich As String   ' Block Sender
        Dim Anwendungsreferenz As String     ' loop Leistungerbringer
        Dim Testindikator As String  ' FormMain

        Dim Follower() As Object

    End Structure
    Public Structure sUNZ
        Public Shared Segment As String = "UNZ"
        Dim Anzahl_Nachrichten As String
        Dim Datenaustauschreferenz As String

        Dim Follower() As Object
    End Structure
    Public Structure sUNH
        Public Shared Segment As String = "UNH"
        Dim Nachrichtenreferenznummer As String
        Dim Nachrichtenkennung As String        ' PrivSender
        Dim Follower() As Object
    End Structure
    Public Structure sUNT
        Public Shared Segment As String = "UNT"
        Dim Anzahl_Einheiten As String
        Dim NAchrichtenreferenznummer As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLGA_FKT
        Public Shared Segment As String = "FKT"
        Dim Verarbeitungskennzeichen As String
        Dim Sammelrechnung As String
        Dim IK_Rechnungssteller As String
        Dim IK_Kostentraeger As String
        Dim IK_Krankenkasse As String
        Dim IK_Absender_Datei As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLGA_UST
        Public Shared Segment As String = "UST"
        Dim Steuernummer As String
        Dim UST_Befreit As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLGA_SKO
        Public Shared Segment As String = "SKO"
        Dim Skonto As String
        Dim Zahlungsziel As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLGA_REC
        Public Shared Segment As String = "REC"
        Dim Rechnungsnummer As String
        Dim Rechnungsdatum As String
        Dim Rechnungsart As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLGA_GES
        Public Shared Segment As String = "GES"
        Dim Summenstatus As String
        Dim Gesamt_Rechnungsbetrag As String
        Dim Gesamt_Bruttobetrag As String
        Dim Gesamt_Zuzahlung As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLGA_NAM
        Public Shared Segment As String = "NAM"
        Dim Name_1 As String
        Dim Name_2 As String
        Dim Name_3 As String
        Dim Name_4 As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLLA_FKT
        Public Shared Segment As String = "FKT"
        Dim Verarbeitungskennzeichen As String
        Dim Freifeld As String
        Dim IK_Leistungserbringer As String
        Dim IK_Kostentraeger As String
        Dim IK_Krankenkasse As String
        Dim IK_Rechnungssteller As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLLA_REC
        Public Shared Segment As String = "REC"
        Dim Rechnungsnummer As String
        Dim Rechnungsdatum As String
        Dim Rechnungsart As String

        Dim Follower() As Object
    End Structure
    Public Structure sSLLA_INV
        Public Shared Segment As String = "INV"
        Dim Versicherten_Nummer As String
        Dim Versicherten_Status As String
        Dim Freifeld As String
        Dim Belegnummer As String
        Dim Versorgungsform As String
        Dim Follower() As Object
    End Structure
    Public Structure sSLLA_NAD
        Public Shared Segment As String = "NAD"
        Dim Name As String
        Dim Vorname As String
        Dim GebDatum As String
        Dim Strasse As String
        Dim PLZ As String
        Dim Ort As String
        Dim Laenderkennzeichen As String
        Dim Follower() As Object
    End Structure
    Public Structure sSLLA_IMG

        Public Shared Segment As String = "IMG"
        Dim Abrechnungsjahr As String
        Dim Abrechnungsmonat As String
        Dim Identifikationsmerkmal As String

        Dim Follower() As Object
    End Structure
    ''' <summary>
    ''' One service line. The record-driven path creates one per treatment date with quantity 1.
    ''' </summary>
    Public Structure sEHE
        Public Shared Segment As String = "EHE"
        Dim LE_Gruppe As String
        Dim Art_der_Leistung As String
        Dim Anzahl As String
        Dim Einzelbetrag As String
        Dim Datum As String
        Dim Zuzahlung As String
        Dim Gefahrene_Km As String

        Dim Follower() As Object
    End Structure
    Public Structure sZHE
        Public Shared Segment As String = "ZHE"
        Dim Betriebsstaettennummer As String
        Dim Arztnummer As String
        Dim Verordnungsdatum As String
        Dim Zuzahlungskennzeichen As String
        Dim Indikationsschluessel As String
        Dim Verordnungsart_bei_Heilmitteln As String
        Dim Verordnungsbesonderheiten As String
        Dim Unfallkennzeichen As String
        Dim Kennzeichen_BVG As String
        Dim Behandlungsbeginn As String
        Dim Therapiebericht As String
        Dim Hausbesuch As String

        Dim Follower() As Object
    End Structure
    ''' <summary>
    ''' Invoice totals of one INV group, all as formatted strings.
    ''' </summary>
    Public Structure sBES
        Public Shared Segment As String = "BES"
        Dim Gesamtbetrag_Brutto As String
        Dim Gesamtbetrag_gesetzliche_Zuzahlung As String
        Dim Gesamtbetrag_prozentuale_Zuzahlung As String
        Dim Pauschale_Zuzahlung As String

        Dim Follower() As Object
    End Structure
    Public Structure sMWS
        Public Shared Segment As String = "MWS"
        Dim Kennzeichen As String
        Dim Mehrwertsteuer As String

        Dim Follower() As Object
    End Structure
    Public Structure sDIA
        Public Shared Segment As String = "DIA"
        Dim Diagnose_Schluessel As String
        Dim Diagnose_Text As String

        Dim Follower() As Object
    End Structure
    Public Structure sSKZ
        Public Shared Segment As String = "SKZ"
        Dim Genehmigung_Kennzeichen As String
        Dim Genehmigung_Datum As String
        Dim Genehmigung_Art As String

        Dim Follower() As Object
    End Structure
    ''' <summary>
    ''' Per-invoice numeric totals; _Fill_SLLA_BES formats them and createEDIFile adds them up
    ''' across invoices.
    ''' </summary>
    Public Structure sSummen
        Dim Ges_Brutto As Double
        Dim Ges_Netto As Double
        Dim Ges_gesZuzahlung As Double
        Dim Ges_prozZuzahlung As Double
        Dim Ges_pauschZuzahlung As Double

    End Structure
    ''' <summary>
    ''' A billed service. Anzahl drives how many entries of BehaDatum and Zuzahlung are turned into
    ''' EHE lines.
    ''' </summary>
    Public Structure Leistung
        Dim NamePatient As String
        Dim Anzahl As Integer
        Dim Leistung As String    ' Art   der Leistung
        Dim Beschreibung As String
        Dim EPreis As Double
        Dim GPreis As Double
        Dim GPreisBrutto As Double
        Dim GPreisNetto As Double
        Dim gesZuzahlung As Double
        Dim pauschZuzahlung As Double
        Dim BehaDatum() As Date
        Dim Zuzahlung() As Double
        Dim Netto As Double
        Dim Km As Integer
        Dim Typ As Integer
        Dim isHausbesuchPauschal As Boolean
        Dim kmGesamt As Integer

    End Structure
#End Region

    ''' <summary>
    ''' Builds the cover-sheet record from the user row (looked up by sender IK) and the cost-unit
    ''' row (looked up by cost-unit IK), then inserts it into the database.
    ''' </summary>
    Private Sub CreateBegleitschein(ByVal rechng As PrivRechng, ByVal anzahlAnlagen As Integer, ByVal path As String, ByVal file As String)
        ' Indices used from the user row: 0 name, 1 street, 2 postcode, 3 town.
        Dim s() As String = sql.SQL.LoadUserDataFromIK(rechng.empfaenger.DateiSender)
        Dim bs As New sql.SQL.sBegleitschein

        ' Indices used from the cost-unit row: 0 salutation, 1 name, 2 street, 3 postcode, 4 town.
        ' These give both the insurer name and the postal address.
        Dim s1() As String = sql.SQL.LoadKasseDataFromIK(rechng.IK_Kostentraeger)

        ' The IK printed is the health insurer's, while the name and address come from the cost
        ' unit's row.
        bs.IK_Kasse = rechng.IK_Krankenkasse
        bs.Name_Kasse = s1(1)
        bs.Name_LE = s(0)
        bs.Vorname_LE = " "
        bs.PLZ_LE = s(2)
        bs.Ort_LE = s(3)
        bs.Strasse_LE = s(1)
        bs.IK_LE = rechng.empfaenger.DateiSender

        bs.Rechnungsnummer = rechng.Rechng_Nr
        bs.Rechnungsdatum = rechng.Rechng_Datum.ToShortDateString
        bs.Anzahl_Anlagen = anzahlAnlagen.ToString
        ' The cover sheet is stored as not yet generated; DTAFile and DTAPath tell later steps
        ' where the data file lies.
        bs.Erzeugt = "0"
        bs.Anrede_Adresse = s1(0)
        bs.Name_Adresse = s1(1)
        bs.Name2_Adresse = ""
        bs.Strasse_Adresse = s1(2)
        bs.PLZ_Adresse = s1(3)
        bs.Ort_Adresse = s1(4)
        bs.PLZ_Postfach = ""
        bs.Nummer_Postfach = ""
        bs.DTAFile = rechng.empfaenger.Dateiname
        bs.DTAPath = path

        sql.SQL.InsertBegleitschein(bs)


    End Sub
    ''' <summary>
    ''' Builds path\IK\sd\IK_DS_Kasse_Kostelle\email\, creates it and returns it as created, with
    ''' the platform's separator. path must end with a separator. An empty sd is filled with the
    ''' current time stamp and returned ByRef, so later calls with that sd use the same folder.
    ''' </summary>
    Private Function checkPath(ByVal path As String, ByVal IK As String, ByVal IK_DS_Kasse_Kostelle As String, _
        ByVal email As String, ByRef pathAbrechnung As String, ByRef sd As String) As String
        Dim jetzt As Date
        ' The nested CreateDirectory calls below create missing parents themselves; these Exists
        ' checks only skip calls for folders already present.
        If Not IO.Directory.Exists(path & IK) Then
            IO.Directory.CreateDirectory((path & IK).Replace("\", IO.Path.DirectorySeparatorChar))
        End If

        jetzt = Now
        If sd = "" Then sd = tools.tools.toDateString(jetzt)
        If Not IO.Directory.Exists(path & IK & "\" & sd) Then
            IO.Directory.CreateDirectory((path & IK & "\" & sd).Replace("\", IO.Path.DirectorySeparatorChar))
        End If

        ' The deepest folder, below the time-stamp folder, is named after the clearing IK and then
        ' the e-mail value set by _Fill_UNB.
        IO.Directory.CreateDirectory((path & IK & "\" & sd & "\" & IK_DS_Kasse_Kostelle & "\" & email).Replace("\", IO.Path.DirectorySeparatorChar))

        ' The path without the IK and e-mail levels is returned ByRef with backslashes as written,
        ' not converted like the returned path.
        pathAbrechnung = path & IK & "\" & sd & "\"

        Return (path & IK & "\" & sd & "\" & IK_DS_Kasse_Kostelle & "\" & email & "\").Replace("\", IO.Path.DirectorySeparatorChar)
    End Function
    ''' <summary>
    ''' Writes the order file next to the data file, named after it plus "AUF". The data file must
    ''' already be closed, so that its size on disk is final.
    ''' </summary>
    Private Sub CreateAuftragsdatei(ByRef rechng As PrivRechng, ByVal path As String, ByVal file As String)
        Dim adatForm As New adat.FormMain
        Dim auf As adat.FormMain.adat

        ' The transfer number comes from the exchange reference stored on the recipient record,
        ' not from the one written into UNB.
        auf.Transfer_Nummer = adatForm.reformatTransferNummer(rechng.empfaenger.Datenaustauschreferenz)
        auf.Absender_Eigner = adatForm.reformatIK(rechng.empfaenger.DateiSender)    '*
        auf.Absender_Physikalisch = adatForm.reformatIK(rechng.empfaenger.DateiSender)        '*
        auf.Empfaenger_Nutzer = adatForm.reformatIK(rechng.empfaenger.DateiEmpfaenger)    '*
        auf.Empfaenger_Physikalisch = adatForm.reformatIK(rechng.empfaenger.DateiEmpfaenger)        '*
        auf.Dateiname = adat.FormMain.adat.Verfahren_Kennung & auf.Transfer_Nummer & "AUF"          '*
        ' The order file path is kept in the ByRef record for later steps.
        rechng.PathAuftragsdatei = path & file & "AUF"               '*
        Dim now As Date
        now = Date.Now
        auf.Datum_Erstellung = tools.tools.toDateString(now)           '*
        auf.Datum_Uebertragung_Gesendet = tools.tools.toDateString(now)
        Dim sz As Integer
        ' The same file size is read twice and used for both the payload size and the transfer
        ' size.
        sz = My.Computer.FileSystem.GetFileInfo(path & file).Length
        auf.Dateigroesse_Nutzdaten = adatForm.reformatDateigroesse(sz)
        sz = My.Computer.FileSystem.GetFileInfo(path & file).Length
        auf.Dateigroesse_Uebertragung = adatForm.reformatDateigroesse(sz)
        auf.EMail_Absender = adatForm.reformatAbsender("")              '*
        adatForm.writeFile(auf, rechng.PathAuftragsdatei)

    End Sub
    ''' <summary>
    ''' Main path for one exchange file covering the invoices at indexes. indexes(0) is the leading
    ''' record: it receives the group totals, the invoice number and the file name, and all headers
    ''' are filled from it. It returns the folder of the file; the folder without the e-mail level
    ''' and the time stamp come back ByRef.
    ''' </summary>
    Public Function createEDIFile(ByRef rechng() As PrivRechng, ByVal indexes() As Integer, ByVal path As String, _
        ByRef path_ohne_email As String, ByRef PathTimeStamp As String) As String
        Dim i As Integer
        Dim edi As sEDI
        Dim anzahlSegmente As Integer
        Dim unb As sUNB
        Dim path_tmp As String
        Dim filename As String
        Dim rechnr As Integer
        Dim slga_unh As sUNH
        Dim slga_unt As sUNT
        Dim slla_unh As sUNH
        Dim slla_rec As sSLLA_REC
        Dim slla_fkt As sSLLA_FKT
        Dim anzahlPatienten As Integer
        Dim slla_unt As sUNT
        Dim slla_inv As sSLLA_INV
        Dim unz As sUNZ
        Dim einzelRechng() As PrivRechng
        Dim sz As Integer

        ' Umschlag öffnen, erstellt im Anschluss alle Teile des Umschlags und Umschlag schließen!

        rechng(indexes(0)).gesZuzahlg = 0
        ' The group totals of the leading record are reset first, so repeated calls on the same
        ' array do not add onto earlier sums.
        rechng(indexes(0)).gesBrutto = 0
        rechng(indexes(0)).gesRechnung = 0

        rechng(indexes(0)).slgaSumme00.gesZuzahlg = 0
        rechng(indexes(0)).slgaSumme00.gesBrutto = 0
        rechng(indexes(0)).slgaSumme00.gesRechnung = 0
        rechng(indexes(0)).slgaSumme11.gesZuzahlg = 0
        rechng(indexes(0)).slgaSumme11.gesBrutto = 0
        rechng(indexes(0)).slgaSumme11.gesRechnung = 0
        rechng(indexes(0)).slgaSumme33.gesZuzahlg = 0
        rechng(indexes(0)).slgaSumme33.gesBrutto = 0
        rechng(indexes(0)).slgaSumme33.gesRechnung = 0
        rechng(indexes(0)).slgaSumme55.gesZuzahlg = 0
        rechng(indexes(0)).slgaSumme55.gesBrutto = 0
        rechng(indexes(0)).slgaSumme55.gesRechnung = 0

        ' Worked example: an invoice with status "1…", gross 100 and co-payment 10, and one with
        ' status "5…", gross 50 and co-payment 5. This gives 00 = 150/15/135, 11 = 100/10/90, 55 =
        ' 50/5/45 and 33 = 0.
        For i = 0 To indexes.Length - 1
            rechng(indexes(0)).slgaSumme00.gesZuzahlg += rechng(indexes(i)).summen.Ges_gesZuzahlung
            rechng(indexes(0)).slgaSumme00.gesBrutto += rechng(indexes(i)).summen.Ges_Brutto
            rechng(indexes(0)).slgaSumme00.gesRechnung = rechng(indexes(0)).slgaSumme00.gesBrutto - rechng(indexes(0)).slgaSumme00.gesZuzahlg
            ' Versichertenstatus must not be empty. Statuses starting with anything other than 1,
            ' 3 or 5 count only towards 00.
            Select Case rechng(indexes(i)).Versichertenstatus.Substring(0, 1)
                Case "1"
                    rechng(indexes(0)).slgaSumme11.gesZuzahlg += rechng(indexes(i)).summen.Ges_gesZuzahlung
                    rechng(indexes(0)).slgaSumme11.gesBrutto += rechng(indexes(i)).summen.Ges_Brutto
                    rechng(indexes(0)).slgaSumme11.gesRechnung = rechng(indexes(0)).slgaSumme11.gesBrutto - rechng(indexes(0)).slgaSumme11.gesZuzahlg

                Case "3"
                    rechng(indexes(0)).slgaSumme33.gesZuzahlg += rechng(indexes(i)).summen.Ges_gesZuzahlung
                    rechng(indexes(0)).slgaSumme33.gesBrutto += rechng(indexes(i)).summen.Ges_Brutto
                    rechng(indexes(0)).slgaSumme33.gesRechnung = rechng(indexes(0)).slgaSumme33.gesBrutto - rechng(indexes(0)).slgaSumme33.gesZuzahlg

                Case "5"
                    rechng(indexes(0)).slgaSumme55.gesZuzahlg += rechng(indexes(i)).summen.Ges_gesZuzahlung
                    rechng(indexes(0)).slgaSumme55.gesBrutto += rechng(indexes(i)).summen.Ges_Brutto
                    rechng(indexes(0)).slgaSumme55.gesRechnung = rechng(indexes(0)).slgaSumme55.gesBrutto - rechng(indexes(0)).slgaSumme55.gesZuzahlg

            End Select
            ' The overall totals are recomputed on every pass, so only the values after the last
            ' invoice matter.
            rechng(indexes(0)).gesZuzahlg = rechng(indexes(0)).slgaSumme00.gesZuzahlg
            rechng(indexes(0)).gesNetto = rechng(indexes(0)).slgaSumme00.gesBrutto
            rechng(indexes(0)).gesRechnung = rechng(indexes(0)).gesNetto - rechng(indexes(0)).gesZuzahlg

            Dim dmwst As Double
            ' VAT is charged on the amount billed and rounded to two places; the gross amount is
            ' then the amount billed plus VAT.
            dmwst = rechng(indexes(0)).gesRechnung * sql.zuzahlung.mehrwertsteuer


            rechng(indexes(0)).mwst = sql.zuzahlung.RoundCorrect(dmwst, 2)
            rechng(indexes(0)).gesBrutto = rechng(indexes(0)).gesRechnung + rechng(indexes(0)).mwst
        Next     ' Summen berechnen


        anzahlSegmente = 0
        ' The UNB also stores the recipient e-mail into the leading record, which the folder path
        ' built next depends on.
        unb = _Fill_UNB(rechng(indexes(0)))
        ReDim Preserve edi.Follower(0)
        edi.Follower(0) = unb

        path_ohne_email = ""
        ' An empty PathTimeStamp is filled with the current time by checkPath. Passing the same
        ' stamp again reuses its folder.
        path_tmp = checkPath(path, rechng(indexes(0)).empfaenger.DateiSender, _
                             rechng(indexes(0)).empfaenger.IK_DS_Kasse_Kostentraeger, rechng(indexes(0)).empfaenger.EMail _
                             , path_ohne_email, PathTimeStamp)

        ' eventuell für jede Rechnung neue Datei (als EDI-File im Umschlag)
        filename = createFileWriter(rechng(indexes(0)), path_tmp)
        ' One invoice number is drawn for the whole exchange and given to every selected invoice
        ' in the loop below.
        rechnr = sql.ausfallRechng.getNextPrivatRechnungNummer(rechng(indexes(0)).sender.userID)
        rechng(indexes(0)).Rechng_Nr = rechnr
        rechng(indexes(0)).empfaenger.Dateiname = filename

        ' The leading record is passed twice: as ByRef data source and as a ByVal copy taken after
        ' the totals above, from which the four GES segments read.
        slga_unh = createEDIStructSLGA(edi, rechng(indexes(0)), rechng(indexes(0)), anzahlSegmente)
        ReDim Preserve edi.Follower(1)
        edi.Follower(1) = slga_unh


        ' UNT für SLGA-Nachricht
        ' anzahlSegmente holds the segments between UNH and UNT; the count includes both.
        slga_unt = _Fill_UNT(anzahlSegmente + 2, 1)
        ' Root layout: 0 UNB, 1 SLGA UNH with its children, 2 SLGA UNT, 3 SLLA UNH, 4 REC, 5 FKT,
        ' then one INV per invoice, SLLA UNT and UNZ. REC, FKT and INV hang off the root rather
        ' than off the UNH, which prints them in the same order.
        ReDim Preserve edi.Follower(2)
        edi.Follower(2) = slga_unt

        ' The SLLA message is always reference 2, after the SLGA message numbered 1.
        slla_unh = _Fill_SLLA_UNH(2)
        ReDim Preserve edi.Follower(3)
        edi.Follower(3) = slla_unh

        slla_rec = _Fill_SLLA_REC(rechng(indexes(0)))
        slla_fkt = _Fill_SLLA_FKT(rechng(indexes(0)))

        ReDim Preserve edi.Follower(5)
        edi.Follower(4) = slla_rec
        edi.Follower(5) = slla_fkt

        anzahlPatienten = 0
        ' anzahlPatienten collects the SLLA segment count: createEDIStructINV adds each invoice's
        ' INV, NAD, BES, ZHE and EHE lines.
        For i = 0 To indexes.Length - 1

            rechng(indexes(i)).Rechng_Nr = rechnr

            rechng(indexes(i)).empfaenger.Dateiname = filename
            slla_inv = createEDIStructINV(rechng(indexes(i)), anzahlPatienten)
            ' Each INV goes to position 6 plus its loop index, directly after REC and FKT.
            ReDim Preserve edi.Follower(6 + i)

            edi.Follower(6 + i) = slla_inv

            rechng(indexes(i)).Path = path_tmp
            ' The per-case XML is written before DTAgespeichert is set, so that copy still shows
            ' the flag as False. The combined XML at the end shows True.
            serialize(path_tmp, "Arbrechnungsfall_" & i.ToString & ".xml", rechng(indexes(i)))

            rechng(indexes(i)).verarbeitung.DTAgespeichert = True
            sql.SQL.InsertDTAFile(rechng(indexes(i)).Rezept_Nr, path_tmp & filename, rechng(indexes(0)).Rechng_Nr)
        Next
        ' two messages, SLGA and SLLA: every invoice is an INV group of the one SLLA
        unz = _Fill_UNZ(1, rechng(indexes(0)))
        ' The next exchange reference, one above the one on the recipient record, is stored for
        ' the sender/receiver pair. This happens after UNZ has read the current value.
        sz = rechng(indexes(0)).empfaenger.Datenaustauschreferenz + 1
        sql.SQL.SetDatenaustauschreferenz(rechng(indexes(0)).empfaenger.DateiSender, rechng(indexes(0)).empfaenger.DateiEmpfaenger, sz)

        ' The count adds UNH, FKT, REC and UNT to the INV groups. For example, one invoice with
        ' five EHE lines gives 9 + 4 = 13.
        slla_unt = _Fill_UNT(anzahlPatienten + 4, 2)
        ' After the loop, i equals the number of invoices, so UNT lands right after the last INV
        ' and UNZ after it.
        ReDim Preserve edi.Follower(6 + i)
        edi.Follower(6 + i) = slla_unt

        ReDim Preserve edi.Follower(6 + i + 1)
        edi.Follower(6 + i + 1) = unz

        ' Writes the whole tree in one depth-first pass into the file opened by createFileWriter.
        PrintSegment(edi)
        closeFileWriter()

        ' Runs after the file is closed; the number of attachments is the number of invoices in
        ' the exchange.
        CreateBegleitschein(rechng(indexes(0)), indexes.Length, path_tmp, filename)
        CreateAuftragsdatei(rechng(indexes(0)), path_tmp, filename)

        ' Copies the updated records (invoice number, file name, path, flags) into a plain array
        ' for the combined XML.
        ReDim einzelRechng(indexes.Length - 1)
        For i = 0 To indexes.Length - 1
            einzelRechng(i) = rechng(indexes(i))
        Next

        serialize(path_tmp, "ArbrechnungsfallGesamt.xml", einzelRechng)
        Return path_tmp

    End Function

    ''' <summary>
    ''' Builds the SLGA message for the leading record. AnzahlSegments is increased by the number of
    ''' children of UNH, so the caller can add UNH and UNT for the UNT count.
    ''' </summary>
    Public Function createEDIStructSLGA(ByRef edi As sEDI, ByRef rechng As PrivRechng, ByVal gesRechng As PrivRechng, ByRef AnzahlSegmente As Integer) As sUNH
        Dim i As Integer
        Dim slga_fkt As sSLGA_FKT = _Fill_SLGA_FKT(rechng)
        Dim slga_rec As sSLGA_REC = _Fill_SLGA_REC(rechng)
        Dim slga_ust As sSLGA_UST = _Fill_SLGA_UST(rechng)
        Dim slga_sko() As sSLGA_SKO = {}

        Dim slga_ges() As sSLGA_GES
        Dim slga_nam As sSLGA_NAM
        Dim slga_unh As sUNH

        ' A record without discount entries gets no SKO segments; the empty initial array keeps
        ' the later lengths at zero.
        If rechng.skonto IsNot Nothing Then
            For i = 0 To rechng.skonto.Length - 1
                ReDim Preserve slga_sko(i)
                slga_sko(i) = _Fill_SLGA_SKO(rechng.skonto(i))
            Next
        End If

        ' Four GES segments always follow, for statuses 00, 11, 33 and 55, even when a group's
        ' totals are zero.
        ReDim slga_ges(3)
        slga_ges(0) = _Fill_SLGA_GES_2(gesRechng, "00")
        slga_ges(1) = _Fill_SLGA_GES_2(gesRechng, "11")
        slga_ges(2) = _Fill_SLGA_GES_2(gesRechng, "33")
        slga_ges(3) = _Fill_SLGA_GES_2(gesRechng, "55")

        slga_nam = _Fill_SLGA_NAM(rechng)
        slga_unh = _Fill_SLGA_UNH(1)       ' immer 1 für eine Nachricht...

        ' Sized for the eight fixed children plus one slot per SKO; the SKO segments come after
        ' the fourth GES.
        ReDim slga_unh.Follower(6 + slga_sko.Length + 1)
        slga_unh.Follower(0) = slga_fkt
        slga_unh.Follower(1) = slga_rec
        slga_unh.Follower(2) = slga_ust
        slga_unh.Follower(3) = slga_nam
        slga_unh.Follower(4) = slga_ges(0)
        slga_unh.Follower(5) = slga_ges(1)
        slga_unh.Follower(6) = slga_ges(2)
        slga_unh.Follower(7) = slga_ges(3)

        For i = 0 To slga_sko.Length - 1
            slga_unh.Follower(6 + 2 + i) = slga_sko(i)
        Next
        ' After the loop, i equals the number of SKO segments, even when there are none. For
        ' example, two discount entries add 8 + 2 = 10.
        AnzahlSegmente += 6 + 2 + i
        Return slga_unh
    End Function

    ''' <summary>
    ''' Builds one INV group from a record and adds its segment count to anzahlSegmente. The group's
    ''' children are NAD, BES and ZHE, followed by one EHE per treatment date.
    ''' </summary>
    Public Function createEDIStructINV(ByRef rechng As PrivRechng, ByRef anzahlSegmente As Integer) As sSLLA_INV
        Dim i, j As Integer
        Dim anzLeistungen As Integer = rechng.leistung.Length
        Dim nanz As Integer = 0
        Dim ehe() As sEHE
        Dim idx As Integer
        Dim slla_inv As sSLLA_INV = _Fill_SLLA_INV(rechng)
        Dim slla_zhe As sZHE
        Dim slla_bes As sBES
        Dim slla_nad As sSLLA_NAD

        ' The number of EHE lines is the sum of Anzahl over all services, e.g. services with 3 and
        ' 2 treatments give 5.
        For i = 0 To anzLeistungen - 1

            nanz += rechng.leistung(i).Anzahl
        Next

        ' With no treatments, nanz - 1 is -1 and the array stays empty rather than failing.
        ReDim ehe(-1)
        ReDim ehe(nanz - 1)

        idx = 0
        ' Each service's dates are taken in order, so the EHE lines follow service order and date
        ' order within a service.
        For i = 0 To anzLeistungen - 1
            For j = 0 To rechng.leistung(i).Anzahl - 1
                ehe(idx) = _Fill_SLLA_EHE(i, j, rechng)
                idx += 1
            Next
        Next

        slla_zhe = _Fill_SLLA_ZHE(rechng)
        slla_bes = _Fill_SLLA_BES(ehe, rechng)
        slla_nad = _Fill_SLLA_NAD(rechng)

        ' NAD, BES and ZHE come first; the array is then grown to make room for the EHE lines
        ' after them.
        slla_inv.Follower = New Object(2) {}
        slla_inv.Follower(0) = slla_nad
        slla_inv.Follower(1) = slla_bes

        slla_inv.Follower(2) = slla_zhe
        ReDim Preserve slla_inv.Follower(2 + nanz)


        For i = 0 To nanz - 1
            slla_inv.Follower(3 + i) = ehe(i)
        Next

        ' After the loop, i equals nanz, so INV, NAD, BES and ZHE plus the EHE lines are counted.
        ' For example, 5 treatments add 9.
        anzahlSegmente += 3 + i + 1
        Return slla_inv

    End Function
    ''' <summary>
    ''' Single-invoice variant: fills the root with SLGA UNH, SLGA UNT, SLLA UNH and SLLA UNT,
    ''' without UNB or UNZ. rechng.skonto must be set, because its length is read without a check.
    ''' </summary>
    Public Sub createEDIStruct(ByRef verordnung As sEDI, ByRef rechng As PrivRechng)
        ' Anzahl aller Leistungen bestimmen -> ehe() erstellen
        ' slgaVerordnung mit Daten aus Leistung, sEDIEmpfänger, slgaLeistungen_Nutzervorgabe)
        Dim i, j As Integer
        Dim anzLeistungen As Integer = rechng.leistung.Length
        Dim nanz As Integer = 0
        Dim ehe() As sEHE
        Dim idx As Integer
        Dim slla_zhe As sZHE
        Dim slla_bes As sBES
        Dim slla_nad As sSLLA_NAD
        Dim slla_inv As sSLLA_INV
        Dim slla_rec As sSLLA_REC
        Dim slla_fkt As sSLLA_FKT
        Dim slla_unh As sUNH
        Dim slla_unt As sUNT
        Dim slga_fkt As sSLGA_FKT
        Dim slga_rec As sSLGA_REC
        Dim slga_ust As sSLGA_UST
        Dim slga_sko() As sSLGA_SKO
        Dim slga_ges() As sSLGA_GES
        Dim statuscode As String
        Dim slga_nam As sSLGA_NAM
        Dim slga_unh As sUNH
        Dim slga_unt As sUNT


        ' Same EHE expansion as createEDIStructINV: one line per treatment date across all
        ' services.
        For i = 0 To anzLeistungen - 1

            nanz += rechng.leistung(i).Anzahl
        Next

        ReDim ehe(-1)
        ReDim ehe(nanz - 1)

        idx = 0
        For i = 0 To anzLeistungen - 1
            For j = 0 To rechng.leistung(i).Anzahl - 1
                ehe(idx) = _Fill_SLLA_EHE(i, j, rechng)
                idx += 1
            Next
        Next

        slla_zhe = _Fill_SLLA_ZHE(rechng)
        slla_bes = _Fill_SLLA_BES(ehe, rechng)
        slla_nad = _Fill_SLLA_NAD(rechng)
        slla_inv = _Fill_SLLA_INV(rechng)

        slla_inv.Follower = New Object(2) {}
        slla_inv.Follower(0) = slla_nad
        slla_inv.Follower(1) = slla_bes
        slla_inv.Follower(2) = slla_zhe
        ReDim Preserve slla_inv.Follower(2 + nanz)


        For i = 0 To nanz - 1
            slla_inv.Follower(3 + i) = ehe(i)
        Next

        ' Here FKT, REC and the INV group hang directly under the SLLA UNH, and the INV itself
        ' carries NAD, BES, ZHE and the EHE lines.
        slla_rec = _Fill_SLLA_REC(rechng)
        slla_fkt = _Fill_SLLA_FKT(rechng)
        slla_unh = _Fill_SLLA_UNH(2)
        slla_unh.Follower = New Object(2) {}
        slla_unh.Follower(0) = slla_fkt
        slla_unh.Follower(1) = slla_rec
        slla_unh.Follower(2) = slla_inv

        ' Datenaustausch Ende 1 . - Nachrichtenende 2, Leistung Anzahl Elemente zw. UNH und UNT!
        slla_unt = _Fill_UNT(7 + 1 + nanz, 2)

        ' SLGA segments from the same record. In this variant SKO is placed after NAM and there
        ' are only two GES.
        slga_fkt = _Fill_SLGA_FKT(rechng)
        slga_rec = _Fill_SLGA_REC(rechng)
        slga_ust = _Fill_SLGA_UST(rechng)
        ReDim slga_sko(-1)
        For i = 0 To rechng.skonto.Length - 1
            ReDim Preserve slga_sko(i)
            slga_sko(i) = _Fill_SLGA_SKO(rechng.skonto(i))
        Next

        ' Two GES: the overall one with status 00 and one for the insured status. Both are built
        ' from the same BES, so they carry the same amounts.
        ReDim slga_ges(1)

        slga_ges(0) = _Fill_SLGA_GES(rechng, "00", slla_bes)
        ' The first status digit 1, 3 or 5 is doubled into "11", "33" or "55"; any other digit
        ' gives "99".
        statuscode = rechng.Versichertenstatus.Substring(0, 1)
        If statuscode <> "1" And statuscode <> "3" And statuscode <> "5" Then
            statuscode = "99"
        Else
            statuscode &= statuscode
        End If
        slga_ges(1) = _Fill_SLGA_GES(rechng, statuscode, slla_bes)

        slga_nam = _Fill_SLGA_NAM(rechng)
        slga_unh = _Fill_SLGA_UNH(1)       ' immer 1 für eine Nachricht...

        ' Six fixed children (FKT, REC, UST, GES, GES, NAM) plus one SKO per discount entry.
        slga_unh.Follower = New Object(5 + slga_sko.Length) {}
        slga_unh.Follower(0) = slga_fkt
        slga_unh.Follower(1) = slga_rec
        slga_unh.Follower(2) = slga_ust
        slga_unh.Follower(3) = slga_ges(0)
        slga_unh.Follower(4) = slga_ges(1)
        slga_unh.Follower(5) = slga_nam

        For i = 0 To slga_sko.Length - 1
            slga_unh.Follower(6 + i) = slga_sko(i)
        Next

        ' UNH, FKT, REC, UST, two GES, NAM and UNT make 8, plus the SKO segments. For example, one
        ' discount gives "000009".
        slga_unt = _Fill_UNT(8 + slga_sko.Length, 1)

        ' The messages follow in the order SLGA then SLLA; each UNT sits right after its UNH
        ' subtree, as PrintSegment writes them.
        verordnung.Follower = New Object(3) {}


        verordnung.Follower(0) = slga_unh
        verordnung.Follower(1) = slga_unt
        verordnung.Follower(2) = slla_unh
        verordnung.Follower(3) = slla_unt


    End Sub


End Module
