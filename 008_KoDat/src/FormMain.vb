' Looks up a health insurer's record in a KoDat XML file by its institution number, typed in or
' read from a card scan, and shows the insurer, its data acceptance point and its paper acceptance
' point in the form. ParseKoDat drives the lookup. GetIKDaten reads address and contact fields
' through the forward-only helpers getXMLValue and seek, and GetVKGDaten collects the insurer's
' link records. GetVerknuepfungByArt and SelectVKGByStandortLEGruppe then narrow those links by
' kind, location and provider group before the partners' data are loaded. The results stay in
' ikKostentraeger and ikDatenannahme, which the save toolbar button writes to two databases, so a
' search has to run before saving.
Imports System.Xml
Imports tools
Imports egkDialog
Imports System.Reflection
Imports egkDialog.FormEGK
Imports DevComponents.DotNetBar

Public Class FormMain
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "declarations"
    Public Shared KoDat_DLL_Version As String = "1.8"
    ' Datenstukturen 
    'IK Datensatz Kostentraeger 
    Public Structure IDK
        ' UNB S002
        Dim IK As String
        ''' <summary>
        ''' The four name parts are joined with single spaces when shown in the form, so empty parts
        ''' leave extra spaces in the displayed name.
        ''' </summary>
        Dim Name1 As String
        Dim Name2 As String
        Dim Name3 As String
        Dim Name4 As String
        Dim PLZPostfach As String
        Dim PostfachNr As String
        Dim PLZ As String
        Dim Ort As String
        ' UNB S003
        Dim Strasse As String
        ' UNB S006
        Dim Telefon As String
        Dim Fax As String
        ' UNB S007
        Dim EMail As String
        ''' <summary>
        ''' Filled from the element named "Name" inside the institution record, not from a dedicated
        ''' contact element.
        ''' </summary>
        Dim Ansprechpartner As String
        Dim Arbeitsgebiet As String
    End Structure

    ' datenaustauschverbindungen (verknüpfungen)
    Public Structure VKG
        Dim verknuepfung_art As String
        Dim IK_Verkn_Partner As String
        Dim LEGruppe As String
        Dim IK_Abrechnungsstelle As String
        Dim Datenlieferung_Art As String
        Dim Medium_Art As String
        Dim Standort_BL As String
        Dim Standort_KVB As String
        Dim Abrechnungscode As String
        Dim Tarifkennzeichen As String
    End Structure

    ' /////// Deklarationen ////////
    Public UserError() As String = New String() {"Err-0000 Kostenträgerdatei konte nicht geöffnet werden", "Err-0001 Anderer Fehler"}
    ''' <summary>
    ''' Default path is the Kodat folder beside the entry assembly. SetKoDat can replace it only
    ''' with a path to an existing file.
    ''' </summary>
    Dim xmlFile As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly.Location) + "\Kodat\KoDat.xml"
    ''' <summary>
    ''' The start values below are only copied into the controls in FormMain_Load, so their setters
    ''' must be called before the form is shown.
    ''' </summary>
    Dim startIK As String
    Dim srartKVBez As String = ""
    Dim startBL As String = ""
    Dim startLEGruppe As String = ""
    ''' <summary>
    ''' Filled by ParseKoDat and read by the save button. Both keep the values of the last search
    ''' until the next one overwrites them.
    ''' </summary>
    Dim ikKostentraeger As IDK
    Dim ikDatenannahme As IDK

    ' ##########################################
    ' Setter
    ' #########################################
    Public Sub setStartLEGruppe(ByVal i As String)
        startLEGruppe = i
    End Sub
    Public Sub SetStartIK(ByVal ik As String)
        startIK = ik
    End Sub
    Public Sub setStartKVBezirk(ByVal i As String)
        srartKVBez = i
    End Sub
    Public Sub setStartBundesland(ByVal i As String)
        startBL = i
    End Sub
    Public Sub SetKoDat(ByVal kodat As String)
        ' A path to a missing file is ignored silently and the previous path stays in use.
        If IO.File.Exists(kodat) Then
            xmlFile = kodat
        End If
    End Sub
    ''' <summary>
    ''' Creates the Kodat folder beside the program, where the default KoDat.xml is looked for.
    ''' </summary>
    Public Shared Sub createDirectorySystem()
        ' CreateDirectory does nothing if the folder already exists, so calling this repeatedly is
        ' harmless. Being Shared, it can run before any form exists.
        IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly.Location), "Kodat"))
    End Sub
    Public Sub SetStyleManager(ByVal s As eStyle)

    End Sub
    ' Berutzermeldung, nachricht oder fehlerhinweis an den Benutzer
    Private Sub UserErr(ByVal s1 As String, ByVal s2 As String)
        Dim result = MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub UserMsg(ByVal s1 As String, ByVal s2 As String)
        Dim result = MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ' verdoppelt Hochkommas fuer Zeichenketten in SQL-Anweisungen
    Private Function SqlText(ByVal s As String) As String
        ' Nothing is returned unchanged, and string concatenation turns it into empty text inside
        ' the quotes. For example, Haus 'A' becomes Haus ''A''.
        If s Is Nothing Then
            Return s
        End If
        Return s.Replace("'", "''")
    End Function
#End Region
    ' notwendiger wert wird gelesen, EndElement ist das Ende der XML 
    ' wenn Fehler                                                           " Err-0000 Kostenträgerdatei konte nicht geöffnet werden"
    ' wenn kein wert vorhanden des ende der XML ist erreicht               "__EOI__"
    ' end of file                                                          "__EOF__"
    Private Function getXMLValue(ByVal name As String, ByVal XMLReader As XmlReader, ByVal EndElement As String) As String
        ' The reader only moves forward. After a hit it stands just past the value, so consecutive
        ' calls must ask for fields in the order they appear in the file. A field that lies before
        ' the current position is not found, and the scan runs on to the end marker.
        Try
            While (XMLReader.Read())
                Select Case XMLReader.NodeType
                    Case XmlNodeType.Element
                        If XMLReader.Name = name Then
                            ' Steps onto the node after the start tag. For an element such as
                            ' <PLZ>12345</PLZ> that is the text node, whose Value is 12345.
                            XMLReader.Read()
                            Dim value As String = XMLReader.Value
                            Return value
                        End If
                    Case XmlNodeType.EndElement
                        ' Only a closing tag with exactly this name ends the search. Closing tags
                        ' of other elements are passed over.
                        If XMLReader.Name = EndElement Then
                            Return "__EOI__"
                        End If
                End Select
            End While
            Return "__EOF__"
        Catch ex As Exception
            MessageBox.Show(UserError(0), "Fehlermeldung", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ' Any read or parse error closes the form and returns the end-of-file marker, so the
            ' loops in seek and the callers stop.
            Me.Close()
            Return "__EOF__"
        End Try
    End Function
    ' schreitet bis zu dem erwarteten wert im node
    Private Function seek(ByVal XMLReader As XmlReader, ByVal node As String, ByVal value As String, ByVal EndElement As String) As String
        ' Repeatedly fetches the next element called node until its text equals value. It returns
        ' that value on success, otherwise the marker that ended the search. The reader is then
        ' positioned just after the matched element.
        Dim v As String
        Do
            v = getXMLValue(node, XMLReader, EndElement)
        Loop Until v = value Or v = "__EOF__" Or v = "__EOI__"
        Return v
    End Function
    ' gibt die verknüpfung nach verknüpfungsart aus, benötigt ein array von verknüpfungen und den parameter der art 
    Private Function GetVerknuepfungByArt(ByRef vkg() As VKG, ByVal VerknArt As String) As VKG()
        ' ret starts with one default slot and grows by ReDim Preserve for each match. For
        ' example, three links of which two have the requested kind give slots 0 and 1.
        Dim ret(0) As VKG
        Dim ret2(-1) As VKG
        Dim i As Integer
        Dim j As Integer = 0
        For i = 0 To vkg.Length - 1
            If vkg(i).verknuepfung_art = VerknArt Then

                ReDim Preserve ret(j)
                ret(j) = vkg(i)
                j += 1
            End If
        Next
        ' If nothing matched, slot 0 still holds the default structure with a Nothing kind, and an
        ' empty array is returned instead. A matched record whose kind is empty text is treated
        ' the same way, because = Nothing also equals "".
        If ret(0).verknuepfung_art = Nothing Then
            Return (ret2)
        End If
        Return ret
    End Function
    ' Nach dem Abrufen einer Kostensträgerubkeit in der GK , kann in der KV nach dem Kontakt anch der Location 
    ' des Patienten und der leistungsabrechnenden Stelle gesucht werden
    ' Leistungserbringer gruppe ist immer die erste Gruppe der Leistungserbringer " 1"
    Private Function SelectVKGByStandortLEGruppe(ByVal vkg() As VKG, ByVal LeistungsErbringer As String, ByVal Bundesland As String, ByVal KVBezirk As String) As VKG()
        ' Uses the same one-slot-then-grow scheme as GetVerknuepfungByArt, with an empty array
        ' returned when nothing matches.
        Dim ret(0) As VKG
        Dim ret2(-1) As VKG
        Dim i As Integer
        Dim j As Integer = 0
        For i = 0 To vkg.Length - 1
            ' And binds tighter than Or, so each line is one complete alternative. A link is kept
            ' if one of these ten combinations of group, federal state and district holds. The
            ' value "99" in Standort_BL is accepted only with a blank or matching group and, for a
            ' matching district, only with a blank group. A link with all three fields blank
            ' matches none of the lines.
            If vkg(i).LEGruppe = " " And vkg(i).Standort_BL = "99" And vkg(i).Standort_KVB = KVBezirk Or
               vkg(i).LEGruppe = " " And vkg(i).Standort_BL = "99" And vkg(i).Standort_KVB = " " Or
               vkg(i).LEGruppe = LeistungsErbringer And vkg(i).Standort_BL = "99" And vkg(i).Standort_KVB = " " Or
               vkg(i).LEGruppe = " " And vkg(i).Standort_BL = " " And vkg(i).Standort_KVB = KVBezirk Or
               vkg(i).LEGruppe = " " And vkg(i).Standort_BL = Bundesland And vkg(i).Standort_KVB = " " Or
               vkg(i).LEGruppe = " " And vkg(i).Standort_BL = Bundesland And vkg(i).Standort_KVB = KVBezirk Or
               vkg(i).LEGruppe = LeistungsErbringer And vkg(i).Standort_BL = " " And vkg(i).Standort_KVB = " " Or
               vkg(i).LEGruppe = LeistungsErbringer And vkg(i).Standort_BL = " " And vkg(i).Standort_KVB = KVBezirk Or
               vkg(i).LEGruppe = LeistungsErbringer And vkg(i).Standort_BL = Bundesland And vkg(i).Standort_KVB = " " Or
               vkg(i).LEGruppe = LeistungsErbringer And vkg(i).Standort_BL = Bundesland And vkg(i).Standort_KVB = KVBezirk Then

                ReDim Preserve ret(j)
                ret(j) = vkg(i)
                j += 1
            End If
        Next
        If ret(0).verknuepfung_art = Nothing Then
            Return (ret2)
        End If
        Return ret
    End Function

    ' Gibt die Verknüpfungsdaten einer Institution zurück. Sunachast wird IK gesucht. Der Folgende Wert bis zur IK gehört zur Instituiton 
    ' Es folgen nun die Verknüüpfungen die als Array von Typ VKG gespeichert werden
    ' Artder Verknüpfung ; IK Partner , Leistungserbringer Gruppe, IK Abrechnungsstelle , Art der Datenlieferung, 
    ' Art des übermittlungsmediums, Bundesland, Kv_Bezirk, Abrechnungscode, Tarifkennzeichen
    Private Function GetVKGDaten(ByRef vkg() As VKG, ByVal IK As String) As Integer
        Dim XMLReader As XmlReader
        Dim vkg_temp As String
        ' i is one past the number of links read so far. The first link goes into vkg(0) without
        ' resizing, so the caller must pass an array with at least one slot.
        Dim i As Integer = 1


        ' Positions the reader just after the institution number. The links are then read from
        ' there up to the first closing UNH tag.
        XMLReader = New XmlTextReader(xmlFile)
        seek(XMLReader, "Institutskennzeichen", IK, "UNA")
        Do
            vkg_temp = seek(XMLReader, "Segment_Verknuepfung", "VKG", "UNH")
            If vkg_temp <> "__EOI__" And vkg_temp <> "__EOF__" Then
                ' From the second link on, the array is resized to exactly i slots. Example: three
                ' links give slots 0 to 2 and a return value of 3. With one link, the caller's two
                ' slots stay and slot 1 remains empty.
                If i > 1 Then ReDim Preserve vkg(0 To i - 1)
                ' The ten fields are read one after another from the same reader, so they must
                ' appear in this order within each link segment.
                vkg(i - 1).verknuepfung_art = getXMLValue("Art_der_Verknuepfung", XMLReader, "UNH")
                vkg(i - 1).IK_Verkn_Partner = getXMLValue("IK_des_Verknuepfungspartners", XMLReader, "UNH")
                vkg(i - 1).LEGruppe = getXMLValue("Leistungserbringergruppe", XMLReader, "UNH")
                vkg(i - 1).IK_Abrechnungsstelle = getXMLValue("IK_der_Abrechnungsstelle", XMLReader, "UNH")
                vkg(i - 1).Datenlieferung_Art = getXMLValue("Art_der_Datenlieferung", XMLReader, "UNH")
                vkg(i - 1).Medium_Art = getXMLValue("Art_des_Uebermittlungsmediums", XMLReader, "UNH")
                vkg(i - 1).Standort_BL = getXMLValue("Standort_nach_Bundesland", XMLReader, "UNH")
                vkg(i - 1).Standort_KVB = getXMLValue("Standort_nach_KV-Bezirk", XMLReader, "UNH")
                vkg(i - 1).Abrechnungscode = getXMLValue("Abrechnungscode", XMLReader, "UNH")
                vkg(i - 1).Tarifkennzeichen = getXMLValue("Tarifkennzeichen", XMLReader, "UNH")
                i = i + 1
            End If
        Loop Until vkg_temp = "__EOI__" Or vkg_temp = "__EOF__"
        XMLReader.Close()
        ' Returns the number of links filled, which can be smaller than vkg.Length when the array
        ' was preallocated.
        Return i - 1
    End Function

    ' Suche nach Verknüpfungsarten , 
    Private Function GetIKDatenArray(ByVal vkg() As VKG) As IDK()
        ' One IDK per link, in link order, loaded by the partner institution number. Each entry
        ' opens and scans the file several times through GetIKDaten. An empty input gives an empty
        ' array.
        Dim array(-1) As IDK
        Dim t(-1) As IDK
        Dim i As Integer
        Dim j As Integer = 0
        For i = 0 To vkg.Length - 1
            ReDim Preserve array(0 To i)
            GetIKDaten(array(i), vkg(i).IK_Verkn_Partner)
        Next
        Return array
    End Function
    ' die Daten einer Datenanahmestelle werden in der Erfassungsmaske ergänzt
    Private Sub InsertIKDatenIntodatennanahmeForm(ByVal ikdaten As IDK)
        ' The name parts are joined into one box, while the other fields are copied one by one.
        ' This fills the data acceptance tab.
        TextBoxVIK.Text = ikdaten.IK
        TextBoxVBezeichnung.Text = ikdaten.Name1 + " " + ikdaten.Name2 + " " + ikdaten.Name3 + " " + ikdaten.Name4
        TextBoxVPLZPostfach.Text = ikdaten.PLZPostfach
        TextBoxVPostfachNr.Text = ikdaten.PostfachNr
        TextBoxVStrasse.Text = ikdaten.Strasse
        TextBoxVPLZ.Text = ikdaten.PLZ
        TextBoxVOrt.Text = ikdaten.Ort
        TextBoxVTelefon.Text = ikdaten.Telefon
        TextBoxVAnsprechp.Text = ikdaten.Ansprechpartner
        TextBoxVArbeitsgebiet.Text = ikdaten.Arbeitsgebiet
        TextBoxVEmail.Text = ikdaten.EMail
        TextBoxVFax.Text = ikdaten.Fax
    End Sub
    ' die Daten einer Papierrannahmestelle wird in der Erfassungsmåske ergänzt
    Private Sub InsertIKDatenIntoPapierannahmeForm(ByVal ikdaten As IDK)
        ' This mirrors the data acceptance mapping for the paper acceptance tab, including the
        ' email and fax fields.
        TextBoxPIK.Text = ikdaten.IK
        TextBoxPBezeichnung.Text = ikdaten.Name1 + " " + ikdaten.Name2 + " " + ikdaten.Name3 + " " + ikdaten.Name4
        TextBoxPPLZPostfach.Text = ikdaten.PLZPostfach
        TextBoxPPostfachnr.Text = ikdaten.PostfachNr
        TextBoxPStrasse.Text = ikdaten.Strasse
        TextBoxPPLZOrt.Text = ikdaten.PLZ
        TextBoxPOrt.Text = ikdaten.Ort
        TextBoxPTelefon.Text = ikdaten.Telefon
        TextBoxPAnsprech.Text = ikdaten.Ansprechpartner
        TextBoxPArbeitsgebiet.Text = ikdaten.Arbeitsgebiet
        TextBoxPMail.Text = ikdaten.EMail
        TextBoxPFax.Text = ikdaten.Fax
    End Sub
    ' Die Daten einer Krankenkasse werden in der Erfassungsmaske ergänzt
    Private Sub InsertIKDatenIntoKrankenkasseForm(ByVal ikdaten As IDK)
        ' Email and fax are not shown for the insurer itself, unlike the two acceptance point
        ' tabs.
        TextBoxIK.Text = ikdaten.IK
        TextBoxBezeichnung.Text = ikdaten.Name1 + " " + ikdaten.Name2 + " " + ikdaten.Name3 + " " + ikdaten.Name4
        TextBoxPLZOrt.Text = ikdaten.PLZ
        TextBoxOrt.Text = ikdaten.Ort
        TextBoxStrasse.Text = ikdaten.Strasse
        TextBoxAnsprechpartner.Text = ikdaten.Ansprechpartner
        TextBoxTelefon.Text = ikdaten.Telefon
        TextBoxArbeitsgebiet.Text = ikdaten.Arbeitsgebiet
        TextBoxPLZPostfach.Text = ikdaten.PLZPostfach
        TextBoxPostfachNr.Text = ikdaten.PostfachNr
    End Sub
    ' Suche nach dem IK eines Kostenträger und geben Sie die Daten aus
    Private Sub GetIKDaten(ByRef ikDaten As IDK, ByVal IK As String)
        Dim XMLReader As XmlReader


        'XMLReaderSetIk
        XMLReader = New XmlTextReader(xmlFile)
        ' Holds the searched number when it is found. Otherwise it holds the marker that ended the
        ' search, which ParseKoDat tests.
        ikDaten.IK = seek(XMLReader, "Institutskennzeichen", IK, "UNA")
        XMLReader.Close()

        'KostentraegerDaten
        XMLReader = New XmlTextReader(xmlFile)
        seek(XMLReader, "Institutskennzeichen", IK, "UNA")
        ' Within the record, these reads stop at the closing UNB tag. A name part that is missing
        ' before that tag becomes the end-of-record marker text.
        ikDaten.Name1 = getXMLValue("Name-1", XMLReader, "UNB")
        ikDaten.Name2 = getXMLValue("Name-2", XMLReader, "UNB")
        ikDaten.Name3 = getXMLValue("Name-3", XMLReader, "UNB")
        ikDaten.Name4 = getXMLValue("Name-4", XMLReader, "UNB")
        XMLReader.Close()


        XMLReader = New XmlTextReader(xmlFile)
        seek(XMLReader, "Institutskennzeichen", IK, "UNA")
        ikDaten.PLZ = getXMLValue("PLZ", XMLReader, "UNB")
        ikDaten.Ort = getXMLValue("Ort", XMLReader, "UNB")
        ikDaten.Strasse = getXMLValue("Strasse", XMLReader, "UNB")


        XMLReader.Close()

        XMLReader = New XmlTextReader(xmlFile)
        seek(XMLReader, "Institutskennzeichen", IK, "UNA")
        ikDaten.Telefon = getXMLValue("Telefon", XMLReader, "UNB")
        ikDaten.Fax = getXMLValue("Fax", XMLReader, "UNB")
        ikDaten.Ansprechpartner = getXMLValue("Name", XMLReader, "UNB")
        ikDaten.Arbeitsgebiet = getXMLValue("Arbeitsgebiet", XMLReader, "UNB")
        XMLReader.Close()

        ' The email search ends at the closing UNH tag instead of UNB, so it can reach past the
        ' address section into the communication entries.
        XMLReader = New XmlTextReader(xmlFile)
        seek(XMLReader, "Institutskennzeichen", IK, "UNA")
        Dim s As String
        ' Protocol and channel are read in pairs; the loop keeps the channel that follows protocol
        ' "070" and stops there, at the end of the record or at the end of the file. Without a
        ' "070" entry, EMail is left empty.
        Do
            s = getXMLValue("Uebertragungsprotokoll", XMLReader, "UNH")
            ikDaten.EMail = getXMLValue("Kommunikationskanal", XMLReader, "UNH")
        Loop Until s = "070" Or s = "__EOF__" Or s = "__EOI__"
        If s <> "070" Then ikDaten.EMail = Nothing
        XMLReader.Close()
    End Sub
    ' Hole IK
    Private Sub SeekIK()

    End Sub

    Public Sub ParseKoDat(ByVal IKKarte As String)
        Dim xmlKV As String
        Dim bl As String
        Dim legruppe As String
        Dim vkg() As VKG
        Dim xmlReader As XmlReader

        ' A failure to open the file is only reported, and the lookup continues.
        Try
            xmlReader = New XmlTextReader(xmlFile)
        Catch ex As Exception
            UserErr(ex.ToString(), "Kostenträgeerdatei")
        End Try

        ' At most the first two characters of each combo box are taken as the code; a shorter or
        ' empty text is taken as it is. Button1 runs the validator first, while the card scan and
        ' Button2 do not.
        xmlKV = Strings.Left(ComboBoxKVBezirk.Text, 2)
        bl = Strings.Left(ComboBoxBundesland.Text, 2)
        legruppe = TextBoxXLEGruppe.Text
        ' Two slots because GetVKGDaten writes the first link into vkg(0) and only resizes from
        ' the second link on. ikDatenannahme is reset here, so a search that finds no
        ' acceptance point leaves it empty.
        ikDatenannahme = New IDK()
        ReDim vkg(0 To 1)
        ' Suche Kostenträger ,  die eingelesene IK
        GetIKDaten(ikKostentraeger, IKKarte)
        ' Everything below runs only when the insurer number was found. Otherwise a single error
        ' message is shown.
        If (ikKostentraeger.IK <> "__EOI__") Then
            InsertIKDatenIntoKrankenkasseForm(ikKostentraeger)
            Dim noVerkn As Integer
            noVerkn = GetVKGDaten(vkg, ikKostentraeger.IK)
            ' With no links, only the insurer's own data are shown and ikDatenannahme stays empty.
            If (noVerkn > 0) Then
                ' Suche nach Kostenträger Name wenn nicht vorhanden ist Versteÿ aktiv
                Dim v1() As VKG = GetVerknuepfungByArt(vkg, "01")
                ' The reference box is filled only when there is exactly one link of kind "01".
                ' Button2 later searches that number as a new insurer.
                If (v1.Length = 1) Then
                    TextBoxVerweisKostentraeger.Text = v1(0).IK_Verkn_Partner
                End If

                Dim v2() As VKG = GetVerknuepfungByArt(vkg, "02")
                ' Links of kind "02" are narrowed by provider group, federal state and district.
                ' The acceptance point is taken only if exactly one candidate is left, so an
                ' ambiguous result leaves the tab unchanged.
                If (v2.Length >= 1) Then
                    Dim v3() As VKG = SelectVKGByStandortLEGruppe(v2, legruppe, bl, xmlKV)
                    Dim i() As IDK = GetIKDatenArray(v3)
                    If (i.Length = 1) Then
                        InsertIKDatenIntodatennanahmeForm(i(0))
                        ikDatenannahme = i(0)
                    End If
                Else
                    ' keine normale Datenannahmestelle gefunden. Jetzt wird Bringpflicht gesucht
                    Dim v2a() As VKG = GetVerknuepfungByArt(vkg, "03")
                    ' Kind "03" is tried only when no "02" link exists at all. It also needs
                    ' exactly one such link and exactly one candidate after filtering.
                    If (v2a.Length = 1) Then
                        Dim v3a() As VKG = SelectVKGByStandortLEGruppe(v2a, legruppe, bl, xmlKV)
                        Dim i() As IDK = GetIKDatenArray(v3a)
                        If (i.Length = 1) Then
                            InsertIKDatenIntodatennanahmeForm(i(0))
                            ikDatenannahme = i(0)
                        End If
                    End If
                End If

                ' Suchw nach papierannahmestelle
                ' Bei nur einer Papierannahmestelle wird die IK belegt.
                Dim v4() As VKG = GetVerknuepfungByArt(vkg, "09")
                ' Unlike the data acceptance point, several paper acceptance candidates are
                ' allowed, and the first one in link order is shown.
                If (v4.Length >= 1) Then
                    Dim v5() As VKG = SelectVKGByStandortLEGruppe(v4, legruppe, bl, xmlKV)
                    Dim i() As IDK = GetIKDatenArray(v5)
                    If (i.Length >= 1) Then
                        InsertIKDatenIntoPapierannahmeForm(i(0))
                        ' It is taken as ikDatenannahme only when no data acceptance point was
                        ' found, so the save button stores the data acceptance point shown on the
                        ' first tab whenever there is one.
                        If ikDatenannahme.IK Is Nothing Then ikDatenannahme = i(0)
                    End If
                End If
            End If
        Else
            UserErr("IK nicht in der Kostenrägerdatei gefunden", "Fehler")
        End If
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The search only runs when all validators on the form pass. The wait cursor is set only
        ' for the duration of the synchronous lookup.
        If (SuperValidator1.Validate) Then
            Cursor.Current = Cursors.WaitCursor
            ParseKoDat(TextBoxIKKarte.Text)
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub FormMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBoxIKKarte.Text = startIK
        ' The start values are applied only when the KoDat file exists. Otherwise the user is told
        ' the path, and the form is closed before any search can run.
        If (IO.File.Exists(xmlFile)) Then
            ' The combo lists come from globalData. The start texts are set afterwards, so they
            ' can select an entry or stand as free text.
            ComboBoxKVBezirk.Items.AddRange(globalData.KV_Bezirk)
            ComboBoxKVBezirk.Text = srartKVBez
            ComboBoxBundesland.Items.AddRange(globalData.Bundesland)
            ComboBoxBundesland.Text = startBL
            TextBoxXLEGruppe.Text = startLEGruppe
        Else
            UserErr("Die Kostenträgerdatei" + vbCrLf + xmlFile + vbCrLf + "konnte nicht gefunden werden. Bitte installieren Sie eine Kostenträgerdatei", "Fehler beim Laden der Kostenträgerdatei")
            Me.Close()
        End If
    End Sub

    Private Sub TextBoxIKKarte_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxIKKarte.TextChanged

    End Sub
    ' Starte den EGK Scan und werte den Vorgang aus
    Private Sub ScannGK()
        Dim Dialog As egkDialog.FormEGK
        Dim scanerg As eGKDaten
        ' getEGK is read after the modal dialog returns and before it is disposed. The dialog
        ' object must not be used after Dispose.
        Dialog = New egkDialog.FormEGK
        Dialog.ShowDialog()
        scanerg = Dialog.getEGK
        Dialog.Dispose()
        ' Cards of type "KVK" and "Other" stop the process with a notice. Every other card type
        ' goes on to the search.
        If (scanerg.cardType = "KVK") Then
            UserMsg("Achtung. es handelt sich um eine Krankenversichertenkarte. Diese kann von Jalnevan nicht mehr ausgewertet werden." + vbCrLf +
                    "Seit 1.1.2015 muss jeder gesetzlich Versicherte Patient über eine elektronische Gesundheitskarte (eGK) verfügen!", "Kartenfehler")
            Exit Sub
        End If

        If (scanerg.cardType = "Other") Then
            UserMsg("Die Karte ist beschädigt, oder es handelt sich nicht um eine Krankenversichertenkarte", "Kartenfehler")
            Exit Sub
        End If

        ' The billing insurer number from the card replaces the typed text, and the search starts
        ' at once.
        TextBoxIKKarte.Text = scanerg.AbrechnenderKostentraeger
        ParseKoDat(TextBoxIKKarte.Text)

    End Sub
    Private Sub TextBoxIKKarte_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBoxIKKarte.ButtonCustomClick
        ScannGK()
    End Sub
    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        ScannGK()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Searches the number in the reference box as if it were a new insurer. This overwrites
        ' ikKostentraeger, the insurer tab and, where found, the acceptance points.
        ParseKoDat(TextBoxVerweisKostentraeger.Text)
    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Dim sqlString As String
        Dim sqlreturn As String
        Dim valuestring As String
        Dim af As FormKurzBez


        ' Uses the same validators as the search button, so the save uses the last search's data
        ' only when the current inputs are valid.
        If (SuperValidator1.Validate = False) Then
            Return
        End If

        ' Check , ob die krankenkassenIK schon in der Jalnevan Datenbank ist 
        ' Krankenkasse suchen
        sqlString = "SELECT Kassennr FROM Krankenkassen WHERE Kassennr = '" + SqlText(ikKostentraeger.IK) + "'"
        ' Krankenkassen is reached through the connection name "ERGO_32" and Datenannahmestellen
        ' through "Jalnevan32"; each statement must use the matching name.
        sqlreturn = sql.SQL.runSelectAtomicSql("ERGO_32", sqlString)
        ' The existence check compares the returned Kassennr with the insurer number. Any other
        ' result, including an empty one, leads to an insert.
        If (sqlreturn = ikKostentraeger.IK) Then
            UserMsg("Die Krankenkasse ist in der Jalnevan Datenbank bereits vorhanden", "Hinweis")
        Else
            ' Versandsatz abfragen
            af = New FormKurzBez
            ' The modal dialog supplies VerSatz, which is stored in the Saetze column together
            ' with the reference number from the reference box.
            af.ShowDialog()
            valuestring = "('" + SqlText(ikKostentraeger.IK) + "','" +
                              SqlText(ikKostentraeger.Name1) + "','" +
                              SqlText(ikKostentraeger.PLZPostfach) + "','" +
                              SqlText(ikKostentraeger.PostfachNr) + "','" +
                              SqlText(ikKostentraeger.Strasse) + "','" +
                              SqlText(ikKostentraeger.PLZ) + "','" +
                              SqlText(ikKostentraeger.Ort) + "','" +
                              SqlText(ikKostentraeger.Telefon) + "','" +
                              SqlText(ikKostentraeger.Fax) + "','" +
                              SqlText(af.VerSatz.ToString()) + "','" +
                              SqlText(TextBoxVerweisKostentraeger.Text) + "')"

            sqlString = "INSERT Into Krankenkassen (Kassennr,Kassenname,Pfplz,pfnr,Strasse,Plz,Ort,Telefon,Fax,Saetze,IKKostentr) Values " + valuestring
            sql.SQL.runUpdateAtomicSql("ERGO_32", sqlString)

        End If


        ' Datenannahmestelle suchen . . .
        If (ikDatenannahme.IK IsNot Nothing) Then
            sqlString = "SELECT lfdnr FROM Datenannahmestellen WHERE IKDatenstelle = '" + SqlText(ikDatenannahme.IK) + "'"
            sqlreturn = sql.SQL.runSelectAtomicSql("Jalnevan32", sqlString)
        Else
            UserMsg("Es wurde keine Datenannahmestelle gefunden" + vbCrLf + "Die Krankenkasse wurde ohne Datenannahmestelle angelegt", "Hinweis")
            Exit Sub
        End If
        Try
            ' The value is converted only as a check. Only text that parses as a 16-bit integer
            ' counts as an existing entry, and anything else becomes the single-space marker
            ' below.
            Dim lfdNr As Integer = Convert.ToInt16(sqlreturn)
        Catch ex As Exception
            sqlreturn = " "
        End Try

        ' Jetzt te laufendeNummer vergeben !
        If (sqlreturn <> " ") Then
            UserMsg("Die Datenstelle ist in der Jalnevan Datenbank bereits vorhanden. Der Entsprechende Verweis wird bei der Krankenkasse vermerkt", "Hinweis")
            sqlString = "UPDATE Krankenkassen SET Datenstelle = " + sqlreturn + " WHERE Kassennr = '" + SqlText(ikKostentraeger.IK) + "'"
            sql.SQL.runUpdateAtomicSql("ERGO_32", sqlString)
        Else
            Dim result As Integer = 1
            UserMsg("Die Datenstelle wird angelegt", "Hinweis")
            ' Name4 is not stored, and Institutionsart is always written as the literal '99'. The
            ' columns follow the order of the INSERT list below.
            valuestring = "('" +
                          SqlText(ikDatenannahme.Ansprechpartner) + "','" +
                          SqlText(ikDatenannahme.Name1) + "','" +
                          SqlText(ikDatenannahme.Name2) + "','" +
                          SqlText(ikDatenannahme.Name3) + "','" +
                          SqlText(ikDatenannahme.IK) + "','" +
                          SqlText(ikDatenannahme.PLZPostfach) + "','" +
                          SqlText(ikDatenannahme.PostfachNr) + "','" +
                          SqlText(ikDatenannahme.Strasse) + "','" +
                          SqlText(ikDatenannahme.PLZ) + "','" +
                          SqlText(ikDatenannahme.Ort) + "','" +
                          SqlText(ikDatenannahme.Telefon) + "','" +
                          SqlText(ikDatenannahme.Fax) + "','99','" +
                          SqlText(ikDatenannahme.EMail) + "')"

            sqlString = "INSERT Into Datenannahmestellen (Ansprechpartner,Name_1,Name_2,Name_3,IKDatenstelle,PLZ_Postfach,Postfachnr,Strasse,PLZ_Ort,Ort, Telefon,Fax,Institutionsart,Email) Values " + valuestring
            sql.SQL.runUpdateAtomicSql("Jalnevan32", sqlString)
            'lfdnr auslesen
            sqlString = "SELECT  [lfdnr] FROM [ALGE].[dbo].[Datenannahmestellen] where IKDatenstelle = '" + SqlText(ikDatenannahme.IK) + "'"
            ' The lfdnr generated by the insert is looked up again by the same institution number,
            ' so that number has to identify one row.
            sqlreturn = sql.SQL.runSelectAtomicSql("Jalnevan32", sqlString)

            sqlString = "UPDATE Krankenkassen SET Datenstelle = " + sqlreturn + " WHERE Kassennr = '" + SqlText(ikKostentraeger.IK) + "'"
            sql.SQL.runUpdateAtomicSql("ERGO_32", sqlString)
        End If
    End Sub

End Class
