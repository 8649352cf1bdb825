' Builds private invoices for therapy treatments from database rows and lists them in a grid on
' the main form. InitModul must run first, because LoadRezepteFrei reads the sender, tax, month
' and test settings from that form and ShowRezepte writes rows into its grid. LoadRezepteFrei
' fills the shared array rechng with one invoice per released, unbilled treatment. It joins
' patient, doctor, sender, discount, service and appointment data, and computes net and gross
' sums. The helpers group that array by patient number, and MarkRezeptAsAbgerechnet flags a billed
' treatment so the next load skips it. A second module turns three version counters into a dotted
' string.
Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports sql.SQL
Imports sql.user
Imports Einzel302.EDI
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar

Module multiPrivat

    ''' <summary>
    ''' Sender IK held by the module; createLogdateiname takes a parameter of the same name, which
    ''' hides this field inside that function.
    ''' </summary>
    Private Sender_IK As String = "765432100"

    ''' <summary>
    ''' Shared invoice list with one element per treatment. LoadRezepteFrei rebuilds it, and
    ''' ShowRezepte, getRgIndexForReceiver and createReceiverList read it.
    ''' </summary>
    Public rechng() As PrivRechng
    Public indexes() As Integer
    Private rechngPDF() As String

    Public DTA_Path As String = " "
    ''' <summary>
    ''' Set by InitModul and Nothing until then, so the routines that read it fail if they are
    ''' called first.
    ''' </summary>
    Private FormMain As FormPrivatRechnung

    Public Sub InitModul(ByVal startform As FormPrivatRechnung)
        FormMain = startform
    End Sub
    ''' <summary>
    ''' Builds a log file name from "SL", the third to eighth characters of the IK, "S" and the
    ''' two-digit month. For IK "123456789" and month 3 the result is "SL345678S03". The IK needs at
    ''' least eight characters. A month above 99 gives three digits, of which only the first two are
    ''' used.
    ''' </summary>
    Function createLogdateiname(ByVal Sender_IK As String, ByVal abrMonat As Integer) As String

        Dim Werte() As Char
        Dim myMonth() As Char

        'Setzen des Dateinamens
        myMonth = abrMonat.ToString("D2").ToCharArray()
        Werte = Sender_IK.ToCharArray

        createLogdateiname = "SL" & Werte(2) & Werte(3) & Werte(4) & Werte(5) & Werte(6) & Werte(7) & "S" & myMonth(0) & myMonth(1)

    End Function
    ''' <summary>
    ''' Sets the abgerechnet flag of one treatment row, found by its IDX. LoadRezepteFrei only
    ''' selects rows with abgerechnet = 0, so a marked treatment no longer appears there.
    ''' </summary>
    Public Sub MarkRezeptAsAbgerechnet(ByVal idx As Integer)


        Dim mySql As String
        mySql = "UPDATE [ALGE].[dbo].[Behandlungen_ERGO_64] SET abgerechnet = 1 WHERE IDX = " & CStr(idx)
        sql.SQL.runUpdateAtomicSql("BEHANDLUNG_64", mySql)


    End Sub
    ''' <summary>
    ''' Adds one grid row per element of rechng, in array order, and reinitialises the form panel
    ''' before and after each row.
    ''' </summary>
    Public Sub ShowRezepte()

        Dim myCount As Integer
        Dim myPrim As GridPanel
        Dim myRow As GridRow
        Dim myPat As String
        Dim myArzt As String

        Dim mySigned As String
        Dim myVerschl As String
        Dim mySent As String
        Dim myGespeic As String

        For myCount = 0 To rechng.Length - 1
            FormMain.ReInitPanel()
            myPrim = FormMain.SuperGridControl1.PrimaryGrid
            myPat = "          Patient: " & rechng(myCount).Vorname & " " & rechng(myCount).Name & ", " & rechng(myCount).PLZ & ", " & rechng(myCount).Ort & ", " & rechng(myCount).Strasse
            myArzt = "          Arzt: " & rechng(myCount).verordnung.Arztnummer & ", " & rechng(myCount).verordnung.ArztTitel & " " & rechng(myCount).verordnung.AzrtVorname & " " & rechng(myCount).verordnung.ArztName

            ' An empty recipient address is overwritten in rechng itself with the placeholder
            ' "__Sammelrechnung__", so the change outlives the display.
            If rechng(myCount).empfaenger.EMail = "" Then
                rechng(myCount).empfaenger.EMail = "__Sammelrechnung__"
            End If

            ' Each processing flag becomes a status word when it is set and an empty cell
            ' otherwise.
            If rechng(myCount).verarbeitung.DTAgespeichert = True Then
                myGespeic = "gespeichert"
            Else
                myGespeic = ""
            End If



            If rechng(myCount).verarbeitung.DTAsigned = True Then
                mySigned = "signiert"
            Else
                mySigned = ""
            End If

            If rechng(myCount).verarbeitung.DTAencrypted = True Then
                myVerschl = "verschlüsselt"
            Else
                myVerschl = ""
            End If

            If rechng(myCount).verarbeitung.DTAsent = True Then
                mySent = "gesendet"
            Else
                mySent = ""
            End If



            ' The argument order decides the column each value lands in: sender, receiver,
            ' prescription number, names, exchange reference, file name, receipt number, the fixed
            ' text "Drucken", e-mail, the patient and doctor summaries, the four status words and
            ' the invoice number.
            myRow = New GridRow(rechng(myCount).empfaenger.DateiSender, rechng(myCount).empfaenger.DateiEmpfaenger, rechng(myCount).Rezept_Nr, rechng(myCount).Name, rechng(myCount).Vorname,
                          rechng(myCount).empfaenger.Datenaustauschreferenz, rechng(myCount).empfaenger.Dateiname, rechng(myCount).Belegnummer, "Drucken", rechng(myCount).empfaenger.EMail,
                           myPat, myArzt, myGespeic, mySigned, myVerschl, mySent, rechng(myCount).Rechng_Nr)
            myPrim.Rows.Add(myRow)
            FormMain.ReInitPanel()
        Next


    End Sub
    ''' <summary>
    ''' Returns the positions in rechng whose Patient_Nr equals receiver, in ascending order. With
    ''' no match the result is an empty array, since myResult starts with upper bound -1. For
    ''' patient numbers 5, 7, 5 and receiver 5 it returns {0, 2}.
    ''' </summary>
    Public Function getRgIndexForReceiver(ByVal receiver As String) As Integer()

        Dim myResult(-1) As Integer
        Dim myCount As Integer
        Dim myMax As Integer
        Dim myRes As Integer

        myRes = 0
        myMax = rechng.Length
        For myCount = 0 To myMax - 1
            If rechng(myCount).Patient_Nr = receiver Then
                ' The array grows by one slot per match, and ReDim Preserve copies it each time.
                ReDim Preserve myResult(myRes)
                myResult(myRes) = myCount
                myRes = myRes + 1
            End If
        Next

        Return myResult

    End Function
    ''' <summary>
    ''' Linear search for an exact string match; an empty list gives False.
    ''' </summary>
    Private Function isInList(ByVal receiver As String, ByVal list() As String) As Boolean

        Dim myCount As Integer

        isInList = False
        For myCount = 0 To list.Length - 1
            If receiver = list(myCount) Then
                isInList = True
                Exit Function
            End If
        Next
        isInList = False

    End Function


    ''' <summary>
    ''' Collects the distinct Patient_Nr values of rechng in order of first appearance, so 5, 7, 5,
    ''' 9 gives {5, 7, 9}. Element 0 seeds the list, so rechng must hold at least one invoice. Each
    ''' later candidate is checked with isInList against every value found so far.
    ''' </summary>
    Public Function createReceiverList() As String()

        Dim myResult() As String
        Dim myCountPrivate As Integer
        Dim myMax As Integer
        Dim myCount As Integer

        myCount = 0
        myMax = rechng.Length

        ReDim myResult(0)
        myResult(0) = rechng(0).Patient_Nr

        myCountPrivate = 1
        For myCount = 1 To myMax - 1
            If isInList(rechng(myCount).Patient_Nr, myResult) = False Then
                ReDim Preserve myResult(myCountPrivate)
                myResult(myCountPrivate) = rechng(myCount).Patient_Nr
                myCountPrivate = myCountPrivate + 1
            End If
        Next

        Return myResult

    End Function


    ''' <summary>
    ''' Loads each treatment that is released, unbilled, not self-paid, of HMV type 3 or 4 and owned
    ''' by the given user. It rebuilds rechng with one invoice per treatment and returns their
    ''' count. If the user has no usable ID, it shows a warning and returns 0 without touching
    ''' rechng.
    ''' </summary>
    Public Function LoadRezepteFrei(ByVal userName As String) As Integer

        Dim userID As String
        Dim mySql As String
        Dim myResult(,) As String
        Dim myAnlz As Integer
        Dim myIndex As Integer
        Dim myIndexPatient As Integer
        Dim myIndexHist As Integer
        Dim myCount As Integer
        Dim myIdx As Integer
        Dim myDatensatz() As String
        Dim myResultLeistung(,) As String
        Dim myAnlzLeistung As Integer
        Dim myDatensatzLeistung() As String
        Dim myDatensatzArzt() As String
        Dim TheresHAusbesuchPauschal As Integer
        Dim Anzahl As Integer

        Dim mySender As String
        Dim sSkonto() As tools.skonto.sSkonto

        Dim myUserName(,) As String
        Dim myPatientResult(,) As String
        Dim myPatientDaten() As String
        Dim myArztDaten(,) As String

        Dim myCountLeist As Integer

        userID = sql.user.LoadIDForUser(userName)
        ' "", " " and "0" count as an unknown owner, just like Nothing.
        If userID = "" Or userID = " " Or userID = "0" Or userID Is Nothing Then
            DevComponents.DotNetBar.MessageBoxEx.Show("Eigentümer ist nicht bekannt!", "Hinweis", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return 0
        End If

        mySql = "SELECT * FROM [ALGE].[dbo].[Behandlungen_ERGO_64] where freigegeben = 1 and abgerechnet = 0 and selbstzahler = 0 and (HMVTyp = '3' or HMVTyp = '4') and Eigentuemer = " & userID
        ReDim myResult(0, 0)
        ' The result is addressed as (column, row), as the indexing further down shows; 34 is the
        ' column count requested.
        myResult = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", mySql, 34)

        ' When the count reports one row, the value returned by checkSingleDataset becomes the
        ' final count.
        myAnlz = sql.SQL.getAnzahlDatensaetze(myResult)
        If myAnlz = 1 Then
            myAnlz = sql.SQL.checkSingleDataset(myResult)
        End If

        mySender = FormMain.TextBoxXAbsenderIK.Text

        ' Discards earlier invoices. With a count of 0 this gives an empty array and the loop does
        ' not run.
        ReDim rechng(myAnlz - 1)
        For myIndex = 0 To myAnlz - 1
            myDatensatz = getDatensatz(myResult, myIndex)

            ' Column 0 is the treatment IDX, column 1 the patient record number and column 2 the
            ' doctor record number, used in the lookups below.
            myIndexHist = CInt(myDatensatz(2))
            myIndexPatient = CInt(myDatensatz(1))
            myIdx = CInt(myDatensatz(0)) 'IDX für die Behandlung

            ' 25.09.2015 Verordnung_IDX
            rechng(myIndex).verordnung.Verordnung_IDX = myIdx
            rechng(myIndex).verordnung.Behandlungsbegin = myDatensatz(23)

            rechng(myIndex).verordnung.Hausbesuch = tools.tools.saveCastToBoolean(myDatensatz(12))
            rechng(myIndex).verordnung.Therapiebericht = tools.tools.saveCastToBoolean(myDatensatz(6))

            ' The sender user is found by the digits of the sender IK box alone, so spaces or
            ' separators typed there do not matter. The same query runs again for every treatment.
            mySql = "SELECT [BerName1],[Vorname],[Telefon],[Firmenname1],[lfdnr],[Strasse],[PLZ],[Ort] FROM [ALGE].[dbo].[Benutzer] where BerIK = " & New String(mySender.Where(Function(c) Char.IsDigit(c)).ToArray())
            myUserName = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", mySql, 8)

            mySql = "SELECT * FROM [ALGE].[dbo].[Patienten] WHERE Satz_Nr = " & CStr(myIndexPatient)
            myPatientResult = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", mySql, 37)

            mySql = "SELECT *  FROM [ALGE].[dbo].[Aerzteverzeichnis] where satzzaehler =" & CStr(myIndexHist)
            myArztDaten = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", mySql, 14)
            If sql.SQL.getAnzahlDatensaetze(myArztDaten) > 0 Then
                myDatensatzArzt = sql.SQL.getDatensatz(myArztDaten, 0)
            Else
                myDatensatzArzt = Nothing
            End If

            myPatientDaten = sql.SQL.getDatensatz(myPatientResult, 0)


            ' Columns follow the SELECT list: 0 BerName1, 1 Vorname, 2 Telefon, 3 Firmenname1, 4
            ' lfdnr, 5 Strasse, 6 PLZ, 7 Ort. Only row 0 is read.
            rechng(myIndex).sender.name1 = myUserName(0, 0)
            rechng(myIndex).sender.name2 = myUserName(1, 0)
            rechng(myIndex).sender.name3 = myUserName(2, 0)
            rechng(myIndex).sender.name4 = myUserName(3, 0)
            rechng(myIndex).sender.strasse = myUserName(5, 0)
            rechng(myIndex).sender.plz = myUserName(6, 0)
            rechng(myIndex).sender.ort = myUserName(7, 0)

            ' lfdnr of the sender row serves as the user number for the discount lookup and,
            ' further down, as sender.userID.
            sSkonto = sql.user.getSkontoForUser(CInt(myUserName(4, 0)))

            ' Discount tiers are copied one by one; when none come back, skonto is left as it is.
            If Not sSkonto Is Nothing Then
                ReDim rechng(myIndex).skonto(sSkonto.Length - 1)
                For myCount = 0 To sSkonto.Length - 1
                    rechng(myIndex).skonto(myCount).tage = sSkonto(myCount).tage
                    rechng(myIndex).skonto(myCount).wert = sSkonto(myCount).wert
                Next

            End If

            rechng(myIndex).sender.userID = tools.tools.saveCastToInteger(myUserName(4, 0))

            rechng(myIndex).Steuernummer = FormMain.TextBoxXSteuernummer.Text
            rechng(myIndex).Steuerindikator = FormMain.ComboBoxExUmsatzsteuer.SelectedItem.Value
            rechng(myIndex).Patient_Nr = (myIndexPatient)
            rechng(myIndex).Rezept_Nr = CInt(myDatensatz(0))


            rechng(myIndex).empfaenger.DateiSender = FormMain.TextBoxXAbsenderIK.Text
            rechng(myIndex).Rechnungsdatum = DateTime.Today
            rechng(myIndex).Abrechnungsmonat = CInt(tools.tools.saveCastToInteger(FormMain.ComboBoxExAbrechnungsmonat.SelectedItem.Value))
            rechng(myIndex).Testindikator = FormMain.ComboBoxExTestindikator.SelectedItem.Value
            ' Test indicator "0" gives "T", and "1" and "2" give "E". Any other value leaves
            ' TestindikatorTxt unset, and createPhysDateiname later receives it unset.
            Select Case rechng(myIndex).Testindikator
                Case "0"
                    rechng(myIndex).TestindikatorTxt = "T"
                Case "1"
                    rechng(myIndex).TestindikatorTxt = "E"
                Case "2"
                    rechng(myIndex).TestindikatorTxt = "E"
            End Select
            rechng(myIndex).Rechng_Datum = CDate(rechng(myIndex).Rechnungsdatum)


            rechng(myIndex).Leistungsbereich = segment.getLeistungsbereich()
            rechng(myIndex).Verarbeitungskennzeichen = segment.getVerarbeitungskennzeichen()
            rechng(myIndex).Sammelrechnungsnummer = "001"
            rechng(myIndex).Einzelrechnungsnummer = "001"
            rechng(myIndex).Rechnungsart = segment.getRechnungsart()
            rechng(myIndex).Versichertenstatus = segment.getVersichertenstatus(myPatientDaten)
            rechng(myIndex).Versorgungsform = segment.getVersorgungsform()

            rechng(myIndex).verordnung.Zuzahlungskennzeichen = segment.getZuzahlungskennzeichen(myDatensatz)
            rechng(myIndex).verordnung.Verordnungsart = segment.getVerordnungsart(myDatensatz)
            rechng(myIndex).verordnung.Verordnungsbesonderheiten = segment.getVerordnungsbesonderheiten(myDatensatzArzt)
            rechng(myIndex).verordnung.Unfallkennzeichen = segment.getUnfallkennzeichen(myDatensatz)
            rechng(myIndex).verordnung.Kennzeichen_BVG = segment.getBVG(myDatensatz)
            rechng(myIndex).verordnung.HMVType = myDatensatz(27)


            ' Patient columns: 2 surname, 3 first name, 4 birth date, 5 street, 6 postcode, 7
            ' town, 12 and 25 the insurer IKs, 14 insurance number, 31 salutation.
            rechng(myIndex).Anrede = myPatientDaten(31)
            rechng(myIndex).Name = myPatientDaten(2)
            rechng(myIndex).Vorname = myPatientDaten(3)
            rechng(myIndex).Strasse = myPatientDaten(5)
            rechng(myIndex).PLZ = myPatientDaten(6)
            rechng(myIndex).Ort = myPatientDaten(7)
            rechng(myIndex).Versichertennummer = myPatientDaten(14)
            rechng(myIndex).IK_Krankenkasse = myPatientDaten(12)
            rechng(myIndex).IK_Kostentraeger = myPatientDaten(25)
            rechng(myIndex).Geburtsdatum = CDate(myPatientDaten(4))

            'Heilmittel ermitteln
            mySql = " SELECT *  FROM [ALGE].[dbo].[Heilmittel] WHERE Behandlung_IDX = " & CStr(rechng(myIndex).Rezept_Nr)
            ' Services are addressed as (column, row): 2 count, 3 code, 4 text, 5 unit price, 6
            ' total price, 8 type.
            myResultLeistung = sql.SQL.runSelectMultiColSql("BEHANDLUNG_64", mySql, 9)

            myAnlzLeistung = sql.SQL.getAnzahlDatensaetze(myResultLeistung)

            ' A positive house-visit count in column 11 reserves one extra service slot after the
            ' database services, at index myAnlzLeistung. With 3 services and house visits,
            ' leistung runs from 0 to 3 and slot 3 holds the mileage.
            TheresHAusbesuchPauschal = tools.tools.saveCastToInteger(myDatensatz(11))

            If TheresHAusbesuchPauschal > 0 Then
                ReDim Preserve rechng(myIndex).leistung(myAnlzLeistung + 1 - 1)
            Else
                ReDim Preserve rechng(myIndex).leistung(myAnlzLeistung - 1)


            End If

            ' Every service receives the same list of appointment dates for the treatment.
            myDatensatzLeistung = sql.SQL.LoadTermine(rechng(myIndex).Rezept_Nr)
            Anzahl = myDatensatzLeistung.Length

            Dim ges_pauschZuzahlung As Double = 0.0
            Dim ges_prozZuzahlung As Double = 0.0
            Dim ges_Brutto As Double = 0.0
            Dim myGesAnteil As Double = 0.0
            Dim myGesZuzahlung As Double = 0.0

            ' For each service, ges_Brutto adds up the total prices. Netto is the rounded total
            ' price minus the rounded co-payment, and the co-payment here is always 0.
            For myIdx = 0 To myAnlzLeistung - 1
                myGesAnteil = 0.0
                myGesZuzahlung = 0.0
                rechng(myIndex).leistung(myIdx).NamePatient = myPatientDaten(2) & "," & myPatientDaten(3)
                rechng(myIndex).leistung(myIdx).Anzahl = CInt(myResultLeistung(2, myIdx))
                rechng(myIndex).leistung(myIdx).Leistung = myResultLeistung(3, myIdx)
                rechng(myIndex).leistung(myIdx).Beschreibung = myResultLeistung(4, myIdx)
                rechng(myIndex).leistung(myIdx).EPreis = CDbl(myResultLeistung(5, myIdx))
                rechng(myIndex).leistung(myIdx).GPreis = CDbl(myResultLeistung(6, myIdx))
                myGesAnteil = rechng(myIndex).leistung(myIdx).GPreis
                ges_Brutto += myGesAnteil
                rechng(myIndex).leistung(myIdx).Km = 0
                rechng(myIndex).leistung(myIdx).Typ = tools.tools.saveCastToInteger(myResultLeistung(8, myIdx))
                rechng(myIndex).leistung(myIdx).isHausbesuchPauschal = False

                ReDim rechng(myIndex).leistung(myIdx).BehaDatum(Anzahl - 1)
                ReDim rechng(myIndex).leistung(myIdx).Zuzahlung(Anzahl - 1)

                For myCountLeist = 0 To Anzahl - 1
                    Try
                        ' Dates that CDate cannot parse become 01.01.1970, so one bad appointment
                        ' does not stop the load.
                        rechng(myIndex).leistung(myIdx).BehaDatum(myCountLeist) = CDate(myDatensatzLeistung(myCountLeist))
                    Catch ex As Exception
                        ' CDate fehlgeschlagen, daher Standardwert einsetzen.
                        rechng(myIndex).leistung(myIdx).BehaDatum(myCountLeist) = CDate("01.01.1970")
                    End Try
                    rechng(myIndex).leistung(myIdx).Zuzahlung(myCountLeist) = 0.0
                    myGesZuzahlung += rechng(myIndex).leistung(myIdx).Zuzahlung(myCountLeist)
                Next
                rechng(myIndex).leistung(myIdx).gesZuzahlung = myGesZuzahlung
                rechng(myIndex).leistung(myIdx).Netto = sql.zuzahlung.RoundCorrect(myGesAnteil, 2) - sql.zuzahlung.RoundCorrect(myGesZuzahlung, 2)
            Next myIdx
            rechng(myIndex).summen.Ges_Netto = sql.zuzahlung.RoundCorrect(ges_Brutto, 2)
            ' A tax indicator of a single space adds 19 percent, so 100.00 becomes 119.00. This
            ' gross is provisional: it is computed again below once mileage has been added to
            ' ges_Brutto.
            If rechng(myIndex).Steuerindikator = " " Then
                Dim brutto As Double = sql.zuzahlung.RoundCorrect(ges_Brutto, 2) * 1.19
                rechng(myIndex).summen.Ges_Brutto = sql.zuzahlung.RoundCorrect(brutto, 2)
            Else
                rechng(myIndex).summen.Ges_Brutto = sql.zuzahlung.RoundCorrect(ges_Brutto, 2)
            End If

            rechng(myIndex).gesNetto = rechng(myIndex).gesBrutto - rechng(myIndex).gesZuzahlg

            myGesAnteil = 0.0
            myGesZuzahlung = 0.0
            rechng(myIndex).verordnung.HausbesuchPauschal = myDatensatz(18)
            rechng(myIndex).verordnung.HausbesuchPauschalMenge = tools.tools.saveCastToInteger(myDatensatz(11))
            rechng(myIndex).verordnung.HausbesuchPauschalKm = tools.tools.saveCastToInteger(myDatensatz(13))

            ' Mileage entry: kmGesamt is the number of visits times the kilometres, so 4 visits of
            ' 5 km give 20, and GPreis is kmPauschale times that figure.
            If TheresHAusbesuchPauschal > 0 Then

                rechng(myIndex).leistung(myAnlzLeistung).isHausbesuchPauschal = True
                ReDim rechng(myIndex).leistung(myAnlzLeistung).BehaDatum(Anzahl - 1)
                ReDim rechng(myIndex).leistung(myAnlzLeistung).Zuzahlung(Anzahl - 1)
                For myCountLeist = 0 To Anzahl - 1
                    ' Every date slot of the mileage entry gets the first appointment date, so
                    ' this loop needs at least one appointment whenever Anzahl is above 0.
                    rechng(myIndex).leistung(myAnlzLeistung).BehaDatum(myCountLeist) = CDate(myDatensatzLeistung(0))
                    rechng(myIndex).leistung(myAnlzLeistung).Zuzahlung(myCountLeist) = 0.0
                Next
                rechng(myIndex).leistung(myAnlzLeistung).gesZuzahlung = 0.0
                rechng(myIndex).leistung(myAnlzLeistung).kmGesamt = rechng(myIndex).verordnung.HausbesuchPauschalMenge * rechng(myIndex).verordnung.HausbesuchPauschalKm

                rechng(myIndex).leistung(myAnlzLeistung).Leistung = myDatensatz(18)
                rechng(myIndex).leistung(myAnlzLeistung).Km = tools.tools.saveCastToInteger(myDatensatz(13))
                rechng(myIndex).leistung(myAnlzLeistung).EPreis = sql.zuzahlung.kmPauschale
                rechng(myIndex).leistung(myAnlzLeistung).GPreis = sql.zuzahlung.kmPauschale * rechng(myIndex).leistung(myAnlzLeistung).kmGesamt
                rechng(myIndex).leistung(myAnlzLeistung).Typ = 5
                rechng(myIndex).leistung(myAnlzLeistung).Netto = rechng(myIndex).leistung(myAnlzLeistung).GPreis - rechng(myIndex).leistung(myAnlzLeistung).gesZuzahlung
                myGesAnteil = myGesAnteil + rechng(myIndex).leistung(myAnlzLeistung).GPreis
                ' The mileage amount goes into ges_Brutto here, before the VAT step below, so it
                ' is taxed together with the services and counted in the net sum.
                ges_Brutto = ges_Brutto + myGesAnteil
                rechng(myIndex).summen.Ges_Netto = sql.zuzahlung.RoundCorrect(ges_Brutto, 2)
                myGesZuzahlung = myGesZuzahlung + rechng(myIndex).leistung(myAnlzLeistung).gesZuzahlung
                ges_prozZuzahlung = ges_prozZuzahlung + sql.zuzahlung.RoundCorrect(myGesZuzahlung, 2)
                rechng(myIndex).leistung(myAnlzLeistung).gesZuzahlung = myGesZuzahlung
                ' Netto ends as the full mileage price, since myGesAnteil was reset to 0 before
                ' this block and the co-payment is 0.
                rechng(myIndex).leistung(myAnlzLeistung).Netto = myGesAnteil

            End If

            rechng(myIndex).summen.Ges_prozZuzahlung = sql.zuzahlung.RoundCorrect(ges_prozZuzahlung, 2)


            ' Rezeptgebuehr is not assigned in this method, so both sums take whatever that field
            ' already holds.
            rechng(myIndex).summen.Ges_gesZuzahlung = rechng(myIndex).summen.Ges_prozZuzahlung + rechng(myIndex).verordnung.Rezeptgebuehr
            '20141111
            rechng(myIndex).summen.Ges_pauschZuzahlung = rechng(myIndex).verordnung.Rezeptgebuehr
            ' Final gross: with the single-space indicator, 19 percent is added to ges_Brutto
            ' (services plus mileage) and the result is rounded. Services of 100.00 and mileage of
            ' 6.00 thus give 126.14. Otherwise ges_Brutto is stored unrounded.
            If rechng(myIndex).Steuerindikator = " " Then

                Dim brutto As Double = ges_Brutto * 1.19
                rechng(myIndex).summen.Ges_Brutto = sql.zuzahlung.RoundCorrect(brutto, 2)
            Else
                rechng(myIndex).summen.Ges_Brutto = ges_Brutto
            End If

            'Arzt, falls Arzt nicht angegeben ""
            If Not myDatensatzArzt Is Nothing Then
                rechng(myIndex).verordnung.Arztnummer = myDatensatzArzt(4)
                rechng(myIndex).verordnung.Betriebsstaettennummer = myDatensatzArzt(12)
                rechng(myIndex).verordnung.ArztTitel = myDatensatzArzt(0) & " " & myDatensatzArzt(1)
                rechng(myIndex).verordnung.AzrtVorname = myDatensatzArzt(3)
                rechng(myIndex).verordnung.ArztName = myDatensatzArzt(2)
            Else
                rechng(myIndex).verordnung.Arztnummer = ""
                rechng(myIndex).verordnung.Betriebsstaettennummer = ""
                rechng(myIndex).verordnung.ArztTitel = ""
                rechng(myIndex).verordnung.AzrtVorname = ""
                rechng(myIndex).verordnung.ArztName = ""
            End If

            rechng(myIndex).verordnung.Verordnungsdatum = myDatensatz(3)
            rechng(myIndex).verordnung.Indikationsschlüssel = myDatensatz(8) 'Indikation
            rechng(myIndex).verordnung.Diagnoseschluessel = myDatensatz(9)
            rechng(myIndex).verordnung.Diagnosetext = myDatensatz(10)

            rechng(myIndex).empfaenger.EMail = "__Sammelrechnung__"
            ' Column 16 holding the text "True" switches the recipient to the alternative address
            ' in columns 18 to 22. Any other value uses the patient's own address.
            If myPatientDaten(16) = "True" Then
                rechng(myIndex).empfaenger.Name = myPatientDaten(18)
                rechng(myIndex).empfaenger.Vorname = myPatientDaten(19)
                rechng(myIndex).empfaenger.Strasse = myPatientDaten(20)
                rechng(myIndex).empfaenger.PLZ = myPatientDaten(21)
                rechng(myIndex).empfaenger.Ort = myPatientDaten(22)
            Else
                rechng(myIndex).empfaenger.Name = myPatientDaten(2)
                rechng(myIndex).empfaenger.Vorname = myPatientDaten(3)
                rechng(myIndex).empfaenger.Strasse = myPatientDaten(5)
                rechng(myIndex).empfaenger.PLZ = myPatientDaten(6)
                rechng(myIndex).empfaenger.Ort = myPatientDaten(7)
            End If

            ' Each invoice is set for paper delivery with reference 0 and receipt number 0. All
            ' four processing flags start cleared, which ShowRezepte shows as empty status cells.
            rechng(myIndex).empfaenger.DateiEmpfaenger = "Papier"
            rechng(myIndex).empfaenger.Datenaustauschreferenz = CStr(0)

            myCount = 0
            rechng(myIndex).empfaenger.Dateiname = Einzel302.EDI.createPhysDateiname(rechng(myIndex).TestindikatorTxt, myCount)
            rechng(myIndex).Belegnummer = CStr(0)

            rechng(myIndex).verarbeitung.DTAgespeichert = False
            rechng(myIndex).verarbeitung.DTAsigned = False
            rechng(myIndex).verarbeitung.DTAencrypted = False
            rechng(myIndex).verarbeitung.DTAsent = False
            'Kunden- Name
            rechng(myIndex).empfaenger.IK_DS_Kasse_Kostentraeger = rechng(myIndex).empfaenger.Name & "_" & rechng(myIndex).empfaenger.Vorname

        Next myIndex

        Return myAnlz

    End Function

End Module
Public Module version

    Public mayor As Integer = 1
    Public minor As Integer = 0
    Public buildset As Integer = 0

    ''' <summary>
    ''' Joins the three counters with dots, giving "1.0.0" with the current values.
    ''' </summary>
    Public Function getVersion() As String


        getVersion = mayor.ToString & "." & minor.ToString & "." & buildset.ToString


    End Function


End Module
