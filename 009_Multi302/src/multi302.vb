' Collects approved, not yet billed treatment prescriptions of one owner from the database and
' turns each into an invoice entry in the shared rechng array. It then shows those entries in the
' main form's grid, groups them by data receiver and can mark them billed. InitModul must run
' first, because loading and display read and write controls on the stored form. LoadRezepteFrei
' fills rechng and gives each entry a receiver key; createReceiverList and getRgIndexForReceiver
' group entries by that key, and ShowRezepte renders them. The segment module supplies fixed or
' column-derived codes for the invoice records, and the smtp class mails two files using a
' per-user profile.
Imports System.IO
Imports sql
Imports tools
Imports System.Net.Mail
Imports System.Net
Imports Einzel302


Public Module multi302

    ''' <summary>
    ''' Invoice entries shared by every routine in this module; LoadRezepteFrei sizes and fills it,
    ''' the others only read it, except ShowRezepte, which writes a placeholder e-mail into empty
    ''' entries.
    ''' </summary>
    Public rechng() As EDI.PrivRechng
    Public indexes() As Integer

    Private rechngPDF() As String
    ''' <summary>
    ''' Main form whose controls supply sender IK, tax data, billing month and test indicator and
    ''' whose grid receives the rows; it is null until InitModul is called.
    ''' </summary>
    Private FormMain As Form302
    Private Sender_IK As String = "765432100"
    Public DTA_Path As String = " "

    Public Sub InitModul(startform As Form302)
        FormMain = startform
    End Sub
    ''' <summary>
    ''' Builds an eleven-character name: "SL", characters 2 to 7 of the IK, "S", then the first two
    ''' digits of the month. For example, IK "123456789" and month 3 give "SL345678S03". The IK
    ''' needs at least eight characters, otherwise indexing fails.
    ''' </summary>
    Public Function createLogdateiname(Sender_IK As String, abrMonat As Integer) As String
        Dim ikChars() As Char = Sender_IK.ToCharArray
        ' D2 pads single digits, so 3 becomes "03"; only the first two characters are used
        ' afterwards.
        Dim monatChars() As Char = abrMonat.ToString("D2").ToCharArray
        Return Convert.ToString(New String({"S"c, "L"c, ikChars(2), ikChars(3), ikChars(4), ikChars(5), ikChars(6), ikChars(7), "S"c, monatChars(0), monatChars(1)}))
    End Function
    ''' <summary>
    ''' Setting abgerechnet to 1 takes the prescription out of the LoadRezepteFrei selection, which
    ''' only reads rows with abgerechnet = 0.
    ''' </summary>
    Public Sub MarkRezeptAsAbgerechnet(idx As Integer)
        Dim sqlQuery As String
        sqlQuery = "UPDATE [ALGE].[dbo].[Behandlungen_ERGO_64] SET abgerechnet = 1 WHERE IDX = " & Convert.ToString(idx)
        sql.SQL.runUpdateAtomicSql("BEHANDLUNG_64", sqlQuery)
    End Sub
    ''' <summary>
    ''' Adds one grid row per entry of rechng, in array order, showing addresses and the four
    ''' processing states as text; an unset state shows as an empty cell.
    ''' </summary>
    Public Sub ShowRezepte()
        Dim i As Integer

        For i = 0 To rechng.Length - 1

            FormMain.ReInitPanel()
            Dim SuperGridControlPanel As DevComponents.DotNetBar.SuperGrid.GridPanel = FormMain.SuperGridControl1.PrimaryGrid

            Dim gpPatientenAdresse As String = "          Patient: " & rechng(i).Vorname & " " & rechng(i).Name & ", " & rechng(i).PLZ & ", " & rechng(i).Ort & ", " & rechng(i).Strasse
            Dim gpArztAdresse As String = "          Arzt: " & rechng(i).verordnung.Arztnummer & ", " & rechng(i).verordnung.ArztTitel & " " & rechng(i).verordnung.AzrtVorname & " " & rechng(i).verordnung.ArztName
            Dim saved As String = "", signed As String = "", encrypted As String = "", sent As String = ""
            ' The placeholder is written into the entry itself, so later code that reads the
            ' e-mail sees it instead of an empty string.
            If rechng(i).empfaenger.EMail = "" Then
                rechng(i).empfaenger.EMail = "__Sammelrechnung__"
            End If

            If rechng(i).verarbeitung.DTAgespeichert Then
                saved = "gespeichert"
            Else
                saved = ""
            End If
            If rechng(i).verarbeitung.DTAsigned Then
                signed = "signiert"
            Else
                signed = ""
            End If
            If rechng(i).verarbeitung.DTAencrypted Then
                encrypted = "verschlüsselt"
            Else
                encrypted = ""
            End If
            If rechng(i).verarbeitung.DTAsent Then
                sent = "gesendet"
            Else
                sent = ""
            End If
            ' The values fill the row's cells in argument order, so this order has to match the
            ' grid's column layout; "Drucken" is fixed text for the print column.
            Dim grow As New DevComponents.DotNetBar.SuperGrid.GridRow(
                    rechng(i).empfaenger.DateiSender,
                    rechng(i).empfaenger.DateiEmpfaenger,
                    rechng(i).IK_Krankenkasse,
                    rechng(i).IK_Kostentraeger,
                    rechng(i).Rezept_Nr,
                    rechng(i).Name,
                    rechng(i).Vorname,
                    rechng(i).empfaenger.Datenaustauschreferenz,
                     rechng(i).empfaenger.Dateiname,
                     rechng(i).Belegnummer,
                     "Drucken",
                     rechng(i).empfaenger.EMail,
                     gpPatientenAdresse,
                     gpArztAdresse,
                     saved,
                     signed,
                     encrypted,
                     sent,
                     rechng(i).Rechng_Nr)
            SuperGridControlPanel.Rows.Add(grow)
            FormMain.ReInitPanel()
        Next
    End Sub
    ''' <summary>
    ''' Returns the positions in rechng whose receiver key equals the argument, in ascending order,
    ''' growing the result one slot per hit. No match gives an empty array, not Nothing.
    ''' </summary>
    Public Function getRgIndexForReceiver(receiver As String) As Integer()
        Dim idxs() As Integer = {}
        Dim len As Integer = rechng.Length
        Dim c As Integer = 0

        For i As Integer = 0 To len - 1
            If rechng(i).empfaenger.IK_DS_Kasse_Kostentraeger = receiver Then
                ReDim Preserve idxs(c)
                idxs(c) = i
                c += 1
            End If
        Next

        Return idxs
    End Function
    ''' <summary>
    ''' Linear exact string comparison; an empty list gives False.
    ''' </summary>
    Private Function isInList(ByVal receiver As String, list() As String) As Boolean

        For i As Integer = 0 To list.Length - 1
            If receiver = list(i) Then
                Return True
            End If
        Next
        Return False

    End Function
    ''' <summary>
    ''' Returns each distinct receiver key once, in order of first appearance. It seeds the list
    ''' with entry 0 unconditionally, so rechng must hold at least one entry. For example, keys A,
    ''' B, A, C yield A, B, C.
    ''' </summary>
    Public Function createReceiverList() As String()
        Dim len As Integer = rechng.Length
        Dim c As Integer = 0

        Dim listone(0) As String
        listone(0) = rechng(0).empfaenger.IK_DS_Kasse_Kostentraeger
        c = 1

        For i As Integer = 1 To len - 1
            If Not isInList(rechng(i).empfaenger.IK_DS_Kasse_Kostentraeger, listone) Then
                ReDim Preserve listone(c)
                listone(c) = rechng(i).empfaenger.IK_DS_Kasse_Kostentraeger
                c += 1
            End If
        Next
        Return listone
    End Function
    ''' <summary>
    ''' Loads the approved prescriptions of the user's owner ID into rechng and returns how many
    ''' were loaded. It returns 0 without changing rechng when the owner is unknown or the sender IK
    ''' in the form is not a whole number. Per prescription it reads the sender user, patient,
    ''' doctor, remedy lines, kept appointments, health insurer and data receiving office, and
    ''' computes prices, co-payments and totals.
    ''' </summary>
    Public Function LoadRezepteFrei(userName As String) As Integer
        Dim IDX_User As String = sql.user.LoadIDForUser(userName)
        ' Blank, single-space, "0" and Nothing all count as an unknown owner.
        If IDX_User = "" Or IDX_User = " " Or IDX_User = "0" Or IDX_User Is Nothing Then
            DevComponents.DotNetBar.MessageBoxEx.Show("Eigentümer ist nicht bekannt!", "Hinweis", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return 0 ' kein eigentümer
        End If
        ' Only approved, not yet billed, non-self-paying prescriptions whose HMVTyp is neither 3
        ' nor 4 are selected.
        Dim sqlQuery As String = "SELECT * FROM [ALGE].[dbo].[Behandlungen_ERGO_64] where freigegeben = 1 and abgerechnet = 0 and selbstzahler = 0 and HMVTyp <> '3' and HMVTyp <> '4' and Eigentuemer = " & IDX_User
        Dim Rezept(,) As String = {}
        Rezept = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", sqlQuery, 34)
        Dim RezAnzahl As Integer = sql.SQL.getAnzahlDatensaetze(Rezept)
        ' A count of one is checked again with checkSingleDataset, and its result replaces the
        ' count.
        If RezAnzahl = 1 Then
            RezAnzahl = sql.SQL.checkSingleDataset(Rezept)
        End If

        Dim Absender_IK As String = FormMain.TextBoxXAbsenderIK.Text
        Dim Absender_IK_Nr As Long
        If Not Long.TryParse(Absender_IK, Absender_IK_Nr) Then
            DevComponents.DotNetBar.MessageBoxEx.Show("Absender-IK ist ungültig!", "Hinweis", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return 0
        End If

        ' Sizes rechng to exactly the loaded count; zero gives an empty array. Preserve keeps
        ' fields of existing entries that the loop below does not overwrite.
        ReDim Preserve rechng(RezAnzahl - 1)

        For i As Integer = 0 To RezAnzahl - 1
            Dim Rezeptdaten() As String = sql.SQL.getDatensatz(Rezept, i)
            ' Column 2 is the doctor key, column 1 the patient number and column 0 the
            ' prescription ID, which also serves as Rezept_Nr and Belegnummer.
            Dim ks As Integer = Rezeptdaten(2)
            Dim gp As Integer = Rezeptdaten(1)
            Dim RezeptID As Integer = Rezeptdaten(0)
            rechng(i).verordnung.Verordnung_IDX = RezeptID
            rechng(i).verordnung.Behandlungsbegin = Rezeptdaten(23)
            rechng(i).verordnung.Hausbesuch = tools.tools.saveCastToBoolean(Rezeptdaten(12))
            rechng(i).verordnung.Therapiebericht = tools.tools.saveCastToBoolean(Rezeptdaten(6))

            'ID vom Benutzer = selber Mandant
            Dim sqlUser As String = "SELECT [BerName1],[Vorname],[Telefon],[Firmenname1],[lfdnr],[Strasse],[PLZ],[Ort],[Zusatzoption],[Schluessel] FROM [ALGE].[dbo].[Benutzer] where BerIK = " & Absender_IK_Nr.ToString(Globalization.CultureInfo.InvariantCulture)
            ' The sender result is indexed as (column, row); only row 0 is used, and column 4 is
            ' both the skonto key and the user ID.
            Dim sender(,) As String = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", sqlUser, 10)

            sqlQuery = "SELECT * FROM [ALGE].[dbo].[Patienten] WHERE Satz_Nr = " & Convert.ToString(gp)
            Dim Patient(,) As String = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", sqlQuery, 37)

            sqlQuery = "SELECT *  FROM [ALGE].[dbo].[Aerzteverzeichnis] where satzzaehler =" & Convert.ToString(ks)
            Dim ArztA(,) As String = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", sqlQuery, 14)
            Dim Arzt() As String = sql.SQL.getDatensatz(ArztA, 0)

            Dim Pat() As String = sql.SQL.getDatensatz(Patient, 0)

            rechng(i).sender.name1 = sender(0, 0)
            rechng(i).sender.name2 = sender(1, 0)
            rechng(i).sender.name3 = sender(2, 0)
            rechng(i).sender.name4 = sender(3, 0)
            rechng(i).sender.strasse = sender(5, 0)
            rechng(i).sender.plz = sender(6, 0)
            rechng(i).sender.ort = sender(7, 0)
            rechng(i).sender.Abrechnungscode = sender(8, 0)
            rechng(i).sender.Tarifkennzeichen = sender(9, 0)

            Dim DiscountData() As tools.skonto.sSkonto = sql.user.getSkontoForUser(sender(4, 0))
            If Not DiscountData Is Nothing Then

                ' The discount tiers are copied element by element; when none are returned, skonto
                ' is left as it was.
                ReDim rechng(i).skonto(DiscountData.Length - 1)
                For idx As Integer = 0 To DiscountData.Length - 1
                    rechng(i).skonto(idx).tage = DiscountData(idx).tage
                    rechng(i).skonto(idx).wert = DiscountData(idx).wert
                Next

            End If

            rechng(i).sender.userID = tools.tools.saveCastToInteger(sender(4, 0))

            rechng(i).Steuernummer = FormMain.TextBoxXSteuernummer.Text
            rechng(i).Steuerindikator = FormMain.ComboBoxExUmsatzsteuer.SelectedItem.Value
            rechng(i).Patient_Nr = gp
            rechng(i).Rezept_Nr = Rezeptdaten(0)
            rechng(i).empfaenger.DateiSender = FormMain.TextBoxXAbsenderIK.Text
            rechng(i).Rechnungsdatum = Date.Today
            rechng(i).Abrechnungsmonat = tools.tools.saveCastToInteger(FormMain.ComboBoxExAbrechnungsmonat.SelectedItem.Value)
            rechng(i).Testindikator = FormMain.ComboBoxExTestindikator.SelectedItem.Value
            ' "0" maps to "T", "1" and "2" to "E"; any other value leaves TestindikatorTxt
            ' unchanged.
            Select Case rechng(i).Testindikator
                Case "0"
                    rechng(i).TestindikatorTxt = "T"
                Case "1"
                    rechng(i).TestindikatorTxt = "E"
                Case "2"
                    rechng(i).TestindikatorTxt = "E"
            End Select
            rechng(i).Rechng_Datum = rechng(i).Rechnungsdatum
            rechng(i).Leistungsbereich = segment.getLeistungsbereich()
            rechng(i).Verarbeitungskennzeichen = segment.getVerarbeitungskennzeichen()
            rechng(i).Sammelrechnungsnummer = "001"
            rechng(i).Einzelrechnungsnummer = "001"
            rechng(i).Rechnungsart = segment.getRechnungsart()
            rechng(i).Versichertenstatus = segment.getVersichertenstatus(Pat)
            rechng(i).Versorgungsform = segment.getVersorgungsform()
            rechng(i).verordnung.Zuzahlungskennzeichen = segment.getZuzahlungskennzeichen(Rezeptdaten)
            rechng(i).verordnung.Verordnungsart = segment.getVerordnungsart(Rezeptdaten)
            rechng(i).verordnung.Verordnungsbesonderheiten = segment.getVerordnungsbesonderheiten(Arzt)
            rechng(i).verordnung.Unfallkennzeichen = segment.getUnfallkennzeichen(Rezeptdaten)
            rechng(i).verordnung.Kennzeichen_BVG = segment.getBVG(Rezeptdaten)
            rechng(i).verordnung.HMVType = Rezeptdaten(27)
            rechng(i).Anrede = Pat(1)
            rechng(i).Name = Pat(2)
            rechng(i).Vorname = Pat(3)
            rechng(i).Strasse = Pat(5)
            rechng(i).PLZ = Pat(6)
            rechng(i).Ort = Pat(7)
            rechng(i).Versichertennummer = Pat(14)
            rechng(i).IK_Krankenkasse = Pat(12)
            rechng(i).IK_Kostentraeger = Pat(25)
            rechng(i).Geburtsdatum = Pat(4)

            Dim hpSQL As String = " SELECT *  FROM [ALGE].[dbo].[Heilmittel] WHERE Behandlung_IDX = " & Convert.ToString(rechng(i).Rezept_Nr)
            Dim HeilMittel(,) As String = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", hpSQL, 9)
            Dim cntSmetaLeist As Integer = sql.SQL.getAnzahlDatensaetze(HeilMittel)
            Dim HausbesuchPauschal As Integer = tools.tools.saveCastToInteger(Rezeptdaten(11))
            If HausbesuchPauschal > 0 Then
                ' One extra slot is reserved at index cntSMetaLeist for the flat-rate house-visit
                ' travel line when the flat-rate count in column 11 is positive.
                ReDim Preserve rechng(i).leistung(cntSMetaLeist + 1 - 1)
            Else
                ReDim Preserve rechng(i).leistung(cntSMetaLeist - 1)
            End If

            Dim Termine() As String = sql.SQL.LoadTermineWahrgenommen(rechng(i).Rezept_Nr)
            Dim AnzahlTermine As Integer = Termine.Length

            Dim GesamtBruttoPreis As Double = 0
            Dim ZuzahlungGes As Double = 0
            Dim tmpZuzahlungGes As Double
            Dim tmpZuzahlungPro As Double


            ' Each remedy line is billed once per kept appointment. For example, a unit price of
            ' 20.50 and 6 appointments give GPreis 123.00. Co-payment is computed per appointment
            ' and summed, and Netto is the rounded gross price minus the rounded co-payment sum.
            For l As Integer = 0 To cntSMetaLeist - 1
                tmpZuzahlungPro = 0
                tmpZuzahlungGes = 0
                rechng(i).leistung(l).NamePatient = Pat(2) & "," & Pat(3)
                rechng(i).leistung(l).Anzahl = AnzahlTermine
                rechng(i).leistung(l).Leistung = HeilMittel(3, l)
                rechng(i).leistung(l).Beschreibung = HeilMittel(4, l)
                rechng(i).leistung(l).EPreis = HeilMittel(5, l)
                rechng(i).leistung(l).GPreis = sql.zuzahlung.RoundCorrect(rechng(i).leistung(l).EPreis * AnzahlTermine, 2)
                tmpZuzahlungPro = rechng(i).leistung(l).GPreis
                GesamtBruttoPreis += tmpZuzahlungPro
                rechng(i).leistung(l).Km = 0
                rechng(i).leistung(l).Typ = tools.tools.saveCastToInteger(HeilMittel(8, l))
                rechng(i).leistung(l).isHausbesuchPauschal = False
                ReDim rechng(i).leistung(l).BehaDatum(AnzahlTermine - 1)
                ReDim rechng(i).leistung(l).Zuzahlung(AnzahlTermine - 1)
                Dim k As Integer
                k = 0
                For k = 0 To AnzahlTermine - 1
                    Try
                        rechng(i).leistung(l).BehaDatum(k) = CDate(Termine(k))
                    Catch ex As Exception
                        ' Appointment text that cannot be converted to a date is recorded as
                        ' 01.01.1970 instead of aborting the load.
                        rechng(i).leistung(l).BehaDatum(k) = CDate("01.01.1970")
                    End Try
                    rechng(i).leistung(l).Zuzahlung(k) = sql.zuzahlung.calcZuzahlungTermin(HeilMittel(3, l), HeilMittel(5, l), Termine(k), gp)
                    tmpZuzahlungGes += rechng(i).leistung(l).Zuzahlung(k)
                Next
                ZuzahlungGes += sql.zuzahlung.RoundCorrect(tmpZuzahlungGes, 2)
                rechng(i).leistung(l).gesZuzahlung = tmpZuzahlungGes
                rechng(i).leistung(l).Netto = sql.zuzahlung.RoundCorrect(tmpZuzahlungPro, 2) - sql.zuzahlung.RoundCorrect(tmpZuzahlungGes, 2)
            Next
            tmpZuzahlungPro = 0
            tmpZuzahlungGes = 0
            rechng(i).verordnung.HausbesuchPauschal = Rezeptdaten(18)
            rechng(i).verordnung.HausbesuchPauschalMenge = tools.tools.saveCastToInteger(Rezeptdaten(11))
            rechng(i).verordnung.HausbesuchPauschalKm = tools.tools.saveCastToInteger(Rezeptdaten(13))
            ' The travel line gets no co-payment; its kilometres are visit count times km per
            ' visit. For example, 4 visits at 12 km give kmGesamt 48 and GPreis 48 times
            ' kmPauschale.
            If HausbesuchPauschal > 0 Then
                rechng(i).leistung(cntSMetaLeist).isHausbesuchPauschal = True
                ReDim rechng(i).leistung(cntSMetaLeist).BehaDatum(AnzahlTermine - 1)
                ReDim rechng(i).leistung(cntSMetaLeist).Zuzahlung(AnzahlTermine - 1)
                For j As Integer = 0 To AnzahlTermine - 1
                    rechng(i).leistung(cntSMetaLeist).BehaDatum(j) = CDate(Termine(0))
                    rechng(i).leistung(cntSMetaLeist).Zuzahlung(j) = 0
                Next
                rechng(i).leistung(cntSMetaLeist).gesZuzahlung = 0
                rechng(i).leistung(cntSMetaLeist).kmGesamt = rechng(i).verordnung.HausbesuchPauschalMenge * rechng(i).verordnung.HausbesuchPauschalKm
                rechng(i).leistung(cntSMetaLeist).Leistung = Rezeptdaten(18)
                rechng(i).leistung(cntSMetaLeist).Km = tools.tools.saveCastToInteger(Rezeptdaten(13))
                rechng(i).leistung(cntSMetaLeist).EPreis = sql.zuzahlung.kmPauschale
                rechng(i).leistung(cntSMetaLeist).GPreis = sql.zuzahlung.kmPauschale * rechng(i).leistung(cntSMetaLeist).kmGesamt
                rechng(i).leistung(cntSMetaLeist).Typ = 5
                rechng(i).leistung(cntSMetaLeist).Netto = rechng(i).leistung(cntSMetaLeist).GPreis - rechng(i).leistung(cntSMetaLeist).gesZuzahlung
                tmpZuzahlungPro += rechng(i).leistung(cntSMetaLeist).GPreis
                ' tmpZuzahlungPro was reset to 0 above, so only the travel line's gross price is
                ' added to the total here.
                GesamtBruttoPreis += tmpZuzahlungPro
                tmpZuzahlungGes += rechng(i).leistung(cntSMetaLeist).gesZuzahlung
                ZuzahlungGes += sql.zuzahlung.RoundCorrect(tmpZuzahlungGes, 2)
                rechng(i).leistung(cntSMetaLeist).gesZuzahlung = tmpZuzahlungGes
                rechng(i).leistung(cntSMetaLeist).Netto = tmpZuzahlungPro

            End If

            Dim isbefreit As Boolean = False
            ' Without kept appointments, today's date becomes the reference date for the exemption
            ' check.
            If Termine Is Nothing Or Termine.Length = 0 Then
                ReDim Termine(0)
                Termine(0) = Date.Today
            End If
            ' An exempt patient pays no prescription fee; otherwise a flat 10 is charged.
            If sql.zuzahlung.isZuzahlungsbefreit(rechng(i).Geburtsdatum, Pat(11), Pat(26), Termine(0), Rezeptdaten(29), isbefreit) Then
                rechng(i).verordnung.Rezeptgebuehr = 0
            Else
                rechng(i).verordnung.Rezeptgebuehr = 10
            End If
            rechng(i).summen.Ges_prozZuzahlung = sql.zuzahlung.RoundCorrect(ZuzahlungGes, 2)
            ' The total co-payment is the rounded percentage part plus the fee. For example, 24.60
            ' plus 10 gives 34.60, and Ges_pauschZuzahlung holds the 10.
            rechng(i).summen.Ges_gesZuzahlung = rechng(i).summen.Ges_prozZuzahlung + rechng(i).verordnung.Rezeptgebuehr
            rechng(i).summen.Ges_pauschZuzahlung = rechng(i).verordnung.Rezeptgebuehr
            ' A single-space tax indicator adds 19 percent to the gross total, so 100.00 becomes
            ' 119.00; any other value keeps the plain sum.
            If rechng(i).Steuerindikator = " " Then
                Dim Ust As Double = GesamtBruttoPreis * 1.19
                rechng(i).summen.Ges_Brutto = sql.zuzahlung.RoundCorrect(Ust, 2)
            Else
                rechng(i).summen.Ges_Brutto = GesamtBruttoPreis
            End If

            rechng(i).verordnung.Arztnummer = Arzt(4)
            rechng(i).verordnung.Betriebsstaettennummer = Arzt(12)
            rechng(i).verordnung.Verordnungsdatum = Rezeptdaten(3)

            rechng(i).verordnung.ArztTitel = Arzt(0) & " " & Arzt(1)
            rechng(i).verordnung.AzrtVorname = Arzt(3)
            rechng(i).verordnung.ArztName = Arzt(2)
            rechng(i).verordnung.Indikationsschlüssel = Rezeptdaten(8)
            rechng(i).verordnung.Diagnoseschluessel = Rezeptdaten(9)
            rechng(i).verordnung.Diagnosetext = Rezeptdaten(10)
            'hier die Versicherungsdaten laden

            sqlQuery = "SELECT *  FROM [ALGE].[dbo].[Krankenkassen] where Kassennr =" & Convert.ToString(rechng(i).IK_Krankenkasse)
            Dim KK(,) As String = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", sqlQuery, 24)
            ' Column 16 of the insurer row is the lfdnr of the data receiving office, whose column
            ' 5 becomes the file receiver.
            Dim KVWTyp As Integer = tools.tools.saveCastToInteger(KK(16, 0))
            rechng(i).empfaenger.Name = KK(3, 0)
            rechng(i).empfaenger.Vorname = KK(3, 0)
            rechng(i).empfaenger.Strasse = KK(7, 0)
            rechng(i).empfaenger.PLZ = KK(8, 0)
            rechng(i).empfaenger.Ort = KK(9, 0)

            sqlQuery = "SELECT *  FROM [ALGE].[dbo].[Datenannahmestellen] where lfdnr = " & Convert.ToString(KVWTyp)
            Dim DAS(,) As String = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", sqlQuery, 16)
            rechng(i).empfaenger.DateiEmpfaenger = DAS(5, 0)
            Dim Empfaenger As String = DAS(5, 0)
            rechng(i).empfaenger.Datenaustauschreferenz = sql.SQL.GetDatenaustauschreferenz(Absender_IK, Empfaenger)
            Dim pd_idx As Integer ' Nr. in der Tagesliste der zu erstellenden EDI Nachrichten
            pd_idx = 0
            ' The daily list position is always 0 here, so every entry gets the file name for
            ' position 0 of its test indicator.
            rechng(i).empfaenger.Dateiname = EDI.createPhysDateiname(rechng(i).TestindikatorTxt, pd_idx)
            Dim id As Integer
            id = RezeptID
            rechng(i).Belegnummer = CStr(id)
            ' The next voucher ID is set to the prescription ID plus one.
            sql.SQL.SetBelegID(id + 1)
            ' All processing flags start false, so ShowRezepte shows empty status cells for
            ' freshly loaded entries.
            rechng(i).verarbeitung.DTAgespeichert = False
            rechng(i).verarbeitung.DTAsigned = False
            rechng(i).verarbeitung.DTAencrypted = False
            rechng(i).verarbeitung.DTAsent = False
            ' This key joins file receiver, insurer IK and cost bearer IK with underscores;
            ' entries sharing all three belong to the same receiver group in createReceiverList
            ' and getRgIndexForReceiver.
            rechng(i).empfaenger.IK_DS_Kasse_Kostentraeger = rechng(i).empfaenger.DateiEmpfaenger & "_" & rechng(i).IK_Krankenkasse & "_" & rechng(i).IK_Kostentraeger

        Next
        Return RezAnzahl
    End Function
End Module
''' <summary>
''' Supplies the code values written into each invoice entry; some are constants, the others are
''' read from fixed columns of the prescription, patient or doctor rows.
''' </summary>
Public Module segment

    Public Function getLeistungsbereich() As String
        Return "B"
    End Function

    Public Function getVerarbeitungskennzeichen() As String
        Return "01"
    End Function
    Public Function getRechnungsart() As String
        Return "1"
    End Function
    ''' <summary>
    ''' Takes the first five characters of patient column 10 and pads missing positions with "0".
    ''' For example, "1" gives "10000", "12345678" gives "12345", and an empty string gives "00000".
    ''' </summary>
    Public Function getVersichertenstatus(patient() As String) As String

        Dim R(4) As Char
        R(0) = "0"
        R(1) = "0"
        R(2) = "0"
        R(3) = "0"
        R(4) = "0"
        Dim c As Char() = patient(10).ToCharArray

        For i As Integer = 0 To c.Length - 1
            R(i) = c(i)
            If i = 4 Then
                Exit For
            End If
        Next

        Return New String(R)
    End Function
    Public Function getVersorgungsform() As String
        Return ""
    End Function
    Public Function getZuzahlungskennzeichen(verordnung() As String) As String

        Return "3"
    End Function

    ''' <summary>
    ''' If column 22 converts to True the result is "10"; otherwise "Erstverordnung" in column 14
    ''' gives "01" and any other text "02".
    ''' </summary>
    Public Function getVerordnungsart(verordnung() As String) As String

        Dim ret As String

        If tools.tools.saveCastToBoolean(verordnung(22)) Then
            ret = "10"
        Else
            Select Case verordnung(14)
                Case "Erstverordnung"
                    ret = "01"
                Case Else
                    ret = "02"
            End Select
        End If
        Return ret
    End Function
    ''' <summary>
    ''' A missing doctor row gives an empty string; a "1" in column 13 gives "1", anything else an
    ''' empty string.
    ''' </summary>
    Public Function getVerordnungsbesonderheiten(arzt() As String) As String
        If arzt Is Nothing Then Return ""
        Select Case arzt(13)
            Case "1"
                Return "1"
            Case Else
                Return ""
        End Select

    End Function
    ''' <summary>
    ''' A "1" in column 25 gives "2", otherwise an empty string. No return type is declared, so the
    ''' result is an Object holding a string.
    ''' </summary>
    Public Function getUnfallkennzeichen(verordnung() As String)

        Select Case verordnung(25)
            Case "1"
                Return "2"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' A "1" in column 26 gives "6", otherwise an empty string; the result is likewise an Object.
    ''' </summary>
    Public Function getBVG(verordnung() As String)
        Select Case verordnung(26)
            Case "1"
                Return "6"
            Case Else
                Return ""
        End Select
    End Function
End Module
''' <summary>
''' Sends e-mails with two file attachments through an SMTP server whose login, host, port and
''' sender address come from the user's profile row. Callers should check isValid after construction
''' before calling send.
''' </summary>
Class smtp

    Private Msg As MailMessage
    Private myCredentials As NetworkCredential
    Private mySmtpsvr As SmtpClient

    Private _from, _IK As String
    Public isValid As Boolean

    ''' <summary>
    ''' Reads row 0 of the user's profile: columns 2 and 3 are the login, 4 and 5 host and port, and
    ''' 6 the sender address. When any of columns 2 to 5 is Nothing, isValid stays False and the
    ''' client is left unconfigured.
    ''' </summary>
    Public Sub New(userId As Integer)

        Me.Msg = New MailMessage
        Me.myCredentials = New NetworkCredential
        Me.mySmtpsvr = New SmtpClient

        Dim sqlQuery As String = "SELECT * FROM [ALGE].[dbo].[smtpProfile] where User_IDX = " & userId.ToString
        Dim data() As String = sql.SQL.getDatensatz(sql.SQL.runSelectMultiColSql("ERGO_32", sqlQuery, 7), 0)
        If data(2) Is Nothing Or data(3) Is Nothing Or data(4) Is Nothing Or data(5) Is Nothing Then
            isValid = False
            Exit Sub
        End If

        myCredentials.UserName = data(2)
        myCredentials.Password = data(3)
        mySmtpsvr.Host = data(4)
        mySmtpsvr.Port = data(5)
        mySmtpsvr.UseDefaultCredentials = False
        mySmtpsvr.Credentials = myCredentials
        _from = data(6)
        ' The user's IK is used both as the sender's display name and as the mail subject.
        _IK = sql.user.LoadIKForUser(userId)

        isValid = True

    End Sub

    Public Sub init()

    End Sub

    ''' <summary>
    ''' Sends the body and the two files f1 and f2 to one address and returns 1 on success. On any
    ''' failure while building or sending, it shows the error in a message box and returns 0.
    ''' </summary>
    Public Function send(an As String, body As String, f1 As String, f2 As String) As Integer

        ' Each call builds a new message, so recipients and attachments of earlier calls are not
        ' carried over.
        Me.Msg = New MailMessage
        Me.Msg.IsBodyHtml = False

        Try
            Me.Msg.From = New MailAddress(Me._from, _IK)
            Me.Msg.To.Add(an)
            Me.Msg.Subject = _IK
            Me.Msg.Body = body
            Dim atch01 As New Attachment(f1, "application/octet-stream")

            Dim datetimeinfo01 As System.Net.Mime.ContentDisposition = atch01.ContentDisposition

            ' The attachment carries the file's creation, last write and last access times from
            ' the local file system.
            datetimeinfo01.CreationDate = System.IO.File.GetCreationTime(f1)

            datetimeinfo01.ModificationDate = System.IO.File.GetLastWriteTime(f1)

            datetimeinfo01.ReadDate = System.IO.File.GetLastAccessTime(f1)

            Me.Msg.Attachments.Add(atch01)

            Dim atch02 As New Attachment(f2, "application/octet-stream")

            Dim datetimeinfo02 As System.Net.Mime.ContentDisposition = atch02.ContentDisposition

            datetimeinfo02.CreationDate = System.IO.File.GetCreationTime(f2)

            datetimeinfo02.ModificationDate = System.IO.File.GetLastWriteTime(f2)

            datetimeinfo02.ReadDate = System.IO.File.GetLastAccessTime(f2)

            Me.Msg.Attachments.Add(atch02)


            Me.mySmtpsvr.Send(Me.Msg)
        Catch ex As Exception
            MsgBox(Err.Number & ex.Message() & ex.StackTrace.ToString())
            Return 0
        Finally
            ' Runs on success and failure alike; disposing the message also releases its
            ' attachments and the files they hold open.
            Me.Msg.Dispose()
        End Try
        Return 1

    End Function

End Class
