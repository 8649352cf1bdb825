''' <summary>
''' Reads and updates Behandlungen_ERGO_64 rows keyed by IDX or Patient, and runs one join over
''' Heilmittel and Verguetungssaetze_Neu. Every query uses the connection named Minezo. Results come
''' back as a single string, as the first row of a table via getDatensatz, or as the whole
''' column-by-row table. Typed loaders convert the returned text with the tools cast helpers.
''' zuzahlung.vb depends on LoadVerordnungDataFromID and LoadZuzahlstatusVerordnungFromID.
''' </summary>
Public Module verordnung

    Public Function SetAbgerechnet(ByVal IDX As String) As Integer
        ' The IDX text goes through tools.saveCastToInteger and is written out again before it is
        ' placed into the UPDATE.
        Dim sqlString As String = "UPDATE [dbo].[Behandlungen_ERGO_64] SET [abgerechnet] = 1 WHERE IDX = " + tools.saveCastToInteger(IDX).ToString

        Return SQL.runUpdateAtomicSqlGetIDentity("Minezo", sqlString)
    End Function

    Public Function LoadEigentuemerForVerordnung(id As Integer) As Integer
        Dim sqlString As String
        sqlString = "SELECT [Eigentuemer]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] WHERE IDX = " + id.ToString

        Return tools.saveCastToInteger(SQL.runSelectAtomicSql("Minezo", sqlString))
    End Function


    Public Function LoadVerordnungDataFullRowFromID(id As Integer) As String()
        Dim sqlString As String
        sqlString = "SELECT * FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] where IDX = " + id.ToString

        Return SQL.getDatensatz(SQL.runSelectMultiColSql("Minezo", sqlString, rows.eVerordnungTableFullRow.__Length), 0)
    End Function

    Public Function LoadVerordnungDataFromID(ByVal id As Integer) As String()
        Dim sqlString As String
        sqlString = "SELECT [Patient],[Arzt],[Rezept_Datum],[Indikationsschluessel],[ICD],[Diagnose],[Befund],[Behandlungsbegin] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] where IDX = " + id.ToString
        ' Selects 8 columns in a fixed order, Patient at 0 through Behandlungsbegin at 7. Callers
        ' index this row by those positions, not by eVerordnungTableFullRow.
        Return SQL.getDatensatz(SQL.runSelectMultiColSql("Minezo", sqlString, 8), 0)
    End Function

    Public Function LoadZuzahlstatusVerordnungFromID(ByVal id As Integer) As Boolean
        Dim sqlString As String = "SELECT [Zuzahlungsbefreit] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] where IDX = " + id.ToString

        Return tools.saveCastToBoolean(SQL.runSelectAtomicSql("Minezo", sqlString))

    End Function

    Public Function LoadVerordnungDataFromPatientID(ByVal id As Integer) As String(,)
        ' Uses 11 columns, with IDX first and abgerechnet last. There is one table row per
        ' Verordnung of the patient.
        Dim sqlString As String = "SELECT [IDX],[Patient],[Arzt],[Rezept_Datum],[Indikationsschluessel],[ICD],[Diagnose],[Befund],[Behandlungsbegin],[HMVTyp],[abgerechnet] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] where Patient = " + id.ToString
        Return SQL.runSelectMultiColSql("Minezo", sqlString, 11)
    End Function

    Public Function LoadVerordnungStatusFromID(id As Integer) As String
        Dim sqlString As String = "SELECT [Status] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] where IDX = " + id.ToString
        Return SQL.runSelectAtomicSql("Minezo", sqlString)
    End Function

    Public Function LoadVerordnungDataFromPDF417(Patientid As Integer, ArztID As Integer, Datum As Date, HMVType As String) As String(,)
        Dim sqlString As String
        ' Finds Verordnung IDX values that match doctor, patient, HMVTyp and Rezept_Datum, capped
        ' at 1000 rows. ToShortDateString follows the current culture's short date pattern, so the
        ' match depends on the database reading that text as the same date.
        sqlString = "SELECT TOP 1000 [IDX]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] where Arzt = " + ArztID.ToString + " and Patient = " + Patientid.ToString + " and HMVTyp = " + tools.saveCastToInteger(HMVType).ToString + " and Rezept_Datum = '" + Datum.ToShortDateString + "'"
        Return SQL.runSelectMultiColSql("Minezo", sqlString, 1)
    End Function

    Public Function GetStdDauerFuerVerordnung(ByVal VerordnungIDX As Integer) As System.TimeSpan
        Dim sqlString As New XElement("sql")
        sqlString.Add("
      SELECT 
   [DALDEMEX].[dbo].[Verguetungssaetze_Neu].Dauer
	 FROM [DALDEMEX].[dbo].[Heilmittel]
     INNER JOIN [DALDEMEX].[dbo].[Verguetungssaetze_Neu] on [DALDEMEX].[dbo].[Verguetungssaetze_Neu].[Position] = [DALDEMEX].[dbo].[Heilmittel].Leistung
   where HMType = 0 and  Behandlung_IDX = 
                                   ")
        ' Value returns the text added to the element, trailing whitespace included, so the IDX
        ' lands directly after "Behandlung_IDX =".
        Dim sqlQuery = sqlString.Value + VerordnungIDX.ToString
        Dim dbWert = runSelectAtomicSql("Minezo", sqlQuery)
        ' HMType = 0 restricts the join. Dauer is read as whole minutes, so 45 becomes TimeSpan(0,
        ' 45, 0).
        Return New System.TimeSpan(0, tools.saveCastToInteger(dbWert), 0)
    End Function

End Module
