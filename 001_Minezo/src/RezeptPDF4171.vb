Imports System.Data.OleDb
Imports System.Globalization

''' <summary>
''' The PDF417 code printed on a statutory prescription form: the scanner types its fields separated by Tab (Chr(9)).
''' FillStruct reads the fields FormScannCodePDF417 shows; insertPAtient and insertArzt store a new patient and a new
''' doctor from them and return the new row's ID (Patienten.Satz_Nr, Aerzteverzeichnis.satzzaehler).
''' </summary>
Public Module RezeptPDF4171

    Public Structure SPdf417
        Public Formularcode As String
        Public Nachname As String
        Public Vorname As String
        Public DT_GebDatum As Date
        Public DT_VersSchutzEnde As Date
        Public VersNummer As String
        Public Personengruppe As String
        Public DMPKennzeichen As String
        Public Betriebsstaette As String
        Public LANR As String
        Public DT_Ausstellungsdatum As Date
    End Structure

    ' Field positions in the code: form code, code supplement, version; the patient's name, birth date, title, name
    ' suffix, prefix, post code, town, street, country code, end of cover, insurer IK, insurance number, kind of insured,
    ' special group, DMP; the practice number, the doctor's number and the issue date. Dates are JJJJMMTT.
    Private Enum eFeld
        Formularcode = 0
        Nachname = 3
        Vorname = 4
        Geburtsdatum = 5
        VersSchutzEnde = 13
        VersNummer = 15
        Personengruppe = 17
        DMPKennzeichen = 18
        Betriebsstaette = 19
        LANR = 20
        Ausstellungsdatum = 21
    End Enum

    Public Sub FillStruct(ByRef pdf417 As SPdf417, ByVal s As String)
        Dim f As String() = s.Split(Chr(9))
        Dim feld = Function(n As eFeld) If(n < f.Length, f(n).Trim(), "")
        Dim datum = Function(n As eFeld)
                        Dim d As Date
                        Date.TryParseExact(feld(n), {"yyyyMMdd", "yyMMdd"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
                        Return d
                    End Function
        pdf417.Formularcode = feld(eFeld.Formularcode)
        pdf417.Nachname = feld(eFeld.Nachname)
        pdf417.Vorname = feld(eFeld.Vorname)
        pdf417.DT_GebDatum = datum(eFeld.Geburtsdatum)
        pdf417.DT_VersSchutzEnde = datum(eFeld.VersSchutzEnde)
        pdf417.VersNummer = feld(eFeld.VersNummer)
        pdf417.Personengruppe = feld(eFeld.Personengruppe)
        pdf417.DMPKennzeichen = feld(eFeld.DMPKennzeichen)
        pdf417.Betriebsstaette = feld(eFeld.Betriebsstaette)
        pdf417.LANR = feld(eFeld.LANR)
        pdf417.DT_Ausstellungsdatum = datum(eFeld.Ausstellungsdatum)
    End Sub

    ' The insurance number is the member number that SQL.LoadPatientFromVersNummer looks up.
    Public Function insertPAtient(ByVal pdf417 As SPdf417) As Integer
        Return insertGetID("INSERT INTO [ALGE].[dbo].[Patienten] ([Nachname],[Vorname],[geboren],[Mitgliedsnr],[Frei],[Privatpatient]) VALUES (?,?,?,?,0,0)",
                           pdf417.Nachname, pdf417.Vorname, pdf417.DT_GebDatum, pdf417.VersNummer)
    End Function

    ' The doctor's number goes to IKArzt, where SQL.LoadArztFromLANR looks it up.
    Public Function insertArzt(ByVal pdf417 As SPdf417, ByVal vorname As String, ByVal name As String) As Integer
        Return insertGetID("INSERT INTO [ALGE].[dbo].[Aerzteverzeichnis] ([Nachname],[Vorname],[IKArzt],[BetrNr]) VALUES (?,?,?,?)",
                           name, vorname, pdf417.LANR, pdf417.Betriebsstaette)
    End Function

    Private Function insertGetID(ByVal sqlcmd As String, ByVal ParamArray values() As Object) As Integer
        Try
            Using conn As New OleDbConnection(sql.SQL.getConnectionString(sql.SQL.DefaultConnection))
                conn.Open()
                Dim cmd As New OleDbCommand(sqlcmd, conn)
                For Each v In values : cmd.Parameters.AddWithValue("?", v) : Next
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                cmd.CommandText = "SELECT @@IDENTITY"
                Return CInt(cmd.ExecuteScalar())
            End Using
        Catch ex As Exception
            sql.SQL.DBErrorMessage(ex, sqlcmd, "RezeptPDF4171")
        End Try
        Return 0
    End Function

End Module
