Imports System.IO
Imports Xunit

''' <summary>
''' The "database" collection shares one DatabaseFixture, so the ALGE database is built and sql.Init
''' has run before any test here, and rows written by one test stay for the others; each test
''' therefore makes its own patient, prescription or owner and asserts on its own IDs or date spans.
''' </summary>
<Collection("database")>
Public Class SqlTests

    ''' <summary>
    ''' Connection name passed to every SQL call in this class, the same one DatabaseFixture.Insert
    ''' uses.
    ''' </summary>
    Private Const Db As String = "Minezo"

    ''' <summary>
    ''' Values go in as SQL literals, so text carries its own quotes and geboren is given as
    ''' dd.mm.yyyy and converted with style 104; returns the new patient's IDX.
    ''' </summary>
    Private Shared Function NewPatient(nachname As String, geboren As String) As Integer
        Return SQL.insertIntoSql(Db, "[ALGE].[dbo].[Patienten]", {"Nachname", "Vorname", "geboren", "Frei", "Kasse"},
                                 {"'" & nachname & "'", "'Eva'", "CONVERT(DATETIME,'" & geboren & "', 104)", "0", "'108310400'"})
    End Function

    ''' <summary>
    ''' One prescription dated 01.12.2026 for 10 units, owner 1, with Zuzahlungsbefreit 0 so the
    ''' co-payment test gets a non-exempt prescription.
    ''' </summary>
    Private Shared Function NewPrescription(patient As Integer) As Integer
        Return SQL.insertIntoSql(Db, "[ALGE].[dbo].[Behandlungen_ERGO_64]",
                                 {"Patient", "Arzt", "Rezept_Datum", "Indikationsschluessel", "Anzahl", "HMVTyp", "Eigentuemer", "Zuzahlungsbefreit"},
                                 {patient.ToString, "1", "CONVERT(DATETIME,'01.12.2026', 104)", "'EN1'", "10", "18", "1", "0"})
    End Function

    <Fact>
    Public Sub LoadsTheLoginDataOfAUser()
        ' The full user row is indexed by rows.eUserTableFullRow; "Admin" is a user the alge.sql
        ' template already holds.
        Dim row() As String = user.LoadDataForUser("Admin")
        Assert.Equal("FCF996EDB9B9D0E74E1DDAE7879FB6AC", row(rows.eUserTableFullRow.PWMD5))
        Assert.Equal("11111111", row(rows.eUserTableFullRow.Berechtigungen))
        ' The ID lookup by name must give the same IDX as the full row.
        Assert.Equal(row(rows.eUserTableFullRow.IDX), user.LoadIDForUser("Admin"))
    End Sub

    <Fact>
    Public Sub LoadsAPatientAndHisPrescriptions()
        Dim patient As Integer = NewPatient("Berger", "12.03.1950")
        ' Made only so the lookup by patient has exactly one prescription to list.
        Dim prescription As Integer = NewPrescription(patient)
        Assert.Equal("Berger", SQL.LoadPatientFullRowFromID(patient)(rows.ePatientTableFullRow.Nachname))
        Dim list(,) As String = verordnung.LoadVerordnungDataFromPatientID(patient)
        Assert.Equal(1, SQL.getAnzahlDatensaetze(list))
        ' Column 0 of record 0 holds the prescription's IDX.
        Assert.Equal(prescription.ToString, list(0, 0))
    End Sub

    <Fact>
    Public Sub ComputesTheCoPaymentOfAPrescription()
        Dim patient As Integer = NewPatient("Krause", "01.01.1960")
        Dim prescription As Integer = NewPrescription(patient)
        ' The ? placeholders take the values in column order: position 54102 carries a co-payment
        ' ('J') at an AOK price of 30.0, valued per treatment day.
        SQL.runUpdateAtomicSql(Db, "INSERT INTO [ALGE].[dbo].[Verguetungssaetze_Neu] ([Position],[Leistung],[Selbstbeteiligung],[AOK],[Wertstellung]) VALUES (?,?,?,?,?)",
                               "54102", "Motorisch-funktionelle Behandlung", "J", 30.0, zuzahlung.eWertstellung.Behandlungstage)
        ' Links position 54102 to the prescription; the returned IDX is what each appointment
        ' below refers to.
        Dim remedy As Integer = SQL.insertIntoSql(Db, "[ALGE].[dbo].[Heilmittel]", {"Behandlung_IDX", "Anzahl", "Leistung", "EPreis", "HMType"},
                                                  {prescription.ToString, "10", "'54102'", "30.00", "0"})
        ' Three appointments on 1 to 3 December 2026 for therapist 1, all billable, so each counts
        ' as an attended treatment.
        For day As Integer = 1 To 3
            SQL.InsertPatientenTermin(1, New DateTime(2026, 12, day, 9, 0, 0), New DateTime(2026, 12, day, 9, 45, 0), remedy, "", "", "",
                                      KategTermin.billable, 0, 0, patient, 1.0)
        Next
        Dim betrag As Double
        ' betrag is passed ByRef and filled with the result.
        zuzahlung.calcZuzahlungVerordnung(patient, prescription, betrag)
        ' 3 attended treatments x 10 % of 30.00, plus the prescription fee of 10.00
        Assert.Equal(19.0, betrag)
    End Sub

    <Fact>
    Public Sub StoresAndLoadsTheAppointmentsOfATherapist()
        ' A placeholder appointment for user 1 on 3 November; the load below asks by the name
        ' "Admin", so the test relies on Admin being user 1.
        Dim idx As Integer = SQL.InsertTermin(1, New DateTime(2026, 11, 3, 10, 0, 0), New DateTime(2026, 11, 3, 10, 45, 0), 0, "", "Ergotherapie", "",
                                              KategTermin.dummy_Termin, 0, 0)
        Dim termine(,) As String = SQL.LoadTermineForUser("Admin", New Date(2026, 11, 3), New Date(2026, 11, 4))
        ' The result is indexed as (field, record).
        Assert.Equal(idx.ToString, termine(rows.eTermineTableFullRow.IDX, 0))
        Assert.Equal("Ergotherapie", termine(rows.eTermineTableFullRow.Subject, 0))
    End Sub

    <Fact>
    Public Sub LoadsEveryAppointmentOfATherapistWithoutAlarmInATimeSpan()
        Dim first As Integer = SQL.InsertTermin(1, New DateTime(2026, 10, 5, 10, 0, 0), New DateTime(2026, 10, 5, 10, 45, 0), 0, "", "Ergotherapie", "",
                                                KategTermin.dummy_Termin, 0, 0)
        Dim second As Integer = SQL.InsertTermin(1, New DateTime(2026, 10, 6, 11, 0, 0), New DateTime(2026, 10, 6, 11, 45, 0), 0, "", "Ergotherapie", "",
                                                 KategTermin.dummy_Termin, 0, 0)
        ' The span is given as dd.MM.yyyy text; no other test here puts appointments of user 1 in
        ' October, so exactly the two above must come back, in start order.
        Dim termine(,) As String = SQL.LoadTermineForUserTime(1, "05.10.2026", "07.10.2026")
        Assert.Equal(2, SQL.getAnzahlDatensaetze(termine))
        Assert.Equal({first.ToString, second.ToString}, {termine(0, 0), termine(0, 1)})
    End Sub

    <Fact>
    Public Sub NumbersThePrivateInvoicesOfEachOwner()
        Const owner As Integer = 7
        ' Owner 7 has no counter and no invoices yet, so the counter is created and 1 returned.
        Assert.Equal(1, ausfallRechng.getNextPrivatRechnungNummer(owner))
        Assert.True(ausfallRechng.SaveRechnungToDatabase({"1", owner.ToString, "'Ausfallrechnung'", "25.00", "25.00", "'Ausfall_1.rtf'", "42"}))
        ' The second number comes from the counter (now 2), not from the row saved above.
        Assert.Equal(2, ausfallRechng.getNextPrivatRechnungNummer(owner))
        ' Prescription 42 now has one Ausfallrechnung, and its highest number is the 1 stored
        ' above.
        Assert.Equal(1, ausfallRechng.checkPresent(42, "Ausfallrechnung"))
        Assert.Equal(1, ausfallRechng.getRgNummer(42, "Ausfallrechnung"))
    End Sub

    <Fact>
    Public Sub ReportsADuplicateKey()
        Dim args As ErrorEventArgs = Nothing
        ' The handler keeps the event arguments so the error code can be checked after the call.
        Dim handler As SQL.DBErrorEventHandler = Sub(sender, e) args = e
        AddHandler SQL.DBError, handler
        Try
            ' The test expects IDX 1 to exist already in Startparameter, so the insert fails,
            ' returns False and raises DBError.
            Assert.False(SQL.runUpdateAtomicSql(Db, "INSERT INTO [ALGE].[dbo].[Startparameter] ([IDX],[Parameter_Name]) VALUES (?,?)", 1, "File_ID"))
        Finally
            ' Unsubscribed in Finally so the lambda does not stay on the shared event for later
            ' tests.
            RemoveHandler SQL.DBError, handler
        End Try
        ' If DBError was never raised, args is still Nothing and this line throws, failing the
        ' test.
        Assert.Equal(SQLErrors.KeyDuplicate, args.ErrCode)
    End Sub

End Class
