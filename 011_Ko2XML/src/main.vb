Imports System.IO
Imports System.Text
Imports System.Collections.Generic

''' <summary>
''' Converts a segment file, read as one segment per line, into an XML document. Main opens both
''' files, then passes each line through splitSegment to get its element tokens and through parse,
''' which calls the matching process routine to store the tokens in a module-level record and the
''' matching print routine to write that record as XML at once. All routines share the output writer
''' and the per-type arrays and counters held in this module. UNB and UNH open elements that only
''' UNZ and UNT close, so the output nests correctly only when the input brackets its segments in
''' that order. Segments whose first element matches none of the handled tags produce no output.
''' </summary>
Module main

    ''' <summary>
    ''' Created by Main with FileMode.Create, so an existing file of the same name is truncated; it
    ''' is closed after outputWriter at the end of Main.
    ''' </summary>
    Private outputFileStream As FileStream
    ''' <summary>
    ''' Every print routine writes through this writer, so it must be open before parse runs; Main
    ''' opens it before the read loop. It encodes as ISO-8859-1 to match the declaration written at
    ''' the top of the output.
    ''' </summary>
    Private outputWriter As StreamWriter

    'Festlegungssegment
    Public Structure sUNA
        Dim festlegungssegment As String
        Dim trenner_gruppenelement As String
        Dim trenner_datenelement As String
        Dim dezimalzeichen As String
        Dim escape As String
        Dim reserviert As String
        Dim segmentende As String
    End Structure
    Private una As sUNA

    'Kopfsegment
    Public Structure sUNB
        ''' <summary>
        ''' Each field holds element text as splitSegment returned it, with &amp; and &lt; already
        ''' escaped; processUNB splits the second and fifth elements at ':' into
        ''' syntax_kennung/syntax_version and datum/uhrzeit.
        ''' </summary>
        Dim kennung As String
        Dim syntax_kennung As String
        Dim syntax_version As String
        Dim absender As String
        Dim empfaenger As String
        Dim datum As String
        Dim uhrzeit As String
        Dim dateinummer As String
        Dim freifeld As String
        Dim dateiname As String
    End Structure
    ''' <summary>
    ''' A single record: each UNB segment overwrites it, and printUNB reads it straight after
    ''' processUNB fills it.
    ''' </summary>
    Private unb As sUNB

    'Header Message
    Public Structure sUNH
        Dim kennung As String
        Dim referenz As String
        Dim nachrichten_typ As String
        Dim nachrichten_version As String
        Dim nachrichten_freigabe_nr As String
        Dim nachrichten_org As String
    End Structure
    ''' <summary>
    ''' Starts empty and grows by one slot per UNH segment through ReDim Preserve in processUNH;
    ''' slot c_unh is filled and then printed.
    ''' </summary>
    Private unh() As sUNH = {}

    'Trailer Message
    Public Structure sUNT
        Dim kennung As String
        Dim anzahl_segmente As String
        Dim nachrichten_ref As String
    End Structure
    ''' <summary>
    ''' Grows like unh but is indexed by its own counter c_unt, so a trailer is tied to its header
    ''' only by where it sits in the input.
    ''' </summary>
    Private unt() As sUNT = {}

    'Schlusssegment
    Public Structure sUNZ
        Dim kennung As String
        Dim anzahl_nachrichtentypen As String
        Dim dateinummer As String
    End Structure
    ''' <summary>
    ''' A single record, overwritten by each UNZ segment.
    ''' </summary>
    Private unz As sUNZ

    Private LengthOfUNH As Integer
    Private LengthOfUNT As Integer
    Private LengthOfIDK As Integer
    Private LengthOfVDT As Integer
    Private LengthOfFKT As Integer
    Private LengthOfKTO As Integer
    Private LengthOfVKG As Integer
    Private LengthOfNAM As Integer
    Private LengthOfANS As Integer
    Private LengthOfASP As Integer
    Private LengthOfUEM As Integer
    Private LengthOfDFU As Integer

    ''' <summary>
    ''' One array per payload segment type, each starting empty and growing by one element per
    ''' matching segment; every filled slot is printed once and stays in memory until the program
    ''' ends.
    ''' </summary>
    Private idk() As sIDK = {}
    Private vdt() As sVDT = {}
    Private fkt() As sFKT = {}
    Private kto() As sKTO = {}
    Private vkg() As sVKG = {}
    Private nam() As sNAM = {}
    Private ans() As sANS = {}
    Private asp() As sASP = {}
    Private uem() As sUEM = {}
    Private dfu() As sDFU = {}


    ''' <summary>
    ''' Each counter is the index of the next free slot in its array, which equals the number of
    ''' segments of that type seen so far; parse raises it only after the print call has read the
    ''' slot.
    ''' </summary>
    Private c_unh As Integer = 0
    Private c_unt As Integer = 0
    Private c_idk As Integer = 0
    Private c_vdt As Integer = 0
    Private c_fkt As Integer = 0
    Private c_kto As Integer = 0
    Private c_vkg As Integer = 0
    Private c_nam As Integer = 0
    Private c_ans As Integer = 0
    Private c_asp As Integer = 0
    Private c_uem As Integer = 0
    Private c_dfu As Integer = 0

    ''' <summary>
    ''' Writes the opening UNB tag and leaves it open, so every segment up to printUNZ lands inside
    ''' it; seven of the record's fields are written, each as its own child element.
    ''' </summary>
    Private Sub printUNB()
        outputWriter.WriteLine("<UNB>")

        outputWriter.Write("<Syntax>")
        outputWriter.Write(unb.syntax_kennung)
        outputWriter.WriteLine("</Syntax>")

        outputWriter.Write("<Syntax_Version>")
        outputWriter.Write(unb.syntax_version)
        outputWriter.WriteLine("</Syntax_Version>")

        outputWriter.Write("<Absender_der_Datei>")
        outputWriter.Write(unb.absender)
        outputWriter.WriteLine("</Absender_der_Datei>")

        outputWriter.Write("<Empfaenger_der_Datei>")
        outputWriter.Write(unb.empfaenger)
        outputWriter.WriteLine("</Empfaenger_der_Datei>")

        outputWriter.Write("<Datum>")
        outputWriter.Write(unb.datum)
        outputWriter.WriteLine("</Datum>")

        outputWriter.Write("<Uhrzeit>")
        outputWriter.Write(unb.uhrzeit)
        outputWriter.WriteLine("</Uhrzeit>")

        outputWriter.Write("<Dateiname>")
        outputWriter.Write(unb.dateiname)
        outputWriter.WriteLine("</Dateiname>")

    End Sub
    ''' <summary>
    ''' Opens a UNH element for the message in slot index and leaves it open; payload segments that
    ''' follow are written inside it until printUNT closes it.
    ''' </summary>
    Private Sub printUNH(index As Integer)
        outputWriter.WriteLine("<UNH>")

        outputWriter.Write("<Nachrichtenreferenz>")
        outputWriter.Write(unh(index).referenz)
        outputWriter.WriteLine("</Nachrichtenreferenz>")

        outputWriter.Write("<Nachrichtentyp>")
        outputWriter.Write(unh(index).nachrichten_typ)
        outputWriter.WriteLine("</Nachrichtentyp>")

        outputWriter.Write("<Nachrichtenversion>")
        outputWriter.Write(unh(index).nachrichten_version)
        outputWriter.WriteLine("</Nachrichtenversion>")

        outputWriter.Write("<Freigabenummer>")
        outputWriter.Write(unh(index).nachrichten_freigabe_nr)
        outputWriter.WriteLine("</Freigabenummer>")

        outputWriter.Write("<Verwaltende_Organisation>")
        outputWriter.Write(unh(index).nachrichten_org)
        outputWriter.WriteLine("</Verwaltende_Organisation>")
    End Sub

    ''' <summary>
    ''' Closes the UNH element opened by printUNH before writing the trailer, so UNT becomes a
    ''' sibling of UNH rather than its child.
    ''' </summary>
    Private Sub printUNT(index As Integer)
        outputWriter.WriteLine("</UNH>")
        outputWriter.WriteLine("<UNT>")

        outputWriter.Write("<Anzahl_Segmente>")
        outputWriter.Write(unt(index).anzahl_segmente)
        outputWriter.WriteLine("</Anzahl_Segmente>")

        outputWriter.Write("<Nachrichtenreferenz>")
        outputWriter.Write(unt(index).nachrichten_ref)
        outputWriter.WriteLine("</Nachrichtenreferenz>")

        outputWriter.WriteLine("</UNT>")
    End Sub

    ''' <summary>
    ''' Closes the UNB element first, which makes UNZ a sibling of UNB inside the UNA root that Main
    ''' writes.
    ''' </summary>
    Private Sub printUNZ()
        outputWriter.WriteLine("</UNB>")
        outputWriter.WriteLine("<UNZ>")

        outputWriter.Write("<Anzahl_Nachrichtentypen>")
        outputWriter.Write(unz.anzahl_nachrichtentypen)
        outputWriter.WriteLine("</Anzahl_Nachrichtentypen>")

        outputWriter.Write("<Dateinummer>")
        outputWriter.Write(unz.dateinummer)
        outputWriter.WriteLine("</Dateinummer>")

        outputWriter.WriteLine("</UNZ>")
    End Sub

    ''' <summary>
    ''' Writes one IDK element that it opens and closes itself, as do all payload printers below;
    ''' only the surrounding open UNH and UNB elements decide where it nests.
    ''' </summary>
    Private Sub printIDK(index As Integer)
        outputWriter.WriteLine("<IDK>")

        ' kennung is tokens(0), which parse has already matched against "IDK", so this element
        ' always holds that tag text; the first child in every other payload printer works the
        ' same way.
        outputWriter.Write("<Segment_Identifikation>")
        outputWriter.Write(idk(index).kennung)
        outputWriter.WriteLine("</Segment_Identifikation>")

        outputWriter.Write("<Institutskennzeichen>")
        outputWriter.Write(idk(index).institutskennzeichen)
        outputWriter.WriteLine("</Institutskennzeichen>")

        outputWriter.Write("<Art_der_Institution>")
        outputWriter.Write(idk(index).institutsart)
        outputWriter.WriteLine("</Art_der_Institution>")

        outputWriter.Write("<Kurzbezeichnung>")
        outputWriter.Write(idk(index).kurzbezeichnung)
        outputWriter.WriteLine("</Kurzbezeichnung>")

        outputWriter.Write("<VKNR>")
        outputWriter.Write(idk(index).vknr)
        outputWriter.WriteLine("</VKNR>")

        outputWriter.WriteLine("</IDK>")
    End Sub

    ''' <summary>
    ''' Writes the validity start and end as raw element text; no date parsing takes place.
    ''' </summary>
    Private Sub printVDT(index As Integer)
        outputWriter.WriteLine("<VDT>")

        outputWriter.Write("<Segment_Verwaltungsdaten>")
        outputWriter.Write(vdt(index).kennung)
        outputWriter.WriteLine("</Segment_Verwaltungsdaten>")

        outputWriter.Write("<Gueltigkeitsdatum_ab>")
        outputWriter.Write(vdt(index).gueltig_ab)
        outputWriter.WriteLine("</Gueltigkeitsdatum_ab>")

        outputWriter.Write("<Gueltigkeitsdatum_bis>")
        outputWriter.Write(vdt(index).gueltig_bis)
        outputWriter.WriteLine("</Gueltigkeitsdatum_bis>")

        outputWriter.WriteLine("</VDT>")
    End Sub

    ''' <summary>
    ''' The processing flag is the only data child.
    ''' </summary>
    Private Sub printFKT(index As Integer)
        outputWriter.WriteLine("<FKT>")

        outputWriter.Write("<Segment_Funktion>")
        outputWriter.Write(fkt(index).kennung)
        outputWriter.WriteLine("</Segment_Funktion>")

        outputWriter.Write("<Verarbeitungskennzeichen>")
        outputWriter.Write(fkt(index).verarbeitungskennzeichen)
        outputWriter.WriteLine("</Verarbeitungskennzeichen>")

        outputWriter.WriteLine("</FKT>")
    End Sub

    ''' <summary>
    ''' Writes the six bank fields; elements missing from a short KTO segment were padded to Nothing
    ''' by processKTO, and the writer outputs nothing for them, leaving empty elements.
    ''' </summary>
    Private Sub printKTO(index As Integer)
        outputWriter.WriteLine("<KTO>")

        outputWriter.Write("<Segement_Kontoverbindung>")
        outputWriter.Write(kto(index).kennung)
        outputWriter.WriteLine("</Segement_Kontoverbindung>")

        outputWriter.Write("<Kontonummer>")
        outputWriter.Write(kto(index).kontonummer)
        outputWriter.WriteLine("</Kontonummer>")

        outputWriter.Write("<Bankleitzahl>")
        outputWriter.Write(kto(index).blz)
        outputWriter.WriteLine("</Bankleitzahl>")

        outputWriter.Write("<Bezeichnung_der_Bank>")
        outputWriter.Write(kto(index).bezeichnung_bank)
        outputWriter.WriteLine("</Bezeichnung_der_Bank>")

        outputWriter.Write("<Kontoinhaber>")
        outputWriter.Write(kto(index).kontoinhaber)
        outputWriter.WriteLine("</Kontoinhaber>")

        outputWriter.Write("<IBAN>")
        outputWriter.Write(kto(index).iban)
        outputWriter.WriteLine("</IBAN>")

        outputWriter.Write("<BIC>")
        outputWriter.Write(kto(index).bic)
        outputWriter.WriteLine("</BIC>")

        outputWriter.WriteLine("</KTO>")
    End Sub

    ''' <summary>
    ''' Writes the ten link fields in the same order processVKG took them from tokens(1) through
    ''' tokens(10).
    ''' </summary>
    Private Sub printVKG(index As Integer)
        outputWriter.WriteLine("<VKG>")

        outputWriter.Write("<Segment_Verknuepfung>")
        outputWriter.Write(vkg(index).kennung)
        outputWriter.WriteLine("</Segment_Verknuepfung>")

        outputWriter.Write("<Art_der_Verknuepfung>")
        outputWriter.Write(vkg(index).verknuepfung_art)
        outputWriter.WriteLine("</Art_der_Verknuepfung>")

        outputWriter.Write("<IK_des_Verknuepfungspartners>")
        outputWriter.Write(vkg(index).partner_IK)
        outputWriter.WriteLine("</IK_des_Verknuepfungspartners>")

        outputWriter.Write("<Leistungserbringergruppe>")
        outputWriter.Write(vkg(index).leistungserbringergruppe)
        outputWriter.WriteLine("</Leistungserbringergruppe>")

        outputWriter.Write("<IK_der_Abrechnungsstelle>")
        outputWriter.Write(vkg(index).abrechnungsstelle_IK)
        outputWriter.WriteLine("</IK_der_Abrechnungsstelle>")

        outputWriter.Write("<Art_der_Datenlieferung>")
        outputWriter.Write(vkg(index).datenlieferung_art)
        outputWriter.WriteLine("</Art_der_Datenlieferung>")

        outputWriter.Write("<Art_des_Uebermittlungsmediums>")
        outputWriter.Write(vkg(index).uebermittlungsmedium_art)
        outputWriter.WriteLine("</Art_des_Uebermittlungsmediums>")

        outputWriter.Write("<Standort_nach_Bundesland>")
        outputWriter.Write(vkg(index).standort_leistungserbringer_land)
        outputWriter.WriteLine("</Standort_nach_Bundesland>")

        outputWriter.Write("<Standort_nach_KV-Bezirk>")
        outputWriter.Write(vkg(index).standort_leistungserbringer_kvbezirk)
        outputWriter.WriteLine("</Standort_nach_KV-Bezirk>")

        outputWriter.Write("<Abrechnungscode>")
        outputWriter.Write(vkg(index).abrechnungscode)
        outputWriter.WriteLine("</Abrechnungscode>")

        outputWriter.Write("<Tarifkennzeichen>")
        outputWriter.Write(vkg(index).tarifkennzeichen)
        outputWriter.WriteLine("</Tarifkennzeichen>")

        outputWriter.WriteLine("</VKG>")
    End Sub

    ''' <summary>
    ''' Always writes all four Name-n elements; name lines absent from the segment come out empty
    ''' rather than being left out.
    ''' </summary>
    Private Sub printNAM(index As Integer)
        outputWriter.WriteLine("<NAM>")

        outputWriter.Write("<Segment_Name>")
        outputWriter.Write(nam(index).kennung)
        outputWriter.WriteLine("</Segment_Name>")

        outputWriter.Write("<Laufende_Nr>")
        outputWriter.Write(nam(index).laufende_nr)
        outputWriter.WriteLine("</Laufende_Nr>")

        outputWriter.Write("<Name-1>")
        outputWriter.Write(nam(index).name_1)
        outputWriter.WriteLine("</Name-1>")

        outputWriter.Write("<Name-2>")
        outputWriter.Write(nam(index).name_2)
        outputWriter.WriteLine("</Name-2>")

        outputWriter.Write("<Name-3>")
        outputWriter.Write(nam(index).name_3)
        outputWriter.WriteLine("</Name-3>")

        outputWriter.Write("<Name-4>")
        outputWriter.Write(nam(index).name_4)
        outputWriter.WriteLine("</Name-4>")

        outputWriter.WriteLine("</NAM>")
    End Sub

    ''' <summary>
    ''' strasse_hnr_postfach is written under the Strasse element whatever it holds.
    ''' </summary>
    Private Sub printANS(index As Integer)
        outputWriter.WriteLine("<ANS>")

        outputWriter.Write("<Segment_Anschrift>")
        outputWriter.Write(ans(index).kennung)
        outputWriter.WriteLine("</Segment_Anschrift>")

        outputWriter.Write("<Art_der_Anschrift>")
        outputWriter.Write(ans(index).anschrift_art)
        outputWriter.WriteLine("</Art_der_Anschrift>")

        outputWriter.Write("<PLZ>")
        outputWriter.Write(ans(index).plz)
        outputWriter.WriteLine("</PLZ>")

        outputWriter.Write("<Ort>")
        outputWriter.Write(ans(index).ort)
        outputWriter.WriteLine("</Ort>")

        outputWriter.Write("<Strasse>")
        outputWriter.Write(ans(index).strasse_hnr_postfach)
        outputWriter.WriteLine("</Strasse>")

        outputWriter.WriteLine("</ANS>")
    End Sub

    ''' <summary>
    ''' Writes the running number, telephone, fax, name and work area in segment order.
    ''' </summary>
    Private Sub printASP(index As Integer)
        outputWriter.WriteLine("<ASP>")

        outputWriter.Write("<Segment_Ansprechpartner>")
        outputWriter.Write(asp(index).kennung)
        outputWriter.WriteLine("</Segment_Ansprechpartner>")

        outputWriter.Write("<Laufende_Nr>")
        outputWriter.Write(asp(index).laufende_nr)
        outputWriter.WriteLine("</Laufende_Nr>")

        outputWriter.Write("<Telefon>")
        outputWriter.Write(asp(index).telefon)
        outputWriter.WriteLine("</Telefon>")

        outputWriter.Write("<Fax>")
        outputWriter.Write(asp(index).fax)
        outputWriter.WriteLine("</Fax>")

        outputWriter.Write("<Name>")
        outputWriter.Write(asp(index).name)
        outputWriter.WriteLine("</Name>")

        outputWriter.Write("<Arbeitsgebiet>")
        outputWriter.Write(asp(index).arbeitsgebiet_ansprechpartner)
        outputWriter.WriteLine("</Arbeitsgebiet>")

        outputWriter.WriteLine("</ASP>")
    End Sub

    ''' <summary>
    ''' Uses the same child name Art_des_Uebermittlungsmediums as printVKG; the parent UEM or VKG
    ''' element tells the two apart.
    ''' </summary>
    Private Sub printUEM(index As Integer)
        outputWriter.WriteLine("<UEM>")

        outputWriter.Write("<Segment_Uebermittlungsmedium>")
        outputWriter.Write(uem(index).kennung)
        outputWriter.WriteLine("</Segment_Uebermittlungsmedium>")

        outputWriter.Write("<Art_des_Uebermittlungsmediums>")
        outputWriter.Write(uem(index).medium_art)
        outputWriter.WriteLine("</Art_des_Uebermittlungsmediums>")

        outputWriter.Write("<Parameter>")
        outputWriter.Write(uem(index).parameter)
        outputWriter.WriteLine("</Parameter>")

        outputWriter.Write("<Zeichensatz>")
        outputWriter.Write(uem(index).zeichensatz)
        outputWriter.WriteLine("</Zeichensatz>")

        outputWriter.Write("<Art_der_Komprimierung>")
        outputWriter.Write(uem(index).komprimierung)
        outputWriter.WriteLine("</Art_der_Komprimierung>")

        outputWriter.WriteLine("</UEM>")
    End Sub

    ''' <summary>
    ''' Writes the seven transfer fields that follow the tag.
    ''' </summary>
    Private Sub printDFU(index As Integer)
        outputWriter.WriteLine("<DFU>")

        outputWriter.Write("<Segment_DFU>")
        outputWriter.Write(dfu(index).kennung)
        outputWriter.WriteLine("</Segment_DFU>")

        outputWriter.Write("<Laufende_Nr>")
        outputWriter.Write(dfu(index).laufende_nr)
        outputWriter.WriteLine("</Laufende_Nr>")

        outputWriter.Write("<Uebertragungsprotokoll>")
        outputWriter.Write(dfu(index).uebertrag_protokoll)
        outputWriter.WriteLine("</Uebertragungsprotokoll>")

        outputWriter.Write("<Benutzerkennung>")
        outputWriter.Write(dfu(index).benutzerkennung)
        outputWriter.WriteLine("</Benutzerkennung>")

        outputWriter.Write("<Uebertragung_von>")
        outputWriter.Write(dfu(index).uebertragung_von)
        outputWriter.WriteLine("</Uebertragung_von>")

        outputWriter.Write("<Uebertragung_bis>")
        outputWriter.Write(dfu(index).uebertragung_bis)
        outputWriter.WriteLine("</Uebertragung_bis>")

        outputWriter.Write("<Uebertragungstage>")
        outputWriter.Write(dfu(index).uebertragungstage)
        outputWriter.WriteLine("</Uebertragungstage>")

        outputWriter.Write("<Kommunikationskanal>")
        outputWriter.Write(dfu(index).uebertragungskanal)
        outputWriter.WriteLine("</Kommunikationskanal>")

        outputWriter.WriteLine("</DFU>")
    End Sub

    ''' <summary>
    ''' Dispatches one tokenized segment by its first token. The checks are separate If blocks, but
    ''' the tags are distinct constants, so at most one matches; any other first token, including
    ''' the empty token from a blank line, falls through with no output.
    ''' </summary>
    Private Sub parse(tokens As String())

        If tokens(0) = "UNB" Then
            ' UNB and UNZ use no counter because their single record is simply overwritten.
            processUNB(tokens)
            printUNB()
        End If

        If tokens(0) = "UNH" Then
            ' Order matters: process fills slot c_unh, print reads that same slot, and only then
            ' does the counter move on so the next UNH gets a fresh slot. Incrementing before
            ' print would index one past the end of unh.
            processUNH(tokens, c_unh)
            printUNH(c_unh)
            c_unh += 1
        End If

        If tokens(0) = "UNT" Then
            processUNT(tokens, c_unt)
            printUNT(c_unt)
            c_unt += 1
        End If

        If tokens(0) = "UNZ" Then
            processUNZ(tokens)
            printUNZ()
        End If

        If tokens(0) = "IDK" Then
            processIDK(tokens, c_idk)
            printIDK(c_idk)
            c_idk += 1
        End If

        If tokens(0) = "VDT" Then
            processVDT(tokens, c_vdt)
            printVDT(c_vdt)
            c_vdt += 1
        End If

        If tokens(0) = "FKT" Then
            processFKT(tokens, c_fkt)
            printFKT(c_fkt)
            c_fkt += 1
        End If

        If tokens(0) = "KTO" Then
            processKTO(tokens, c_kto)
            printKTO(c_kto)
            c_kto += 1
        End If

        If tokens(0) = "VKG" Then
            processVKG(tokens, c_vkg)
            printVKG(c_vkg)
            c_vkg += 1
        End If

        If tokens(0) = "NAM" Then
            processNAM(tokens, c_nam)
            printNAM(c_nam)
            c_nam += 1
        End If

        If tokens(0) = "ANS" Then
            processANS(tokens, c_ans)
            printANS(c_ans)
            c_ans += 1
        End If

        If tokens(0) = "ASP" Then
            processASP(tokens, c_asp)
            printASP(c_asp)
            c_asp += 1
        End If

        If tokens(0) = "UEM" Then
            processUEM(tokens, c_uem)
            printUEM(c_uem)
            c_uem += 1
        End If

        If tokens(0) = "DFU" Then
            processDFU(tokens, c_dfu)
            printDFU(c_dfu)
            c_dfu += 1
        End If

    End Sub

    ''' <summary>
    ''' Usage text, shown when arguments are missing or too few and the first one is not -version.
    ''' </summary>
    Private Sub showMessage()
        Console.WriteLine("Ko2XML.exe")
        Console.WriteLine("Geben Sie mindestens die Parameter -i und -o an")
        Console.WriteLine("Ko2XML.exe -i [input file] -o [output file]")

    End Sub

    ''' <summary>
    ''' Splits one segment line into its data elements: '+' ends an element, '?' makes the next
    ''' character literal, and the first unescaped apostrophe ends the segment, so text after it on
    ''' the line is dropped. Composite ':' separators are kept for the process routines. Example:
    ''' NAM+01+A?+B'x gives {"NAM", "01", "A+B"}.
    ''' </summary>
    Private Function splitSegment(line As String) As String()
        Dim fields As New List(Of String)
        Dim field As New StringBuilder()
        Dim i As Integer = 0
        While i < line.Length
            Dim ch As Char = line(i)
            ' A '?' as the very last character has no successor, fails the bounds test and is kept
            ' as an ordinary character.
            If ch = "?"c AndAlso i + 1 < line.Length Then
                field.Append(line(i + 1))
                i += 2
                Continue While
            End If
            If ch = "'"c Then Exit While
            If ch = "+"c Then
                fields.Add(field.ToString())
                ' Setting Length to 0 empties the builder so it can collect the next element.
                field.Length = 0
            Else
                field.Append(ch)
            End If
            i += 1
        End While
        ' The element in progress is always added, so an empty line yields one empty token and a
        ' trailing '+' yields a trailing empty token; tokens(0) therefore always exists.
        fields.Add(field.ToString())
        Return fields.ToArray()
    End Function

    ''' <summary>
    ''' Reads the -i and -o paths, opens input and output with ISO-8859-1, writes the XML
    ''' declaration and UNA root, feeds every input line through splitSegment and parse, then closes
    ''' the root and both streams.
    ''' </summary>
    Public Sub Main(args As String())

        Dim inputFile As String = ""
        Dim outputFile As String = ""

        If args.Length = 0 Or args Is Nothing Then
            showMessage()
            Exit Sub
        End If

        ' Fewer than four arguments cannot hold both "-i file" and "-o file", so this branch
        ' handles only a -version request, and only when it is the first argument.
        If args.Length < 4 Then
            If (args(0) = "-version") Then
                Console.WriteLine("Ko2XML 1.0")
                Exit Sub
            Else
                showMessage()
                Exit Sub
            End If
        End If

        ' Scans every position, so flag order is free and a repeated flag keeps its last value; a
        ' flag in the last position has no value and is ignored. A missing flag leaves its path
        ' empty, which makes the open below throw and print its error.
        For i As Integer = 0 To args.Length - 1
            If args(i) = "-i" AndAlso i + 1 < args.Length Then
                inputFile = args(i + 1)
            End If

            If args(i) = "-o" AndAlso i + 1 < args.Length Then
                outputFile = args(i + 1)
            End If
        Next

        Dim binReader As StreamReader
        Try
            ' Input is decoded as ISO-8859-1, so each byte maps to exactly one character.
            binReader = New StreamReader(inputFile, Encoding.GetEncoding("ISO-8859-1"))
        Catch exc As Exception
            Console.WriteLine("Ko2XML.exe")
            Console.WriteLine("Fehler beim Oeffnen der input Datei")
            Exit Sub
        End Try


        Try
            Dim encodingDest As Encoding = Encoding.GetEncoding("ISO-8859-1")
            ' FileMode.Create truncates an existing output file of the same name.
            outputFileStream = New FileStream(outputFile, FileMode.Create, FileAccess.Write)
            outputWriter = New StreamWriter(outputFileStream, encodingDest)
        Catch exc As Exception
            Console.WriteLine("Ko2XML.exe")
            Console.WriteLine("Fehler beim Erzeugen der output Datei")
            Exit Sub
        End Try


        Dim line As String = ""

        ' The declared encoding must match encodingDest, or XML readers would misread non-ASCII
        ' bytes; UNA is the root element wrapping all segment output.
        outputWriter.WriteLine("<?xml version=""1.0"" encoding=""ISO-8859-1"" standalone=""yes""?>")
        outputWriter.WriteLine("<UNA>")

        Dim progressIndicator As Integer = 0
        Do
            ' ReadLine returns Nothing only at end of input; the guard skips the body for that
            ' value and the loop condition then ends the loop.
            line = binReader.ReadLine()
            If line IsNot Nothing Then
                Dim tokens() As String
                ' & is escaped before < so the ampersand inserted by &lt; is not escaped again.
                ' Escaping happens before splitting, yet an escaped ?& still comes out whole:
                ' splitSegment copies only the & literally and the remaining amp; as plain text.
                tokens = splitSegment(line.Replace("&", "&amp;").Replace("<", "&lt;"))
                parse(tokens)

                ' A dot appears after every 101 lines, because the counter resets to 0 only once
                ' it passes 100.
                progressIndicator += 1
                If progressIndicator > 100 Then
                    Console.Write(".")
                    progressIndicator = 0
                End If
            End If
        Loop While line IsNot Nothing

        binReader.Close()

        outputWriter.WriteLine("</UNA>")

        ' The writer is closed before its underlying stream so its buffered text is flushed first.
        outputWriter.Close()
        outputFileStream.Close()

    End Sub

    ''' <summary>
    ''' tokens is passed ByVal, so ReDim Preserve rebinds only this routine's variable and leaves
    ''' the caller's array alone. Padding to eight elements turns missing trailing elements into
    ''' Nothing instead of an index error, and elements past the eighth are dropped.
    ''' </summary>
    Private Sub processUNB(tokens As String())
        ReDim Preserve tokens(7)
        unb.kennung = tokens(0)
        ' tokens(1) and tokens(4) must each contain a ':', otherwise index 1 of the split is out
        ' of range, and a padded Nothing throws on Split. Example: "AB:3" gives syntax_kennung
        ' "AB" and syntax_version "3".
        unb.syntax_kennung = tokens(1).Split(CChar(":"))(0)
        unb.syntax_version = tokens(1).Split(CChar(":"))(1)
        unb.absender = tokens(2)
        unb.empfaenger = tokens(3)
        unb.datum = tokens(4).Split(CChar(":"))(0)
        unb.uhrzeit = tokens(4).Split(CChar(":"))(1)
        unb.dateinummer = tokens(5)
        unb.freifeld = tokens(6)
        unb.dateiname = tokens(7)
    End Sub

    ''' <summary>
    ''' The ByRef parameter shadows the module counter of the same name but is only read; parse does
    ''' the increment. ReDim Preserve unh(c_unh) makes the array exactly c_unh + 1 long, which adds
    ''' the slot being filled.
    ''' </summary>
    Private Sub processUNH(tokens As String(), ByRef c_unh As Integer)
        ReDim Preserve tokens(2)
        ReDim Preserve unh(c_unh)
        unh(c_unh).kennung = tokens(0)
        unh(c_unh).referenz = tokens(1)
        ' tokens(2) needs at least three ':' separators; "T:V:R:O" yields type T, version V,
        ' release R and organisation O, and fewer parts raise an index error.
        unh(c_unh).nachrichten_typ = tokens(2).Split(CChar(":"))(0)
        unh(c_unh).nachrichten_version = tokens(2).Split(CChar(":"))(1)
        unh(c_unh).nachrichten_freigabe_nr = tokens(2).Split(CChar(":"))(2)
        unh(c_unh).nachrichten_org = tokens(2).Split(CChar(":"))(3)
    End Sub

    ''' <summary>
    ''' Follows the processUNH pattern without a composite split, so missing elements simply become
    ''' Nothing and print as empty.
    ''' </summary>
    Private Sub processUNT(tokens As String(), ByRef c_unt As Integer)
        ReDim Preserve tokens(2)
        ReDim Preserve unt(c_unt)
        unt(c_unt).kennung = tokens(0)
        unt(c_unt).anzahl_segmente = tokens(1)
        unt(c_unt).nachrichten_ref = tokens(2)
    End Sub

    ''' <summary>
    ''' Fills the single unz record; padding to three elements keeps a short UNZ segment from
    ''' throwing.
    ''' </summary>
    Private Sub processUNZ(tokens As String())
        ReDim Preserve tokens(2)
        unz.kennung = tokens(0)
        unz.anzahl_nachrichtentypen = tokens(1)
        unz.dateinummer = tokens(2)
    End Sub

    ''' <summary>
    ''' Pads to five elements (the tag plus four fields) and appends one slot to idk before copying;
    ''' no element here is split further.
    ''' </summary>
    Private Sub processIDK(tokens As String(), ByRef c_idk As Integer)
        ReDim Preserve tokens(4)
        ReDim Preserve idk(c_idk)
        idk(c_idk).kennung = tokens(0)
        idk(c_idk).institutskennzeichen = tokens(1)
        idk(c_idk).institutsart = tokens(2)
        idk(c_idk).kurzbezeichnung = tokens(3)
        idk(c_idk).vknr = tokens(4)
    End Sub

    ''' <summary>
    ''' Pads to three elements and appends one vdt slot; start and end are stored unchanged.
    ''' </summary>
    Private Sub processVDT(tokens As String(), ByRef c_vdt As Integer)
        ReDim Preserve tokens(2)
        ReDim Preserve vdt(c_vdt)
        vdt(c_vdt).kennung = tokens(0)
        vdt(c_vdt).gueltig_ab = tokens(1)
        vdt(c_vdt).gueltig_bis = tokens(2)
    End Sub

    ''' <summary>
    ''' Pads to two elements, so an FKT segment without a flag stores Nothing.
    ''' </summary>
    Private Sub processFKT(tokens As String(), ByRef c_fkt As Integer)
        ReDim Preserve tokens(1)
        ReDim Preserve fkt(c_fkt)
        fkt(c_fkt).kennung = tokens(0)
        fkt(c_fkt).verarbeitungskennzeichen = tokens(1)
    End Sub

    ''' <summary>
    ''' Pads to seven elements for the tag and six bank fields, then appends one kto slot.
    ''' </summary>
    Private Sub processKTO(tokens As String(), ByRef c_kto As Integer)
        ReDim Preserve tokens(6)
        ReDim Preserve kto(c_kto)
        kto(c_kto).kennung = tokens(0)
        kto(c_kto).kontonummer = tokens(1)
        kto(c_kto).blz = tokens(2)
        kto(c_kto).bezeichnung_bank = tokens(3)
        kto(c_kto).kontoinhaber = tokens(4)
        kto(c_kto).iban = tokens(5)
        kto(c_kto).bic = tokens(6)
    End Sub

    ''' <summary>
    ''' Pads to eleven elements, the most of any segment here, then appends one vkg slot.
    ''' </summary>
    Private Sub processVKG(tokens As String(), ByRef c_vkg As Integer)
        ReDim Preserve tokens(10)
        ReDim Preserve vkg(c_vkg)
        vkg(c_vkg).kennung = tokens(0)
        vkg(c_vkg).verknuepfung_art = tokens(1)
        vkg(c_vkg).partner_IK = tokens(2)
        vkg(c_vkg).leistungserbringergruppe = tokens(3)
        vkg(c_vkg).abrechnungsstelle_IK = tokens(4)
        vkg(c_vkg).datenlieferung_art = tokens(5)
        vkg(c_vkg).uebermittlungsmedium_art = tokens(6)
        vkg(c_vkg).standort_leistungserbringer_land = tokens(7)
        vkg(c_vkg).standort_leistungserbringer_kvbezirk = tokens(8)
        vkg(c_vkg).abrechnungscode = tokens(9)
        vkg(c_vkg).tarifkennzeichen = tokens(10)
    End Sub

    ''' <summary>
    ''' Pads to six elements, so up to four name lines are kept and any further elements are
    ''' dropped.
    ''' </summary>
    Private Sub processNAM(tokens As String(), ByRef c_nam As Integer)
        ReDim Preserve tokens(5)
        ReDim Preserve nam(c_nam)
        nam(c_nam).kennung = tokens(0)
        nam(c_nam).laufende_nr = tokens(1)
        nam(c_nam).name_1 = tokens(2)
        nam(c_nam).name_2 = tokens(3)
        nam(c_nam).name_3 = tokens(4)
        nam(c_nam).name_4 = tokens(5)
    End Sub

    ''' <summary>
    ''' Pads to five elements and appends one ans slot.
    ''' </summary>
    Private Sub processANS(tokens As String(), ByRef c_ans As Integer)
        ReDim Preserve tokens(4)
        ReDim Preserve ans(c_ans)
        ans(c_ans).kennung = tokens(0)
        ans(c_ans).anschrift_art = tokens(1)
        ans(c_ans).plz = tokens(2)
        ans(c_ans).ort = tokens(3)
        ans(c_ans).strasse_hnr_postfach = tokens(4)
    End Sub

    ''' <summary>
    ''' Pads to six elements and appends one asp slot.
    ''' </summary>
    Private Sub processASP(tokens As String(), ByRef c_asp As Integer)
        ReDim Preserve tokens(5)
        ReDim Preserve asp(c_asp)
        asp(c_asp).kennung = tokens(0)
        asp(c_asp).laufende_nr = tokens(1)
        asp(c_asp).telefon = tokens(2)
        asp(c_asp).fax = tokens(3)
        asp(c_asp).name = tokens(4)
        asp(c_asp).arbeitsgebiet_ansprechpartner = tokens(5)
    End Sub

    ''' <summary>
    ''' Pads to five elements and appends one uem slot.
    ''' </summary>
    Private Sub processUEM(tokens As String(), ByRef c_uem As Integer)
        ReDim Preserve tokens(4)
        ReDim Preserve uem(c_uem)
        uem(c_uem).kennung = tokens(0)
        uem(c_uem).medium_art = tokens(1)
        uem(c_uem).parameter = tokens(2)
        uem(c_uem).zeichensatz = tokens(3)
        uem(c_uem).komprimierung = tokens(4)
    End Sub

    ''' <summary>
    ''' Pads to eight elements for the tag and seven transfer fields, then appends one dfu slot.
    ''' </summary>
    Private Sub processDFU(tokens As String(), ByRef c_dfu As Integer)
        ReDim Preserve tokens(7)
        ReDim Preserve dfu(c_dfu)
        dfu(c_dfu).kennung = tokens(0)
        dfu(c_dfu).laufende_nr = tokens(1)
        dfu(c_dfu).uebertrag_protokoll = tokens(2)
        dfu(c_dfu).benutzerkennung = tokens(3)
        dfu(c_dfu).uebertragung_von = tokens(4)
        dfu(c_dfu).uebertragung_bis = tokens(5)
        dfu(c_dfu).uebertragungstage = tokens(6)
        dfu(c_dfu).uebertragungskanal = tokens(7)
    End Sub
End Module
