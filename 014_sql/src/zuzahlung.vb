''' <summary>
''' Computes the Zuzahlung for a whole Verordnung or for one appointment. For each Heilmittel,
''' prozentsatz times the unit price is rounded to cents and charged per appointment or per unit; a
''' flat 10 is added per Verordnung unless it is exempt. getBerechnungsdOptionenFuerLeistung reads
''' each Leistung's Wertstellung and Selbstbeteiligung flag from Verguetungssaetze_Neu, and the
''' Wertstellung picks how the percentage is applied. Exemption for a date goes through
''' isZuzahlungsbefreit. It uses zuzahlungTermingenau to choose between the date-exact rule (age
''' under 18, or an exemption running from befreit_ab to the end of that year) and the Verordnung's
''' stored flag.
''' </summary>
Public Module zuzahlung
    Enum ZuzahlStatus
        pflichtig = 0
        befreit = 1
        befreitJahreswechsel = 2
    End Enum
    Enum eWertstellung
        Behandlungstage = 0
        ersterBehandlungstag = 1
        Rezeptdatum = 2
    End Enum
    Private rezeptgebuehr As Double = 10.0
    ''' <summary>
    ''' This is the fraction of EPreis charged per unit. For example, EPreis 12.30 gives
    ''' RoundCorrect(1.23, 2) = 1.23 per unit.
    ''' </summary>
    Private prozentsatz As Double = 0.1
    Public kmPauschale As Double = 0.3
    Public mehrwertsteuer As Double = 0.18999999999999995

    ''' <summary>
    ''' Rounds half away from zero, where Math.Round's default rounds half to even. It takes the
    ''' absolute value, scales by 10^decimals, adds 0.5, floors, scales back and restores the sign.
    ''' Example with decimals 2: 1.125 becomes 112.5, then 113, then 1.13, and -1.125 gives -1.13.
    ''' Math.Round(1.125, 2) would give 1.12.
    ''' </summary>
    Public Function RoundCorrect(ByVal value As Double, ByVal decimals As Integer) As Double
        ' Note that the exact representation of numbers like 0.05 can cause
        ' rounding to be done in a given direction.

        'Determine the sign of the value 
        Dim s As Integer = Math.Sign(value)
        ' Work with a positive value 
        value = Math.Abs(value)
        ' Raise the value to the appropriate digit 
        value *= Math.Pow(10, decimals)
        ' Add 1/2  
        value += 0.5
        ' Get integer portion of result 
        value = Math.Floor(value)
        ' Determine the power multiplier for the original number of decimals 
        value /= Math.Pow(10, decimals)
        ' Return the correctly rounded number 
        Return s * value
    End Function

    ''' <summary>
    ''' gebDatum.AddYears(18) is the 18th birthday, so the result is already True on that day. A 29
    ''' February birth date maps to 28 February in a non-leap year.
    ''' </summary>
    Public Function aelterAls18(gebDatum As Date, today As Date) As Boolean
        ' Zuzahlung ist befreit, wenn Kind unter 18

        Dim _datum18 As Date = gebDatum.AddYears(18)
        If today < _datum18 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Fills both ByRef outputs from the Verguetungssaetze_Neu row whose Position equals the
    ''' Leistung, using two separate queries. Only the text J counts as Selbstbeteiligung. Any other
    ''' value, lowercase j included, gives False.
    ''' </summary>
    Public Sub getBerechnungsdOptionenFuerLeistung(__leistung As String,
                                                   ByRef __selbstbeteiligung As Boolean,
                                                   ByRef __wertstellung As Integer)
        ' Vorfeldoptionen aus den Preislistendaten laden:
        ' Wertstellung
        Dim sqlString As String = "SELECT [Wertstellung] FROM [DALDEMEX].[dbo].[Verguetungssaetze_Neu] where Position = '" + Replace(__leistung, "'", "''") + "'"
        Dim dbResult = runSelectAtomicSql("Minezo", sqlString)
        __wertstellung = tools.saveCastToInteger(dbResult)
        ' Selbstbeteiligung
        sqlString = "SELECT Selbstbeteiligung FROM [DALDEMEX].[dbo].[Verguetungssaetze_Neu] where Position = '" + Replace(__leistung, "'", "''") + "'"
        dbResult = runSelectAtomicSql("Minezo", sqlString)
        ' Trailing spaces are trimmed first, so "J   " still counts as J.
        If dbResult.TrimEnd(" "c) = "J" Then
            __selbstbeteiligung = True
        Else
            __selbstbeteiligung = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the date-exact rule. Anyone under 18 on Datum is exempt. Otherwise the result is
    ''' exempt only when befreit is set and Datum falls from befreitAb up to 31 December of
    ''' befreitAb's year. Example: befreitAb in March with Datum in November of that year gives
    ''' True, while January of the next year gives False. Both strings are parsed before the age
    ''' check, so if either fails Date.Parse, valid becomes False and the result is False, even for
    ''' a patient under 18.
    ''' </summary>
    Public Function isZuzahlStatusBefreitTermingenau(gebDatum As Date,
                                     befreit As Boolean,
                                     befreitAb As String,
                                     Datum As String,
                                     ByRef valid As Boolean) As Boolean
        ' <inputs>
        ' GeburtsDatum, 
        ' befreiung ja/nein (boolean)
        ' datum für das die Befreiung geprüft werden soll 
        ' <outputs>
        'zuzahlbefreit true/false
        '<Function Ergebnisse/
        ' True: befreit
        ' False: pflichtig
        '/>
        Dim todayRech As Date
        Dim todayPat As Date
        Try
            todayRech = Date.Parse(Datum)
            valid = True
        Catch ex As Exception
            valid = False
            Return False
        End Try
        Try
            todayPat = Date.Parse(befreitAb)
            valid = True
        Catch ex As Exception
            valid = False
            Return False
        End Try


        If aelterAls18(gebDatum, todayRech) Then
            If befreit Then
                If todayRech < befreitAb Then
                    Return False
                End If
                ' dxx is 31 December of the exemption's start year, so the exemption ends with
                ' that calendar year.
                Dim dxx As New Date(todayPat.Year, 12, 31)
                If todayRech > dxx Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If

        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns the Verordnung's stored flag unchanged, with no regard to dates or age.
    ''' </summary>
    Public Function isZuzahlStatusBefreitEinfach(befreit As Boolean) As Boolean
        ' <inputs>
        ' befreiung ja/nein (boolean)
        ' verordnungs zuzahlstatus ok
        ' <outputs>
        'zuzahlbefreit true/false
        '
        ' <Function
        ' True: befreit
        ' False: pflichtig
        '/>
        Return befreit

    End Function

    ''' <summary>
    ''' zuzahlungTermingenau selects the rule. valid is written only on the date-exact branch and
    ''' keeps the caller's value otherwise.
    ''' </summary>
    Public Function isZuzahlungsbefreit(gebDatum As Date,
                                     befreit As Boolean,
                                     befreitAb As String,
                                     Datum As String,
                                     befreitVerordnung As Boolean,
                                     ByRef valid As Boolean) As Boolean

        Dim _isZuzahlungsbefreit As Boolean
        If zuzahlungTermingenau Then
            _isZuzahlungsbefreit = isZuzahlStatusBefreitTermingenau(gebDatum, befreit, befreitAb, Datum, valid)
        Else
            _isZuzahlungsbefreit = isZuzahlStatusBefreitEinfach(befreitVerordnung)
        End If
        Return _isZuzahlungsbefreit
    End Function

    ''' <summary>
    ''' Sums the Zuzahlung of every Heilmittel of one Verordnung into gpreisHM. Heilmittel rows are
    ''' indexed with eHeilmittelTableFullRow, and wTermine rows supply the appointment date in
    ''' column 0. The return value is ret, which the date-exact checks set through their ByRef valid
    ''' argument; it stays False when only the simple rule runs. Example with a Behandlungstage
    ''' Leistung at EPreis 30.00, six appointments and no exempt date: 6 * 3.00 + 10 = 28.00.
    ''' </summary>
    Public Function calcZuzahlungVerordnung(ByVal patientIDX As Integer,
                                             ByVal verordngIDX As Integer,
                                             ByRef gpreisHM As Double) As Boolean
        Dim ret As Boolean = False
        ' Reset first, because gpreisHM is ByRef and is built up with +=.
        gpreisHM = 0
        Dim patData() As String = SQL.LoadPatientEverythingFromID(patientIDX)
        Dim verordData() As String = verordnung.LoadVerordnungDataFromID(verordngIDX)
        Dim heilMData(,) As String = GetHeilmittelData(verordngIDX)
        Dim wTermine(,) As String = LoadWTermineFuerPrimaeresHM(verordngIDX)
        Dim zuzahlungBefreit As Boolean = verordnung.LoadZuzahlstatusVerordnungFromID(verordngIDX)

        Dim i As Integer
        For i = 0 To getAnzahlDatensaetze(heilMData) - 1
            ' Uber alle Heilmittel loopen.
            Dim heilMittelDatum() As String = getDatensatz(heilMData, i)
            Dim anzahl As Double = tools.saveCastToInteger(heilMittelDatum(rows.eHeilmittelTableFullRow.Anzahl))
            Dim leistung As String = heilMittelDatum(rows.eHeilmittelTableFullRow.Leistung)
            Dim epreis As Double = tools.saveCastToDouble(heilMittelDatum(rows.eHeilmittelTableFullRow.EPreis))

            ' Leistungs-abhängige Optionen aus Preislisten entnehmen
            Dim wertstellung As Integer
            Dim leistungIstZuzahlungspflichtig As Boolean
            ' The Selbstbeteiligung flag arrives in leistungIstZuzahlungspflichtig.
            getBerechnungsdOptionenFuerLeistung(leistung,
                                                leistungIstZuzahlungspflichtig,
                                                wertstellung)


            ' Rezeptdatum and any Wertstellung outside 0 to 2 add nothing for this Heilmittel.
            Select Case wertstellung
                Case eWertstellung.Rezeptdatum
                Case eWertstellung.ersterBehandlungstag
                    ' Only the first appointment's date decides exemption, and the rounded unit
                    ' amount is multiplied by Anzahl. For example, EPreis 25.50 with Anzahl 10
                    ' gives 2.55 * 10 = 25.50.
                    Dim wDatum() As String = getDatensatz(wTermine, 0)
                    If isZuzahlungsbefreit(patData(ePatientTableFullRow.geboren),
                                            patData(ePatientTableFullRow.Frei),
                                            patData(ePatientTableFullRow.befreit_ab),
                                            wDatum(0),
                                            zuzahlungBefreit,
                                            ret) Then
                        gpreisHM += 0
                    Else
                        If leistungIstZuzahlungspflichtig Then
                            Dim rohBetrag As Double = RoundCorrect(epreis * prozentsatz, 2)
                            gpreisHM += (anzahl * rohBetrag)
                        Else
                            gpreisHM += 0
                        End If
                    End If
                Case eWertstellung.Behandlungstage
                    ' Charges one rounded amount per appointment row, whatever Anzahl is, with
                    ' each row checked against its own date.
                    For ii As Integer = 0 To getAnzahlDatensaetze(wTermine) - 1
                        Dim wDatum() As String = getDatensatz(wTermine, ii)
                        If isZuzahlungsbefreit(patData(ePatientTableFullRow.geboren),
                                           patData(ePatientTableFullRow.Frei),
                                          patData(ePatientTableFullRow.befreit_ab),
                                           wDatum(0),
                                           zuzahlungBefreit,
                                           ret) Then
                            gpreisHM += 0
                        Else
                            If leistungIstZuzahlungspflichtig Then
                                Dim rohBetrag As Double = RoundCorrect(epreis * prozentsatz, 2)
                                gpreisHM += rohBetrag
                            Else
                                gpreisHM += 0
                            End If
                        End If
                    Next

            End Select

        Next

        ' Rezeptgebuehr
        If wTermine IsNot Nothing AndAlso patData(ePatientTableFullRow.Satz_Nr) IsNot Nothing Then
            ' Inside this guard, the first appointment's date decides whether the flat 10 is
            ' added. It is added at most once per Verordnung.
            Dim wDatum() As String = getDatensatz(wTermine, 0)
            If isZuzahlungsbefreit(patData(ePatientTableFullRow.geboren),
                               patData(ePatientTableFullRow.Frei),
                              patData(ePatientTableFullRow.befreit_ab),
                               wDatum(0),
                               zuzahlungBefreit,
                               ret) Then
                ' nix machen
            Else
                gpreisHM += 10
            End If
        End If

        ' Rounded to cents again, because the Double sums can carry binary tails.
        gpreisHM = RoundCorrect(gpreisHM, 2)
        Return ret

    End Function

    ''' <summary>
    ''' Computes the Zuzahlung for one appointment. Only Behandlungstage Leistungen with
    ''' Selbstbeteiligung are charged, at Epreis * prozentsatz. Every other Wertstellung returns 0.
    ''' This path always uses the date-exact rule, whatever zuzahlungTermingenau says, and
    ''' zuzahlBefreit only receives that rule's valid flag.
    ''' </summary>
    Public Function calcZuzahlungTermin(Leistung As String, Epreis As Double,
                                        termin As String, patientIDX As Integer) As Double
        Dim wertstellung As Integer
        Dim hatSelbstBeteiligung As Boolean
        Dim zuzahlBefreit As Boolean = False
        Dim ret As Double = 0
        getBerechnungsdOptionenFuerLeistung(Leistung,
                                            hatSelbstBeteiligung,
                                            wertstellung)
        Dim patVerData() As String = SQL.LoadPatientEverythingFromID(patientIDX)

        Select Case wertstellung
            Case eWertstellung.Behandlungstage
                If isZuzahlStatusBefreitTermingenau(patVerData(ePatientTableFullRow.geboren),
                                         patVerData(ePatientTableFullRow.Frei),
                                        patVerData(ePatientTableFullRow.befreit_ab),
                                         termin,
                                         zuzahlBefreit) Then
                    ret += 0
                Else
                    If hatSelbstBeteiligung Then
                        ret = Epreis * prozentsatz
                    Else
                        ret = 0
                    End If
                End If
            Case eWertstellung.ersterBehandlungstag
            Case eWertstellung.Rezeptdatum
        End Select

        ' Math.Round with two decimals rounds a midpoint to even, so 0.125 becomes 0.12, where
        ' RoundCorrect would give 0.13.
        Return Math.Round(ret, 2)
    End Function

End Module
