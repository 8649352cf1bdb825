Imports System.IO
Imports Minezo
Imports Xunit

''' <summary>The screens' data jobs through the typed DataSets and table adapters, against databases made from the
''' dbCreate templates (alge.sql, hmk.sql).</summary>
<Collection("database")>
Public Class DataSetTests

    Private Shared Function NewPatient(name As String) As Integer
        ' As FormPatienten's card import: the adapter writes straight to the database.
        Dim ta As New ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        ' NewPatient writes the row straight through the adapter's Insert, which returns only an
        ' affected-row count and no key. The whole Patienten table is then filled and the one row
        ' with this surname is picked. Single throws on zero or several matches, so each test must
        ' pass a surname that no other stored patient has.
        ta.Insert(Nothing, name, "Eva", #1/2/1960#, "Weg 1", "12345", "Ort", Nothing, Nothing, "1", False, "101234567", Nothing,
                  "A123456789", 1, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "101234567", Nothing,
                  Nothing, Nothing, Nothing, "W", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, 0)
        Dim ds As New ERGO32_2014DataSet()
        ta.Fill(ds.Patienten)
        Return ds.Patienten.Single(Function(r) r.Nachname = name).Satz_Nr
    End Function

    ''' <summary>
    ''' Only the Patienten and Aerzteverzeichnis adapters are set on the manager. UpdateAll
    ''' therefore writes just those two tables of the DataSet it is given.
    ''' </summary>
    Private Shared Function Manager(ds As ERGO32_2014DataSet) As ERGO32_2014DataSetTableAdapters.TableAdapterManager
        Dim tam As New ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        tam.PatientenTableAdapter = New ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        tam.AerzteverzeichnisTableAdapter = New ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter()
        ' InsertUpdateDelete makes UpdateAll write added rows first, then modified rows, then
        ' deleted rows.
        tam.UpdateOrder = ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Return tam
    End Function

    <Fact>
    Public Sub AddsADoctorAndLoadsTheDoctors()
        Dim ds As New ERGO32_2014DataSet()
        ' NewAerzteverzeichnisRow only builds a detached row. It takes the Added state, and so
        ' gets written by UpdateAll, only after AddAerzteverzeichnisRow.
        Dim row = ds.Aerzteverzeichnis.NewAerzteverzeichnisRow()
        row.Nachname = "Hausarzt"
        row.Zahnartzt = False
        ds.Aerzteverzeichnis.AddAerzteverzeichnisRow(row)
        Manager(ds).UpdateAll(ds)

        Dim loaded As New ERGO32_2014DataSet()
        ' A fresh DataSet is filled so the checks read what the database holds, not the row still
        ' in memory.
        Call New ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter().Fill(loaded.Aerzteverzeichnis)
        Dim doctor = loaded.Aerzteverzeichnis.Single(Function(r) r.Nachname = "Hausarzt")
        ' The row was added without a satzzaehler, so a positive value after the reload can only
        ' come from the database side.
        Assert.True(doctor.satzzaehler > 0)
        ' Vorname was never set, so it must come back as DBNull.
        Assert.True(doctor.IsVornameNull())
    End Sub

    <Fact>
    Public Sub LoadsInsurersWrittenByTheKoDatImport()
        ' As KoDat.FormMain writes new insurers: no Kurzbez, which the DataSet holds as its key.
        For Each ik As String In {"109876543", "109876544"}
            sql.SQL.runUpdateAtomicSql("ERGO_32", "INSERT Into Krankenkassen (Kassennr,Kassenname,Saetze) Values ('" & ik & "','Kasse','1')")
        Next
        Dim ds As New ERGO32_2014DataSet()
        Call New ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter().Fill(ds.Krankenkassen)
        ' The columns are read through the untyped indexer. Counting by the prefix matches both
        ' inserted numbers (…543 and …544), so any third stored insurer with this prefix would
        ' make the count 3 and fail the test.
        Assert.Equal(2, ds.Krankenkassen.Where(Function(r) CStr(r("Kassennr")).StartsWith("10987654")).Count())
    End Sub

    <Fact>
    Public Sub ChangesAPatientAndSaves()
        Dim id As Integer = NewPatient("Muster")
        Dim ds As New ERGO32_2014DataSet()
        Dim ta As New ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        ta.Fill(ds.Patienten)
        ' FindBySatz_Nr looks the row up by the table's key. Setting Ort marks the row Modified,
        ' and that state is what UpdateAll writes.
        ds.Patienten.FindBySatz_Nr(id).Ort = "Neustadt"
        Manager(ds).UpdateAll(ds)
        ta.Update(ds.Patienten)

        Dim loaded As New ERGO32_2014DataSet()
        ta.Fill(loaded.Patienten)
        Assert.Equal("Neustadt", loaded.Patienten.FindBySatz_Nr(id).Ort)
        Assert.False(ds.HasChanges())
    End Sub

    ''' <summary>Two users edit one patient: the second save meets a conflict; the handler's "overwrite" merges the
    ''' stored values as the original ones and saves again.</summary>
    <Fact>
    Public Sub SecondSaveOfAChangedPatientConflictsUntilMerged()
        Dim id As Integer = NewPatient("Konflikt")
        Dim ta As New ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        Dim first As New ERGO32_2014DataSet(), second As New ERGO32_2014DataSet()
        ' Both sets are filled before either edit, so both hold the same original Telefon. That
        ' shared original is what makes the later save collide.
        ta.Fill(first.Patienten)
        ta.Fill(second.Patienten)
        first.Patienten.FindBySatz_Nr(id).Telefon = "111"
        ta.Update(first.Patienten)
        second.Patienten.FindBySatz_Nr(id).Telefon = "222"

        ' The first set has already stored "111", so the second set's update no longer matches the
        ' stored row. The adapter then raises DBConcurrencyException instead of overwriting.
        Dim ex = Assert.Throws(Of DBConcurrencyException)(Sub() Manager(second).UpdateAll(second))
        ' ex.Row is the DataRow that failed, cast to the typed row. It stays Modified because a
        ' failed row's changes are not accepted.
        Dim failed As ERGO32_2014DataSet.PatientenRow = ex.Row
        Assert.Equal(id, failed.Satz_Nr)
        Assert.Equal(DataRowState.Modified, failed.RowState)

        Dim stored As New ERGO32_2014DataSet.PatientenDataTable()
        ta.Fill(stored)
        Assert.Equal("111", stored.FindBySatz_Nr(id).Telefon)
        ' Merge with preserveChanges True takes the stored values as the row's original values and
        ' keeps its current "222". The next save's check therefore matches the database.
        second.Patienten.Merge(stored, True)
        Manager(second).UpdateAll(second)
        ' Filling the same table again replaces its rows with the stored ones, so the assertion
        ' sees what the second save wrote.
        ta.Fill(stored)
        Assert.Equal("222", stored.FindBySatz_Nr(id).Telefon)
    End Sub

    <Fact>
    Public Sub DeletingARecordAnotherUserDeletedConflicts()
        Dim ds As New DataSetResource(), other As New DataSetResource()
        Dim ta As New DataSetResourceTableAdapters.ResourceTableAdapter()
        Dim row = ds.Resource.NewRow()
        row("Beschreibung") = "Raum 1"
        ds.Resource.Rows.Add(row)
        ta.Update(ds.Resource)
        ' Rows(0) of both sets is taken to be the same record. One set deletes it in the database
        ' first, so the other set's delete matches no row and Update throws.
        ta.Fill(ds.Resource)
        ta.Fill(other.Resource)
        other.Resource.Rows(0).Delete()
        ta.Update(other.Resource)

        ds.Resource.Rows(0).Delete()
        Assert.Throws(Of DBConcurrencyException)(Sub() ta.Update(ds.Resource))
    End Sub

    ''' <summary>UpdateAll writes all tables in one transaction: a conflict in one table leaves the others unsaved
    ''' and every row with its changes.</summary>
    <Fact>
    Public Sub UpdateAllRollsBackEveryTableOnAConflict()
        Dim formTa As New FormulareDataSetTableAdapters.FormulareTableAdapter()
        Dim propTa As New FormulareDataSetTableAdapters.PropertyTableAdapter()
        propTa.Insert(7, "Marke", "Wert")
        Dim ds As New FormulareDataSet()
        propTa.FillByFormulareIDX(ds._Property, 7)
        propTa.Insert(7, "Zweite", "Wert")
        Dim other As New FormulareDataSet()
        propTa.FillByFormulareIDX(other._Property, 7)
        Assert.Single(ds._Property.Rows)
        Assert.Equal(2, other._Property.Count)
        ' Item(0) is taken to be the "Marke" record that both sets loaded. Saving it here leaves
        ' ds holding a stale copy of that record.
        other._Property.Item(0)("LinkTo") = "Neu"
        propTa.Update(other._Property)

        ' ds now carries a stale Property change and a new Formulare row. When the Property update
        ' fails, the Formulare insert must not stay in the database.
        ds._Property.Item(0)("LinkTo") = "Alt"
        Dim added = ds.Formulare.NewRow()
        added("Name") = "Brief"
        ds.Formulare.Rows.Add(added)
        Dim tam As New FormulareDataSetTableAdapters.TableAdapterManager()
        tam.FormulareTableAdapter = formTa
        tam.PropertyTableAdapter = propTa
        Assert.Throws(Of DBConcurrencyException)(Sub() tam.UpdateAll(ds))

        Dim stored As New FormulareDataSet()
        formTa.Fill(stored.Formulare)
        Assert.DoesNotContain(stored.Formulare.Rows.Cast(Of DataRow)(), Function(r) CStr(r("Name")) = "Brief")
        ' The added row keeps its Added state, so the user's input can be saved again.
        Assert.Equal(DataRowState.Added, added.RowState)
    End Sub

    <Fact>
    Public Sub AddsANoteForAPatientAndLoadsOnlyHisNotes()
        Dim ta As New DataSetPKarteiTableAdapters.PKarteiTableAdapter()
        ' Two notes are written for two different patient keys. Single throws on any count but
        ' one, so FillByPatientIDX(41) must load only the note of patient 41.
        ta.Insert(41, Today, "Befund", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)
        ta.Insert(42, Today, "Anderer", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0)
        Dim ds As New DataSetPKartei()
        ta.FillByPatientIDX(ds.PKartei, 41)
        Dim note As DataSetPKartei.PKarteiRow = ds.PKartei.Single()
        Assert.Equal("Befund", note("Inhalt"))
        ' Today carries no time part, so equality also shows that the date is stored and read back
        ' without one.
        Assert.Equal(Today, note.Datum)
    End Sub

    <Fact>
    Public Sub DeletesTheServicesOfAnInvoice()
        Dim ds As New DataSetRechnung()
        Dim ta As New DataSetRechnungTableAdapters.PrivRechngLeistungTableAdapter()
        ' Invoice 500 gets two service rows and 501 gets one. A single Update writes all three
        ' Added rows.
        For Each nr As Integer In {500, 500, 501}
            Dim r = ds.PrivRechngLeistung.NewRow()
            r("Rechng_Nr") = nr
            r("Leistung") = "54105"
            ds.PrivRechngLeistung.Rows.Add(r)
        Next
        ta.Update(ds.PrivRechngLeistung)
        ' DeleteQueryByRgNummer returns the number of rows deleted: 2 here.
        Assert.Equal(2, ta.DeleteQueryByRgNummer(500))
        ' The count can reach 0 only if the fill first empties the table, which still holds the
        ' three rows saved above. That is the case when the adapter's ClearBeforeFill is left
        ' True, the default for generated adapters.
        ta.FillByRgNummer(ds.PrivRechngLeistung, 500)
        Assert.Equal(0, ds.PrivRechngLeistung.Count)
        ta.FillByRgNummer(ds.PrivRechngLeistung, 501)
        Assert.Equal(1, ds.PrivRechngLeistung.Count)
    End Sub

    ''' <summary>The user form's lists and the prescription forms' user list come from the seeded tables.</summary>
    <Fact>
    Public Sub LoadsTheUsersAndTheLookupLists()
        Dim users As New DataSet1()
        Dim ta As New DataSet1TableAdapters.BenutzerTableAdapter()
        ta.Fill(users.Benutzer)
        ' The Admin user is found in DataSet1 by first name. Its lfdnr then has to find a row with
        ' the same first name through the second DataSet's adapter.
        Dim admin As DataSet1.BenutzerRow = users.Benutzer.Single(Function(r) r.Vorname = "Admin")
        Dim jal As New Jalnevan32DataSet()
        Dim jta As New Jalnevan32DataSetTableAdapters.BenutzerTableAdapter()
        jta.Fill(jal.Benutzer)
        Assert.Equal("Admin", jal.Benutzer.FindBylfdnr(admin.lfdnr).Vorname)

        Dim typen As New DataSetBenTyp(), status As New ERGO32_2014DataSet()
        Dim vta As New DataSetBenTypTableAdapters.VBenTypTableAdapter()
        vta.Fill(typen.VBenTyp)
        Dim sta As New ERGO32_2014DataSetTableAdapters.VStatusTableAdapter()
        sta.Fill(status.VStatus)
        Assert.Equal(3, typen.VBenTyp.Count)
        Assert.Contains(status.VStatus, Function(r) CStr(r("StatusText")) = "Rentner")
    End Sub

    ''' <summary>Makes the hmk database from the template hmk.sql where it is not there yet.</summary>
    Friend Shared Sub MakeHmk()
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        Dim stdout As TextWriter = Console.Out
        Console.SetOut(New StringWriter())
        ' The script runs only while hmk.db is missing from the folder named by MINEZO_DB_DIR.
        ' Repeated calls therefore build the database once.
        If Not File.Exists(Path.Combine(Environment.GetEnvironmentVariable("MINEZO_DB_DIR"), "hmk.db")) Then
            AppDomain.CurrentDomain.ExecuteAssembly(Path.Combine(bin, "sqlcmd.exe"), {"-U", "sa", "-P", "sa", "-S", "localhost", "-i", Path.Combine(bin, "hmk.sql")})
        End If
        Console.SetOut(stdout)
    End Sub

    ''' <summary>The start-up loads the ICD-10 codes and the remedy catalogue from the hmk database.</summary>
    <Fact>
    Public Sub LoadsTheCatalogueFromTheHmkDatabase()
        ' The hmk database is made before the adapters read from it.
        MakeHmk()
        Dim ds As New hmkDataSet()
        Dim ta As New hmkDataSetTableAdapters.ICD10NTableAdapter()
        ta.Fill(ds.ICD10N)
        Dim hta As New hmkDataSetTableAdapters.hmkTableAdapter()
        hta.Fill(ds.hmk)
        Assert.Equal(5, ds.ICD10N.Count)
        Assert.Equal(5, ds.hmk.Count)
    End Sub

    <Fact>
    Public Sub SavesATextBlock()
        Dim ds As New DataSet3()
        Dim ta As New DataSet3TableAdapters.textbstTableAdapter()
        ta.Insert(0, "Die Therapie wurde fortgesetzt.", "Bericht")
        ' Contains is used rather than Single because the table may hold other text blocks as
        ' well.
        ta.Fill(ds.textbst)
        Assert.Contains(ds.textbst.Rows.Cast(Of DataRow)(), Function(r) CStr(r("text")) = "Die Therapie wurde fortgesetzt.")
    End Sub
End Class
