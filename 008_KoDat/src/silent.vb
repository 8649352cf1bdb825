''' <summary>
''' Looks up a cost bearer by its institution code in a KoDat XML file, picks the data office that
''' accepts its data, and writes both to database tables. ParseKoDat reads the bearer with
''' GetIKDaten and its link segments with GetVKGDaten. It filters the links by kind with
''' GetVerknuepfungByArt and by location and provider group with SelectVKGByStandortLEGruppe, then
''' loads the partners through GetIKDatenArray. It keeps the results in two fields that
''' getSearchResults hands out, and insertIntoDB later updates or inserts the rows. The XML is read
''' forward-only, so each lookup opens a new reader and seeks from the start; the strings "__EOI__"
''' (end tag reached) and "__EOF__" (stream ended or failed) act as sentinels throughout.
''' </summary>
Public Class silent

		''' <summary>
		''' Result of ParseKoDat; KoDatXMLNotFound comes only from the initial open-and-read test.
		''' </summary>
		Public Enum eParserResult
				NotFound
				Found
				KoDatXMLNotFound
		end enum
		
		''' <summary>
		''' Powers of two, so insertIntoDB can add one Kasse flag and one Datenstelle flag and the
		''' sum stays unique, e.g. updateKasse + insertDatenstelle = 4 + 2 = 6.
		''' </summary>
		public Enum eInsertDBResult
		 	 insertKasse=1
		 	 insertDatenstelle=2
		     updateKasse =4
		     updateDatenstelle=8
		End Enum
		
		''' <summary>
		''' Default path beside the entry assembly; SetKoDat replaces it, and every reader in the
		''' class opens whatever path is stored here.
		''' </summary>
		Dim xmlFile As String =  System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly.Location)  & "\Kodat\KoDat.xml"
		
		''' <summary>
		''' getXMLValue shows entry 0 when reading throws.
		''' </summary>
		Public UserError() As String = {"Err-0000 Kostenträgerdatei konte nicht geöffnet werden", _
		                                "Err-0001 Anderer Fehler"}
		
		''' <summary>
		''' Filled by GetIKDaten from the XML; ParseKoDat sets kostentraeger separately from the
		''' "01" link.
		''' </summary>
		Structure IDK
			Dim IK As String
			Dim Name1 As String
			Dim Name2 As String
			Dim Name3 As String
			Dim Name4 As String
			Dim PLZPostfach As String
			Dim PostfachNr As String
			Dim PLZ As String
			Dim Ort As String
			Dim Strasse As String
			Dim Telefon As String
			Dim Fax As String
			Dim EMail As String
			Dim Ansprechpartner As String
			Dim Arbeitsgebiet As String
			Dim kostentraeger As String
		End Structure
		
		''' <summary>
		''' One link segment of a record, filled field by field in document order by GetVKGDaten.
		''' </summary>
		Structure VKG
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
		
		''' <summary>
		''' Shared state: written by ParseKoDat and returned by getSearchResults, so that method
		''' reflects only the most recent parse.
		''' </summary>
		Dim ikKostentraeger As IDK
		Dim ikDatenannahme As IDK
		
		''' <summary>
		''' Before any ParseKoDat call both outputs receive default structures with all strings
		''' Nothing.
		''' </summary>
		Public Sub getSearchResults(ByRef kostentraeger As IDK, ByRef datenstelle As IDK)
				kostentraeger=ikKostentraeger
				datenstelle=ikDatenannahme
		End Sub
		
		Private Sub UserErr(s1 As String, s2 As String)
				Dim dlg As DialogResult = DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Sub
		
		Private Sub UserMsg(s1 As String, s2 As String)
				Dim dlg As DialogResult = DevComponents.DotNetBar.MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Information)
		End Sub
		
		''' <summary>
		''' Keeps the previous path and returns False when the file does not exist.
		''' </summary>
		Public Function SetKoDat(ByVal kodat As String) As Boolean
				
				If System.IO.File.Exists(kodat) = True Then
						xmlFile=kodat
						Return True
				Else
						Return False
				End If
				
		End Function
		
		''' <summary>
		''' Doubles single quotes so a value can sit inside a SQL string literal, e.g. a'b becomes
		''' a''b.
		''' </summary>
		Private Function sqlEsc(ByVal value As String) As String
				Return Replace(value, "'", "''")
		End Function
		
		''' <summary>
		''' Reads forward to the next element named name at any depth, steps one more node and
		''' returns that node's Value, normally the element's text. An end tag named EndElement
		''' stops the search with "__EOI__", and running out of nodes gives "__EOF__". The reader is
		''' left after the returned text, so successive calls must ask for tags in document order.
		''' </summary>
		Private Function getXMLValue(name As String, XMLReader As System.Xml.XmlReader, EndElement as String) As String
				Try
						Do While XMLReader.Read()
								Select Case XMLReader.NodeType
										Case System.Xml.XmlNodeType.Element
												If XMLReader.Name = name Then
														XMLReader.Read()
														Dim s As String=XMLReader.Value
														Return s
												End If
										Case System.Xml.XmlNodeType.EndElement
												If XMLReader.Name=EndElement Then
														Return "__EOI__"
												End If
								End Select
						Loop
						Return "__EOF__"
				Catch ex As Exception
						' Any exception, such as an unreadable file, shows the first UserError
						' text and reports "__EOF__" so the callers' loops end.
						MessageBox.Show(UserError(0),"Fehlermeldung",MessageBoxButtons.OK, MessageBoxIcon.Error , MessageBoxDefaultButton.Button1)
						return "__EOF__"
				End Try
		End Function
		
		''' <summary>
		''' Calls getXMLValue until it returns value or a sentinel, then returns that result. On
		''' success the reader sits just after the matching text, e.g. seeking IK "123" returns
		''' "123" with the reader positioned in that record.
		''' </summary>
		Private Function seek(XMLReader As System.Xml.XmlReader, node As String, value As String, EndElement as String) As String
				
				Dim a As String
				
				Do
						a = getXMLValue(node, XMLReader, EndElement)
				Loop Until a = value Or a = "__EOF__" or a = "__EOI__"
				
				Return a
				
		End Function
		
		''' <summary>
		''' Each group of reads uses a freshly opened reader positioned just after the IK, so where
		''' one group stops does not change where the next starts; within a group the tags must
		''' follow in the order read.
		''' </summary>
		Private Sub GetIKDaten(ByRef ikDaten As IDK, ByVal IK As String)
				
				Dim XMLReader As System.Xml.XmlReader = New _
				System.Xml.XmlTextReader(xmlFile)
				
				' IK holds the searched code on success, otherwise "__EOI__" or "__EOF__";
				' ParseKoDat tests this field.
				ikDaten.IK = seek(XMLReader, "Institutskennzeichen", IK,"UNA")
				XMLReader.Close()
				
				XMLReader = New _
				System.Xml.XmlTextReader(xmlFile)
				
				seek(XMLReader, "Institutskennzeichen",IK,"UNA")
				' A missing tag makes getXMLValue scan on to a later one or stop at the "UNB" end
				' tag, so the field may hold "__EOI__".
				ikDaten.Name1 = getXMLValue("Name-1", XMLReader,"UNB")
				ikDaten.Name2 = getXMLValue("Name-2", XMLReader,"UNB")
				ikDaten.Name3 = getXMLValue("Name-3", XMLReader,"UNB")
				ikDaten.Name4 = getXMLValue("Name-4", XMLReader,"UNB")
				
				XMLReader.Close()
				
				XMLReader = New _
				System.Xml.XmlTextReader(xmlFile)
				
				seek(XMLReader, "Institutskennzeichen",IK,"UNA")
				ikDaten.PLZ = getXMLValue("PLZ", XMLReader,"UNB")
				ikDaten.Ort = getXMLValue("Ort", XMLReader,"UNB")
				ikDaten.Strasse = getXMLValue("Strasse", XMLReader,"UNB")
				
				XMLReader.Close()
				'Anschrift -ENDE-
				'Kommunikation -ANFANG-
				XMLReader = New _
				System.Xml.XmlTextReader(xmlFile)
				
				seek(XMLReader,"Institutskennzeichen",IK,"UNA")
				ikDaten.Telefon = getXMLValue("Telefon",XMLReader,"UNB")
				ikDaten.Fax = getXMLValue("Fax",XMLReader,"UNB")
				' The contact person is the first "Name" element after the Fax position.
				ikDaten.Ansprechpartner = getXMLValue("Name",XMLReader,"UNB")
				ikDaten.Arbeitsgebiet = getXMLValue("Arbeitsgebiet",XMLReader,"UNB")
				
				XMLReader.Close()
				
				Dim Protokoll As String
				'Hier kann etwas explodieren!!!!
				XMLReader = New _
				System.Xml.XmlTextReader(xmlFile)
				
				seek(XMLReader,"Institutskennzeichen",IK,"UNA")
				
				' Reads protocol/channel pairs until the protocol is "070", so EMail holds the
				' channel of that pair. The loop ends on "070", the end of the record or end of
				' file; without "070" EMail is left empty.
				Do
						Protokoll = getXMLValue("Uebertragungsprotokoll",XMLReader,"UNH")
						If Protokoll = "__EOI__" Or Protokoll = "__EOF__" Then
								ikDaten.EMail = ""
								Exit Do
						End If
						ikDaten.EMail = getXMLValue("Kommunikationskanal",XMLReader,"UNH")
				Loop Until Protokoll = "070" Or Protokoll = "__EOF__"
				
				XMLReader.Close()
				
		End Sub
		
		''' <summary>
		''' Collects every "Segment_Verknuepfung" with value "VKG" after the IK until the "UNH" end
		''' tag, and returns the count. vkg must arrive with at least one element because the first
		''' entry is written to vkg(0) without ReDim. With ParseKoDat's two-element array and one
		''' link, the count is 1 but the array still has two elements, the second default.
		''' </summary>
		Private Function GetVKGDaten(ByRef vkg() As VKG, ByVal IK As String) As Integer
				Dim XMLReader As System.Xml.XmlReader = New _
				System.Xml.XmlTextReader(xmlFile)
				Dim s As String
				Dim i As Integer=1
				
				seek(XMLReader,"Institutskennzeichen",IK,"UNA")
				
				Do
						s = seek(XMLReader, "Segment_Verknuepfung", "VKG","UNH")
						
						If s <> "__EOI__" And s <> "__EOF__" Then
								
								' Grows the array only from the second entry on, e.g. i = 3 makes
								' it three elements.
								If i > 1 Then ReDim Preserve vkg(i - 1)
								vkg(i - 1).verknuepfung_art = getXMLValue("Art_der_Verknuepfung", XMLReader,"UNH")
								vkg(i - 1).IK_Verkn_Partner = getXMLValue("IK_des_Verknuepfungspartners", XMLReader,"UNH")
								vkg(i - 1).LEGruppe = getXMLValue("Leistungserbringergruppe", XMLReader,"UNH")
								vkg(i - 1).IK_Abrechnungsstelle = getXMLValue("IK_der_Abrechnungsstelle", XMLReader,"UNH")
								vkg(i - 1).Datenlieferung_Art = getXMLValue("Art_der_Datenlieferung", XMLReader,"UNH")
								vkg(i - 1).Medium_Art = getXMLValue("Art_des_Uebermittlungsmediums", XMLReader,"UNH")
								vkg(i - 1).Standort_BL = getXMLValue("Standort_nach_Bundesland", XMLReader,"UNH")
								vkg(i - 1).Standort_KVB = getXMLValue("Standort_nach_KV-Bezirk", XMLReader,"UNH")
								vkg(i - 1).Abrechnungscode = getXMLValue("Abrechnungscode", XMLReader,"UNH")
								vkg(i - 1).Tarifkennzeichen = getXMLValue("Tarifkennzeichen", XMLReader,"UNH")
								
								i = i + 1
						End If
				Loop Until s = "__EOI__" Or s = "__EOF__"
				
				XMLReader.Close()
				'Return Number of Elements
				Return i - 1
		End Function
		
		''' <summary>
		''' Returns the entries whose verknuepfung_art equals VerknArt, e.g. arts "01","02","02"
		''' with "02" give two entries.
		''' </summary>
		Private Function GetVerknuepfungByArt(ByRef vkg() As VKG, ByVal VerknArt As String) As VKG()
				Dim z, j As Integer
				Dim outVKG(0) As VKG, empty(-1) As VKG
				
				j = 0
				
				For z = 0 To vkg.Length - 1
						If vkg(z).verknuepfung_art = VerknArt Then
								ReDim Preserve outVKG(j)
								outVKG(j) = vkg(z)
								j = j + 1
						End If
				Next z
				' outVKG starts with one default element, so an unset art at index 0 means nothing
				' matched, and an empty array is returned instead.
				If outVKG(0).verknuepfung_art = Nothing Then
						Return empty
				Else
						Return outVKG
				End If
		End Function
		
		''' <summary>
		''' Keeps entries matching one of the ten listed combinations, where a single space leaves a
		''' field open and Standort_BL may also be "99". E.g. with provider group "5", state "01"
		''' and district "17", an entry (" ", "01", " ") is kept and ("6", "01", " ") is not. An
		''' entry with all three fields blank is not among the combinations.
		''' </summary>
		Private Function SelectVKGByStandortLEGruppe(ByVal vkg() As VKG, ByVal LeistungsErbringer As String, ByVal Bundesland As String, ByVal KVBezirk As String) As VKG()
				Dim z, j As Integer
				Dim outVKG(0) As VKG, empty(-1) As VKG
				
				j = 0
				
				For z = 0 To vkg.Length - 1
						If (vkg(z).LEGruppe = " " And vkg(z).Standort_BL = "99" And vkg(z).Standort_KVB = KVBezirk) Or _
								(vkg(z).LEGruppe = " " And vkg(z).Standort_BL = "99" And vkg(z).Standort_KVB = " ") Or _
								(vkg(z).LEGruppe = LeistungsErbringer And vkg(z).Standort_BL = "99" And vkg(z).Standort_KVB = " ") Or _
								(vkg(z).LEGruppe = " " And vkg(z).Standort_BL = " " And vkg(z).Standort_KVB = KVBezirk) Or _
								(vkg(z).LEGruppe = " " And vkg(z).Standort_BL = Bundesland And vkg(z).Standort_KVB = " ") Or _
								(vkg(z).LEGruppe = " " And vkg(z).Standort_BL = Bundesland And vkg(z).Standort_KVB = KVBezirk) Or _
								(vkg(z).LEGruppe = LeistungsErbringer And vkg(z).Standort_BL = " " And vkg(z).Standort_KVB = " ") Or _
								(vkg(z).LEGruppe = LeistungsErbringer And vkg(z).Standort_BL = " " And vkg(z).Standort_KVB = KVBezirk) Or _
								(vkg(z).LEGruppe = LeistungsErbringer And vkg(z).Standort_BL = Bundesland And vkg(z).Standort_KVB = " ") Or _
								(vkg(z).LEGruppe = LeistungsErbringer And vkg(z).Standort_BL = Bundesland And vkg(z).Standort_KVB = KVBezirk) Then
								
								ReDim Preserve outVKG(j)
								outVKG(j) = vkg(z)
								j = j + 1
						End If
				Next z
				
				' Same empty-result check as in GetVerknuepfungByArt.
				If outVKG(0).verknuepfung_art = Nothing Then
						Return empty
				Else
						Return outVKG
				End If
		End Function
		
		''' <summary>
		''' Loads one IDK per link from its partner IK, reopening the file several times per entry;
		''' an empty input gives an empty array.
		''' </summary>
		Private Function GetIKDatenArray(ByVal vkg() As VKG) As IDK()
				Dim ikd(-1), empty(-1) As IDK
				Dim i, j As Integer
				
				For i = 0 To vkg.Length - 1
						ReDim Preserve ikd(i)
						GetIKDaten(ikd(i), vkg(i).IK_Verkn_Partner)
				Next
				
				Return ikd
				
		End Function
		
		Public Function ParseKoDat(ByVal IKKarte As String, ByVal kvBezirk As String, ByVal BLand As String, ByVal LEGruppe As String) As eParserResult
				
				' VKGTabelle starts with two elements to satisfy GetVKGDaten's need for an
				' existing first element.
				Dim VKGTabelle(1) As VKG, ikt() As IDK, ChosenVKG() As VKG
				Dim Tmp() As VKG
				Dim Anz As Integer
				
				' KoDatXMLNotFound is returned only if opening and reading the file throws.
				Try
						Dim XMLReader As System.Xml.XmlReader = New _
						System.Xml.XmlTextReader(xmlFile)
						XMLReader.Read()
						XMLReader.Close()
				Catch err As Exception
						Return eParserResult.KoDatXMLNotFound
				End Try
				
		
				' ikKostentraeger and ikDatenannahme are fields. Both are reset here, so a search
				' that finds no data office leaves ikDatenannahme empty.
				GetIKDaten(ikKostentraeger, IKKarte)
				ikKostentraeger.kostentraeger = ""
				ikDatenannahme = New IDK()
				
				' Only "__EOI__" counts as not found here.
				If ikKostentraeger.IK <> "__EOI__" Then
						Anz = GetVKGDaten(VKGTabelle,ikKostentraeger.IK)
						If Anz > 0 Then
								Tmp = GetVerknuepfungByArt(VKGTabelle, "01")
								' The bearer's own cost bearer is taken only when exactly one "01"
								' link exists.
								If Tmp.Length = 1 Then ikKostentraeger.kostentraeger = Tmp(0).IK_Verkn_Partner
								Tmp = GetVerknuepfungByArt(VKGTabelle, "02")
								' "02" links are used when present; "03" is consulted only without
								' them and only if there is exactly one. In both cases a data
								' office is chosen only when filtering leaves exactly one partner.
								If Tmp.Length >= 1 Then
										ChosenVKG = SelectVKGByStandortLEGruppe(Tmp, LEGruppe, BLand, kvBezirk)
										ikt = GetIKDatenArray(ChosenVKG)
										If ikt.Length = 1 Then ikDatenannahme = ikt(0)
								Else
										Tmp = GetVerknuepfungByArt(VKGTabelle, "03")
										If Tmp.Length = 1 Then
												ChosenVKG = SelectVKGByStandortLEGruppe(Tmp,LEGruppe, BLand, kvBezirk)
												ikt = GetIKDatenArray(ChosenVKG)
												If ikt.Length = 1 Then ikDatenannahme = ikt(0)
										End If
								End If
								' Runs after the "02"/"03" step and takes the first match, but only
								' when that step chose no data office.
								Tmp = GetVerknuepfungByArt(VKGTabelle, "09")
								If Tmp.Length >= 1 Then
										ChosenVKG = SelectVKGByStandortLEGruppe(Tmp,LEGruppe, BLand, kvBezirk)
										ikt = GetIKDatenArray(ChosenVKG)
										' ikDatenannahme.IK is Nothing only when no data office
										' was chosen above, because it was reset before the
										' search.
										If ikt.Length >= 1 And ikDatenannahme.IK Is Nothing Then ikDatenannahme = ikt(0)
								End If
						End If
				Else
						Return eParserResult.NotFound
				End If
				
				' Found is returned even when no data office was chosen.
				Return eParserResult.Found
				
		End Function
		
		private sub updateKasse(kotraeger as IDK)
				' The name joins Name1 to Name3 with spaces, so absent names still leave their
				' separators.
				Dim Kassenname As String = kotraeger.Name1 & " " & kotraeger.Name2 & " " & kotraeger.Name3
				Dim fields As String = ""
		
				fields &= "Kassenname='" & sqlEsc(Kassenname) & "',"
				fields &= "Pfplz='" & sqlEsc(kotraeger.PLZPostfach) & "',"
				fields &= "pfnr='" & sqlEsc(kotraeger.PostfachNr) & "',"
				fields &= "Strasse='" & sqlEsc(kotraeger.Strasse) & "',"
				fields &= "Plz='" & sqlEsc(kotraeger.PLZ) & "',"
				fields &= "Ort='" & sqlEsc(kotraeger.Ort) & "',"
				fields &= "Telefon='" & sqlEsc(kotraeger.Telefon) & "',"
				fields &= "Fax='" & sqlEsc(kotraeger.Fax) & "',"
				fields  &= "IKKostentr='" & sqlEsc(kotraeger.kostentraeger) & "'"
				
				dim strSql as string="UPDATE [ALGE].[dbo].[Krankenkassen] SET "
				strSql &= fields
				strSql &= " WHERE Kassennr = '" & sqlEsc(kotraeger.IK) & "'"
				  
		        ' Updates the row whose Kassennr equals the IK.
		        sql.SQL.runUpdateAtomicSql("Minezo",strSql)
		end sub
		
		private sub insertKasse(kotraeger as IDK)
				Dim Kassenname As String = kotraeger.Name1 & " " & kotraeger.Name2 & " " & kotraeger.Name3
				dim values as string = "('" & sqlEsc(kotraeger.IK) & "','" & _
  								sqlEsc(Kassenname) & "','" & sqlEsc(kotraeger.PLZPostfach) & "','" & _
  								sqlEsc(kotraeger.PostfachNr) & "','" & sqlEsc(kotraeger.Strasse) & "','" & _
  								sqlEsc(kotraeger.PLZ) & "','" & sqlEsc(kotraeger.Ort) & "','" & sqlEsc(kotraeger.Telefon) & "','" & _
 								sqlEsc(kotraeger.Fax) & "','1','" & sqlEsc(kotraeger.kostentraeger) & "')"
								
				' The column list and value order must match; Saetze is always written as '1'.
				dim strSql as string="INSERT Into Krankenkassen (Kassennr,Kassenname,Pfplz,pfnr,Strasse,Plz,Ort,Telefon,Fax,Saetze,IKKostentr) Values " & values
				sql.SQL.runUpdateAtomicSql("ERGO_32",strSql)
		end sub
		
		private sub insertDatenstelle(dstelle as IDK)
				dim values as string = "('" & sqlEsc(dstelle.Ansprechpartner) & "','" & _
						sqlEsc(dstelle.Name1) & "','" & sqlEsc(dstelle.Name2) & "','" & sqlEsc(dstelle.Name3) & "','" & _
				  		sqlEsc(dstelle.IK) & "','" & sqlEsc(dstelle.PLZPostfach) & "','" & sqlEsc(dstelle.PostfachNr) & "','" & _
				  		sqlEsc(dstelle.Strasse) & "','" & sqlEsc(dstelle.PLZ) & "','" & sqlEsc(dstelle.Ort) & "','" & _
				  		sqlEsc(dstelle.Telefon) & "','" & sqlEsc(dstelle.Fax) & "','99','" & _
						sqlEsc(dstelle.EMail) & "')"
				
				' Institutionsart is always '99', and the PLZ field goes into the PLZ_Ort column.
				dim strSql as string="INSERT Into Datenannahmestellen (Ansprechpartner,Name_1,Name_2,Name_3,IKDatenstelle,PLZ_Postfach,Postfachnr,Strasse,PLZ_Ort,Ort, Telefon,Fax,Institutionsart,Email) Values " & values
				sql.SQL.runUpdateAtomicSql("Jalnevan32",strSql)
		end sub
		
		private sub updateDatenstelle(dstelle as IDK)
				Dim fields As String = ""
				
				fields &= "Ansprechpartner='" & sqlEsc(dstelle.Ansprechpartner) & "',"
				fields &= "Name_1='" & sqlEsc(dstelle.Name1) & "',"
				fields &= "Name_2='" & sqlEsc(dstelle.Name2) & "',"
				fields &= "Name_3='" & sqlEsc(dstelle.Name3) & "',"
				fields &= "PLZ_Postfach='" & sqlEsc(dstelle.PLZPostfach) & "',"
				fields &= "Postfachnr='" & sqlEsc(dstelle.PostfachNr) & "',"
				fields &= "Strasse='" & sqlEsc(dstelle.Strasse) & "',"
				fields &= "PLZ_Ort='" & sqlEsc(dstelle.PLZ) & "',"
				fields &= "Ort='" & sqlEsc(dstelle.Ort) & "',"
				fields &= "Telefon='" & sqlEsc(dstelle.Telefon) & "',"
				fields &= "Fax='" & sqlEsc(dstelle.Fax) & "',"
				fields &= "Email='" & sqlEsc(dstelle.EMail) & "'"
				
				dim strSql as string="UPDATE [ALGE].[dbo].[Datenannahmestellen] SET "
				strSql &= fields
				' Keyed by IKDatenstelle; rows with another IK are untouched.
				strSql &= " WHERE IKDatenstelle = '" & sqlEsc(dstelle.IK) & "'"
				 
		        sql.SQL.runUpdateAtomicSql("Minezo",strSql)
		end sub
		
		''' <summary>
		''' Upserts the cost bearer, then the data office, then stores the office's lfdnr in the
		''' bearer's Datenstelle column. The returned flags describe which branches ran.
		''' </summary>
		Public Function insertIntoDB(kotraeger as IDK, dstelle as IDK, kurzbez as string) As eInsertDBResult

				Dim strSql as string
				Dim res as String
				Dim Insert_Result as eInsertDBResult
				
				'Insert Kostenträger
				strSql="SELECT Kassennr FROM Krankenkassen WHERE Kassennr = '" & sqlEsc(kotraeger.IK) & "'"
				res=sql.SQL.runSelectAtomicSql("Minezo",strSql)
				' An existing bearer row is recognised when the select returns that same IK.
				If res = kotraeger.IK then 
					updateKasse(kotraeger)
					' Insert_Result starts at 0, so the two additions give exactly one Kasse flag
					' plus one Datenstelle flag.
					Insert_Result = Insert_Result + eInsertDBResult.updateKasse
				Else 
					insertKasse(kotraeger)
					Insert_Result = Insert_Result + eInsertDBResult.insertKasse
				End if
				
				'Insert Datenstelle
				strSql="SELECT lfdnr FROM Datenannahmestellen WHERE IKDatenstelle = '" & sqlEsc(dstelle.IK) & "'"
				res=sql.SQL.runSelectAtomicSql("Jalnevan32",strSql)
				Try
					' The conversion only tests the result: text that isn't a number or exceeds
					' 32767 throws, and res becomes " ", which selects the insert branch.
					Dim a As Integer = Convert.ToInt16(res)
				Catch ex As Exception
					res = " "
				End Try
				
				If res <> " " Then 
						updateDatenstelle(dstelle)
						Insert_Result = Insert_Result + eInsertDBResult.updateDatenstelle
						' res is inserted without quotes as the numeric lfdnr.
						strSql="UPDATE Krankenkassen SET Datenstelle = " & res & _
						" WHERE Kassennr = '" & sqlEsc(kotraeger.IK) & "'"
						sql.SQL.runUpdateAtomicSql("ERGO_32",strSql)
				Else
						Dim i as integer=1
						insertDatenstelle(dstelle)
						Insert_Result = Insert_Result + eInsertDBResult.insertDatenstelle
						' After the insert, the new row's lfdnr is read back by IK so the bearer
						' can be linked to it.
						strSql = "SELECT  [lfdnr] FROM [ALGE].[dbo].[Datenannahmestellen] where IKDatenstelle = '" & sqlEsc(dstelle.IK) & "'"
						res=sql.SQL.runSelectAtomicSql("Jalnevan32",strSql)
						
						strSql="UPDATE Krankenkassen SET Datenstelle = " & res & _
						" WHERE Kassennr = '" & sqlEsc(kotraeger.IK) & "'"
						sql.SQL.runUpdateAtomicSql("ERGO_32",strSql)
				End If
				
				Return Insert_Result
	
		End Function
		
End Class
