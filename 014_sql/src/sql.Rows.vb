''' <summary>
''' Declares two error-code values and, inside module rows, one enum per table that maps each column
''' name to its zero-based position in a full row. Callers use these members to index rows returned
''' by getDatensatz instead of bare numbers. Each row enum ends with __Length, which the compiler
''' sets to one past the last member, so it equals the column count. user.vb and verordnung.vb pass
''' that count to runSelectMultiColSql for SELECT * queries, so member order has to follow the
''' column order those queries return.
''' </summary>
Public Enum eSQLErrCodes
    SQLErrorWrongSyntax = 11
    SQLErrorNoConnection = 12

End Enum

Public Module rows

    ''' <summary>
    ''' Column positions for a full eAerzte row. __Length evaluates to 27.
    ''' </summary>
    Public Enum eAerzteTableFullRow
        Anrede = 0
        Titel = 1
        Nachname = 2
        Vorname = 3
        IKArzt = 4
        Strasse = 5
        PLZ = 6
        Ort = 7
        Telefon = 8
        Fax = 9
        Fachrichtung = 10
        satzzaehler = 11
        BetrNr = 12
        Zahnartzt = 13
        Land = 14
        Geschlecht = 15
        Anrede_Brief = 16
        Geburtsdatum = 17
        Telefon_gesch = 18
        Telefon_priv = 19
        Mobil_gesch = 20
        Mobil_priv = 21
        Fax_gesch = 22
        Fax_priv = 23
        Email_gesch = 24
        Email_priv = 25
        Web = 26
        __Length
    End Enum

    Public Enum eEmailProfileTableFullRow
        IDX = 0
        User_IDX = 1
        UserName = 2
        Passwort = 3
        Host = 4
        Port = 5
        Absender = 6
        ''' <summary>
        ''' Evaluates to 7. getEmailProfileForUser passes it as the column count when reading an
        ''' smtpProfile row.
        ''' </summary>
        __Length
    End Enum

    Public Enum eHeilmittelTableFullRow
        ''' <summary>
        ''' zuzahlung.vb reads Anzahl, Leistung and EPreis from GetHeilmittelData rows by these
        ''' positions. __Length evaluates to 9.
        ''' </summary>
        IDX = 0  '[IDX]  
        Behandlung_IDX = 1   '[Behandlung_IDX]
        Anzahl = 2  ' ,[Anzahl]
        Leistung = 3 ' ,[Leistung]
        Beschreibung = 4   ',[Beschreibung]
        EPreis = 5   ',[EPreis]
        GPreis = 6   ',[GPreis]
        Zuzahlg = 7   ',[Zuzahlg]
        HMType = 8   '  ,[HMType]     
        __Length
    End Enum

    Public Enum ePatientTableFullRow
        ''' <summary>
        ''' zuzahlung.vb reads geboren, Frei and befreit_ab by these positions from
        ''' LoadPatientEverythingFromID results, so renumbering changes the Zuzahlung calculation.
        ''' __Length evaluates to 38.
        ''' </summary>
        Satz_Nr = 0
        Anrede = 1
        Nachname = 2
        Vorname = 3
        geboren = 4
        Strasse = 5
        PLZ = 6
        Ort = 7
        Telefon = 8
        Handy = 9
        Status = 10
        Frei = 11
        Kasse = 12
        Bemerkung = 13
        Mitgliedsnr = 14
        Therapeut = 15
        Rg_Empf = 16
        Anrede_2 = 17
        Nachname_2 = 18
        Vorname_2 = 19
        Strasse_2 = 20
        PLZ_2 = 21
        Ort_2 = 22
        Angehoer = 23
        Ost_West = 24
        IKKostentr = 25
        befreit_ab = 26
        befreit_lfd = 27
        Indikation = 28
        DiagSchl = 29
        Geschlecht = 30
        Anschreiben = 31
        Anschreiben_2 = 32
        Telefon_2 = 33
        Handy_2 = 34
        EMail = 35
        EMail_2 = 36
        Privatpatient = 37
        __Length
    End Enum

    Public Enum eTermineTableFullRow
        ''' <summary>
        ''' No explicit values are given here, so members number from 0 in declaration order: IDX is
        ''' 0, Faktor is 17 and __Length is 18. Inserting a member shifts every member after it.
        ''' </summary>
        IDX
        Therapeut
        StartDate
        EndDate
        Behandlung_IDX
        Behandlung_2
        Bemerkung
        Zugeordnet
        Patient
        Subject
        Text
        Kategorie
        Standort
        Resource
        HMVTyp
        Reminder
        Alarm
        Faktor
        __Length
    End Enum

    Public Enum eUserTableFullRow
        ''' <summary>
        ''' __Length evaluates to 26, the column count LoadDataForUser requests for its SELECT * on
        ''' Benutzer.
        ''' </summary>
        IDX = 0
        BenTyp = 1
        BenName1 = 2
        BenName2 = 3
        BerIK = 4
        Vorname = 5
        Geboren = 6
        Strasse = 7
        PLZ = 8
        Ort = 9
        Telefon = 10
        Schluessel = 11
        Bemerkung = 12
        Passwort = 13
        Anzeige = 14
        Berechtigungen = 15
        Zusatzoption = 16
        BenStatus = 17
        Aktiv = 18
        Pause = 19
        Firmenname1 = 20
        Firmenname2 = 21
        skonto = 22
        Befreiung = 23
        Servicedate = 24
        PWMD5 = 25
        __Length
    End Enum

    Public Enum eVerordnungTableFullRow
        ''' <summary>
        ''' __Length evaluates to 31, the column count LoadVerordnungDataFullRowFromID requests.
        ''' </summary>
        IDX = 0
        Patient = 1
        Arzt = 2
        Rezept_Datum = 3
        Rezept_Link = 4
        Soziale_Einrichtung = 5
        Arztbericht = 6
        Arztbericht_Link = 7
        Indikationsschluessel = 8
        ICD = 9
        Diagnose = 10
        Anzahl = 11
        Hausbesuch = 12
        Entfernung = 13
        Erstverordnung = 14
        Befund = 15
        Behandl_1_Schl = 16
        Behandl_2_Schl = 17
        Hausbesuch_Schl = 18
        freigegeben = 19
        abgerechnet = 20
        selbstzahler = 21
        auserhalbRegelfall = 22
        Behandlungsbegin = 23
        Gruppentherapie = 24
        Unfall = 25
        BVG = 26
        HMVTyp = 27
        Eigentuemer = 28
        Zuzahlungsbefreit = 29
        Status = 30
        __Length
    End Enum

End Module
