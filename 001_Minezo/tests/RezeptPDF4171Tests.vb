Imports Xunit

''' <summary>
''' Tests in the "database" collection run one after another, so they never write the shared
''' database at the same time.
''' </summary>
<Collection("database")>
Public Class RezeptPDF4171Tests

    ' A prescription code as the scanner hook in mainForm hands it on: upper-case letters, digits, fields split by Tab.
    Friend Shared ReadOnly Code As String = String.Join(Chr(9), {"18", "A", "01", "MUSTERMANN", "ERIKA", "19640812", "", "", "",
        "10115", "BERLIN", "HAUPTSTRASSE 1", "D", "20291231", "109519005", "A123456780", "1", "4", "01", "123456700", "987654321", "20261210"})

    <Fact>
    Public Sub ReadsTheCodeAndStoresPatientAndDoctorWhereTheScanFindsThem()
        Dim p As RezeptPDF4171.SPdf417
        ' FillStruct reads the fields by position: for example, field 5, "19640812", becomes the
        ' date 12 Aug 1964.
        RezeptPDF4171.FillStruct(p, Code)
        Assert.Equal("18", p.Formularcode)
        Assert.Equal(New Date(1964, 8, 12), p.DT_GebDatum)
        Assert.Equal(New Date(2029, 12, 31), p.DT_VersSchutzEnde)
        ' These are fields 17 and 18, "4" and "01".
        Assert.Equal({"4", "01"}, {p.Personengruppe, p.DMPKennzeichen})
        Assert.Equal(New Date(2026, 12, 10), p.DT_Ausstellungsdatum)

        Dim patientID As Integer = RezeptPDF4171.insertPAtient(p)
        ' The two name arguments come back swapped: arzt(2) holds "Doktor" and arzt(3) holds
        ' "Hans".
        Dim arztID As Integer = RezeptPDF4171.insertArzt(p, "Hans", "Doktor")

        ' The lookups FormScannCodePDF417.setText makes for the next scan of this code.
        Dim patient As String() = sql.SQL.LoadPatientFromVersNummer(p.VersNummer)
        ' Positions 1, 2 and 4 of the lookup row hold the surname, the first name and the key that
        ' insertPAtient returned.
        Assert.Equal({"MUSTERMANN", "ERIKA", patientID.ToString}, {patient(1), patient(2), patient(4)})
        Dim arzt As String() = sql.SQL.LoadArztFromLANR(p.LANR)
        Assert.Equal({"Doktor", "Hans", arztID.ToString, "123456700"}, {arzt(2), arzt(3), arzt(11), arzt(12)})
    End Sub

    <Fact>
    Public Sub LeavesTheFieldsOfACutCodeEmpty()
        Dim p As RezeptPDF4171.SPdf417
        ' The code is cut after six fields, and its birth date has only six digits.
        RezeptPDF4171.FillStruct(p, String.Join(Chr(9), {"13", "A", "01", "MUSTERMANN", "ERIKA", "640812"}))
        ' "640812" is still read as 1964.
        Assert.Equal(New Date(1964, 8, 12), p.DT_GebDatum)
        ' A field the code lacks stays an empty string, or Date.MinValue for a date.
        Assert.Equal("", p.LANR)
        Assert.Equal(Date.MinValue, p.DT_Ausstellungsdatum)
    End Sub

End Class
