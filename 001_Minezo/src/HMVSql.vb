Imports DevComponents.DotNetBar.SuperGrid

''' <summary>
''' Data layer of the prescription forms (HMV13, HMV14, HMV18, BVG, Privat, Barverkauf): a
''' prescription is one Behandlungen_ERGO_64 row, its remedies are Heilmittel rows
''' (Behandlung_IDX = prescription), its appointment series are Termin rows (Behandlung_IDX =
''' the remedy). Values go in as parameters.
''' </summary>
Public Module HMVSql

    ''' <summary>
    ''' Fields follow the order of VerordnungSet; verordnungValues turns them into the parameter
    ''' array for insert and update, so a new column needs a field here, an entry there and an entry
    ''' in VerordnungSet at the same position.
    ''' </summary>
    Public Structure sVerordnung
        Dim Patient As Integer
        Dim Arzt As Integer
        Dim Rezept_Datum As Date
        Dim Rezept_Link As String
        Dim Soziale_Einrichtung As Boolean
        Dim Arztbericht As Boolean
        Dim Arztbericht_Link As String
        Dim Indikationsschluessel As String
        Dim ICD As String
        Dim Diagnose As String
        Dim Anzahl As Integer
        Dim Hausbesuch As Boolean
        Dim Entfernung As Integer
        Dim Erstverordnung As String
        Dim Befund As String
        Dim Behandl_1_Schl As String
        Dim Behandl_2_Schl As String
        Dim Hausbesuch_Schl As String
        Dim freigegeben As Boolean
        Dim abgerechnet As Boolean
        Dim selbstzahler As Boolean
        Dim auserhalbRegelfall As Boolean
        Dim Behandlungsbegin As Date
        Dim Gruppentherapie As Boolean
        Dim Unfall As Boolean
        Dim BVG As Boolean
        Dim HMVTyp As Integer
        Dim Eigentuemer As Integer
        Dim Zuzahlungsbefreit As Boolean
        Dim Bemerkung As String
        Dim IKUnfallverstraeger As String
        ''' <summary>
        ''' Date.MinValue is written as NULL through dateOrNull; it is the only prescription date
        ''' that goes through it, so the other dates are stored as given.
        ''' </summary>
        Dim Unfalltag As Date
    End Structure

    ''' <summary>
    ''' Field order matches HeilmittelSet via heilmittelValues.
    ''' </summary>
    Public Structure sHeilmittel
        Dim Behandlung_IDX As Integer
        Dim Anzahl As Integer
        Dim Leistung As String
        Dim Beschreibung As String
        Dim EPreis As Double
        Dim GPreis As Double
        Dim Zuzahlg As Double
        Dim HMType As Integer
    End Structure

    ''' <summary>Datum = Date.MinValue is an appointment of the series not yet given a time (stored as NULL).</summary>
    Public Structure sTermin
        Dim Therapeut As Integer
        Dim Datum As Date
        ''' <summary>
        ''' Like Datum, Date.MinValue is stored as NULL.
        ''' </summary>
        Dim Uhrzeit As Date
        Dim Behandlung_IDX As Integer
        Dim Behandlung_2 As Boolean
        Dim Bemerkung As String
        Dim Zugeordnet As Boolean
        Dim Patient As Integer
        Dim Subject As String
        Dim Text As String
        Dim kategorie As Integer
        Dim HMVTyp As Integer
    End Structure

    ' Prescription columns in the order of the prescription grids' 35 columns (the same in all six
    ' forms; the forms read them by position, e.g. 26 Behandlungsbegin, 31 Eigentuemer).
    Private Const VerordnungColumns As String =
        "v.[IDX],v.[Patient],v.[Arzt],v.[Rezept_Datum],v.[Rezept_Link],v.[Soziale_Einrichtung],v.[Arztbericht],v.[Arztbericht_Link]," &
        "v.[Indikationsschluessel],v.[ICD],v.[Diagnose],v.[Anzahl],v.[Hausbesuch],v.[Entfernung],v.[Erstverordnung],v.[Befund]," &
        "v.[Behandl_1_Schl],v.[Behandl_2_Schl],v.[Hausbesuch_Schl],v.[freigegeben],v.[abgerechnet],v.[selbstzahler],v.[auserhalbRegelfall]," &
        "v.[Gruppentherapie],v.[Unfall],v.[BVG],v.[Behandlungsbegin],v.[HMVTyp],p.[Vorname],p.[Nachname],p.[Therapeut],v.[Eigentuemer]," &
        "v.[Zuzahlungsbefreit],v.[IKUnfallverstraeger],v.[Bemerkung]"
    ''' <summary>
    ''' The LEFT JOIN keeps prescriptions whose patient row is missing; they get empty Vorname,
    ''' Nachname and Therapeut. The trailing space is needed because callers append "WHERE ..."
    ''' directly.
    ''' </summary>
    Private Const VerordnungSelect As String = "SELECT " & VerordnungColumns &
        " FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] v LEFT JOIN [DALDEMEX].[dbo].[Patienten] p ON v.[Patient] = p.[Satz_Nr] "
    ''' <summary>
    ''' Number of columns in VerordnungColumns; readRows and FillGrid copy exactly this many values
    ''' per row, so adding a column means changing both the list and this count.
    ''' </summary>
    Private Const ColumnCount As Integer = 35

    ' Writable prescription columns, in the order of verordnungValues.
    Private Const VerordnungSet As String =
        "[Patient],[Arzt],[Rezept_Datum],[Rezept_Link],[Soziale_Einrichtung],[Arztbericht],[Arztbericht_Link],[Indikationsschluessel],[ICD]," &
        "[Diagnose],[Anzahl],[Hausbesuch],[Entfernung],[Erstverordnung],[Befund],[Behandl_1_Schl],[Behandl_2_Schl],[Hausbesuch_Schl]," &
        "[freigegeben],[abgerechnet],[selbstzahler],[auserhalbRegelfall],[Behandlungsbegin],[Gruppentherapie],[Unfall],[BVG],[HMVTyp]," &
        "[Eigentuemer],[Zuzahlungsbefreit],[Bemerkung],[IKUnfallverstraeger],[Unfalltag]"
    Private Const HeilmittelSet As String = "[Behandlung_IDX],[Anzahl],[Leistung],[Beschreibung],[EPreis],[GPreis],[Zuzahlg],[HMType]"

    ''' <summary>All prescriptions of one form type (HMVTyp, e.g. "13", "3" private, "4" cash sale), oldest first.</summary>
    Public Function SelectAll(ByVal HMVTyp As String) As String(,)
        ' HMVTyp comes in as text and is bound as an integer parameter.
        Return readRows(VerordnungSelect & "WHERE v.[HMVTyp] = ? ORDER BY v.[IDX]", tools.tools.saveCastToInteger(HMVTyp))
    End Function

    Public Function SelectOne(ByVal VerordnungIDX As Integer) As String(,)
        Return readRows(VerordnungSelect & "WHERE v.[IDX] = ?", VerordnungIDX)
    End Function

    ''' <summary>Appends the rows of SelectAll/SelectOne to the grid; returns the first row added, Nothing if none.</summary>
    Public Function FillGrid(ByVal data As String(,), ByVal grid As SuperGridControl) As GridRow
        Dim first As GridRow = Nothing
        ' data is indexed (column, row), so the inner loop walks column c of row i into one array
        ' per grid row.
        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(data) - 1
            Dim values(ColumnCount - 1) As Object
            For c As Integer = 0 To ColumnCount - 1
                values(c) = data(c, i)
            Next
            Dim row = tools.SuperGrid.getRow(grid, tools.SuperGrid.addNewRow(grid, values))
            ' The first row added is kept so the caller can select or scroll to it; rows added
            ' later do not replace it.
            If first Is Nothing Then first = row
        Next
        Return first
    End Function

    Public Function InsertVerordnung(ByVal v As sVerordnung) As Integer
        Return insertRow("[Behandlungen_ERGO_64]", VerordnungSet, verordnungValues(v))
    End Function

    ''' <summary>Rezept_Link, Arztbericht_Link, freigegeben, abgerechnet and selbstzahler stay as stored: the scan, the report,
    ''' the form's check boxes and billing store them (the forms pass them empty and False).</summary>
    Public Sub UpdateVerordnung(ByVal v As sVerordnung, ByVal VerordnungIDX As Integer)
        ' VerordnungSet has 32 columns; removing the five kept-as-stored ones leaves 27 columns
        ' and 27 values.
        Dim columns = VerordnungSet.Split(","c)
        Dim kept = Function(i As Integer) Not {"[Rezept_Link]", "[Arztbericht_Link]", "[freigegeben]", "[abgerechnet]", "[selbstzahler]"}.Contains(columns(i))
        ' Columns and values are filtered by the same index i, so they stay paired only while
        ' VerordnungSet and verordnungValues list their entries in the same order.
        updateRow("[Behandlungen_ERGO_64]", String.Join(",", columns.Where(Function(c, i) kept(i))), verordnungValues(v).Where(Function(x, i) kept(i)).ToArray(), VerordnungIDX)
    End Sub

    ''' <summary>Deletes the prescription with its remedies and every appointment of their series.</summary>
    Public Sub DeleteVerordnungFromDB(ByVal VerordnungIDX As Integer)
        ' Appointments go first because their subquery finds the remedies through
        ' Heilmittel.Behandlung_IDX; deleting the remedies first would leave those Termin rows
        ' unmatched and still stored.
        sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, "DELETE FROM [DALDEMEX].[dbo].[Termin] WHERE [Behandlung_IDX] IN (SELECT [IDX] FROM [DALDEMEX].[dbo].[Heilmittel] WHERE [Behandlung_IDX] = ?)", VerordnungIDX)
        sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, "DELETE FROM [DALDEMEX].[dbo].[Heilmittel] WHERE [Behandlung_IDX] = ?", VerordnungIDX)
        ' The prescription row is removed last, after everything that points to it.
        sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, "DELETE FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] WHERE [IDX] = ?", VerordnungIDX)
    End Sub

    Public Function InsertHeilmittel(ByVal h As sHeilmittel) As Integer
        Return insertRow("[Heilmittel]", HeilmittelSet, heilmittelValues(h))
    End Function

    Public Sub UpdateHeilmittel(ByVal h As sHeilmittel, ByVal HeilmittelIDX As Integer)
        updateRow("[Heilmittel]", HeilmittelSet, heilmittelValues(h), HeilmittelIDX)
    End Sub

    ''' <summary>One appointment of a remedy's series; returns its Termin IDX.</summary>
    Public Function InsertBehandlungstermin(ByVal t As sTermin) As Integer
        ' Datum and Uhrzeit pass through dateOrNull, so an appointment with no time yet is stored
        ' with NULL in both columns.
        Return insertRow("[Termin]", "[Therapeut],[Datum],[Uhrzeit],[Behandlung_IDX],[Behandlung_2],[Bemerkung],[Zugeordnet],[Patient],[Subject],[Text],[Kategorie],[HMVTyp]",
                         {t.Therapeut, dateOrNull(t.Datum), dateOrNull(t.Uhrzeit), t.Behandlung_IDX, t.Behandlung_2, t.Bemerkung, t.Zugeordnet,
                          t.Patient, t.Subject, t.Text, t.kategorie, t.HMVTyp})
    End Function

    ''' <summary>Opens the prescription's form at its row (the calendar's "go to prescription").</summary>
    Public Sub showVerordnung(ByVal VerordnungIDX As Integer)
        FormScannCode.showVerordnung(VerordnungIDX)
    End Sub

    Private Function verordnungValues(v As sVerordnung) As Object()
        Return {v.Patient, v.Arzt, v.Rezept_Datum, v.Rezept_Link, v.Soziale_Einrichtung, v.Arztbericht, v.Arztbericht_Link, v.Indikationsschluessel,
                v.ICD, v.Diagnose, v.Anzahl, v.Hausbesuch, v.Entfernung, v.Erstverordnung, v.Befund, v.Behandl_1_Schl, v.Behandl_2_Schl,
                v.Hausbesuch_Schl, v.freigegeben, v.abgerechnet, v.selbstzahler, v.auserhalbRegelfall, v.Behandlungsbegin, v.Gruppentherapie,
                v.Unfall, v.BVG, v.HMVTyp, v.Eigentuemer, v.Zuzahlungsbefreit, v.Bemerkung, v.IKUnfallverstraeger, dateOrNull(v.Unfalltag)}
    End Function

    Private Function heilmittelValues(h As sHeilmittel) As Object()
        Return {h.Behandlung_IDX, h.Anzahl, h.Leistung, h.Beschreibung, h.EPreis, h.GPreis, h.Zuzahlg, h.HMType}
    End Function

    Private Function dateOrNull(d As Date) As Object
        ' Date.MinValue is the default of an unset Date field, so an unfilled structure field
        ' becomes NULL rather than that year-1 date.
        If d = Date.MinValue Then Return DBNull.Value
        Return d
    End Function

    Private Function newCommand(conn As OleDb.OleDbConnection, text As String, values() As Object) As OleDb.OleDbCommand
        Dim cmd As New OleDb.OleDbCommand(text, conn)
        For Each v In values
            ' OleDb binds "?" placeholders by position, not by name, so the array order must match
            ' the placeholder order. Nothing becomes DBNull because a parameter whose value is
            ' Nothing is not sent as NULL.
            cmd.Parameters.AddWithValue("?", If(v, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Function insertRow(table As String, columns As String, values() As Object) As Integer
        ' One "?" per value; for the eight Heilmittel values this gives "?,?,?,?,?,?,?,?".
        Dim marks = String.Join(",", Enumerable.Repeat("?", values.Length))
        Dim text = "INSERT INTO [DALDEMEX].[dbo]." & table & " (" & columns & ") VALUES (" & marks & ")"
        Try
            Using conn As New OleDb.OleDbConnection(sql.SQL.getConnectionString(sql.SQL.DefaultConnection))
                conn.Open()
                newCommand(conn, text, values).ExecuteNonQuery()
                ' @@IDENTITY belongs to the session, so it has to be read on the same open
                ' connection as the INSERT; a new connection would not see the new key.
                Return Convert.ToInt32(New OleDb.OleDbCommand("SELECT @@IDENTITY", conn).ExecuteScalar())
            End Using
        Catch ex As Exception
            ' After the error message the caller gets 0, which it has to treat as "no row
            ' inserted".
            sql.SQL.DBErrorMessage(ex, text, "HMVSql.insertRow")
            Return 0
        End Try
    End Function

    Private Sub updateRow(table As String, columns As String, values() As Object, idx As Integer)
        ' The replacement turns "[A],[B]" into "[A] = ?,[B] = ?", and the appended " = ? WHERE
        ' [IDX] = ?" completes the last column and the key, giving "[A] = ?,[B] = ? WHERE [IDX] =
        ' ?".
        Dim text = "UPDATE [DALDEMEX].[dbo]." & table & " SET " & columns.Replace("],", "] = ?,") & " = ? WHERE [IDX] = ?"
        ' The key is appended after the column values because its "?" is the last placeholder in
        ' the text.
        sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, text, values.Concat({CObj(idx)}).ToArray())
    End Sub

    ''' <summary>Rows in the shape of sql.SQL.runSelectMultiColSql (column, row).</summary>
    Private Function readRows(text As String, ParamArray values() As Object) As String(,)
        ' The second dimension holds the rows because ReDim Preserve can only resize the last
        ' dimension. With no rows read, the array still has one row slot holding Nothing.
        Dim res(ColumnCount, 0) As String
        Try
            Using conn As New OleDb.OleDbConnection(sql.SQL.getConnectionString(sql.SQL.DefaultConnection))
                conn.Open()
                Using reader = newCommand(conn, text, values).ExecuteReader()
                    Dim i As Integer = 0
                    While reader.Read()
                        ' The array grows by one row for each record read; row i is added just
                        ' before it is filled.
                        ReDim Preserve res(ColumnCount, i)
                        For c As Integer = 0 To ColumnCount - 1
                            ' Convert.ToString turns DBNull into an empty string; dates and
                            ' numbers become text in the current culture.
                            res(c, i) = Convert.ToString(reader(c))
                        Next
                        i += 1
                    End While
                End Using
            End Using
        Catch ex As Exception
            ' On failure the message is shown and the rows read up to that point are returned.
            sql.SQL.DBErrorMessage(ex, text, "HMVSql.readRows")
        End Try
        Return res
    End Function

End Module

''' <summary>Termin.Kategorie codes of a prescription's appointments as its Termine grid shows them.</summary>
Public Enum eTerminStatus
    stNoShow = 1
    stChecked = 2
    stdummy = 6
End Enum

''' <summary>The same codes for FormHMVBVG, which compares their text (ToString gives the number).</summary>
Public NotInheritable Class SqlTerminStatus
    Public Const TERMIN_MISSED As Integer = eTerminStatus.stNoShow
    Public Const TERMIN_DONE As Integer = eTerminStatus.stChecked
    Public Const TERMIN_ID_NONE As Integer = eTerminStatus.stdummy
End Class
