''' <summary>
''' Lists the prescriptions of one patient (opened from the patient window).
''' </summary>
Public Class FormRezepteAnzeigen

    ''' <summary>
    ''' Set by SetPatientIDX and read only on Load, so it must be set before the window is first
    ''' shown; otherwise the query asks for patient 0.
    ''' </summary>
    Private patientIDX As Integer

    Public Sub SetPatientIDX(ByVal patientIDX As Integer, ByVal name As String)
        Me.patientIDX = patientIDX
        Text = "Verordnungen von " & name
    End Sub

    Private Sub FormRezepteAnzeigen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim table As New DataTable
        Try
            Using conn As New OleDb.OleDbConnection(sql.SQL.getConnectionString(sql.SQL.DefaultConnection))
                Dim cmd As New OleDb.OleDbCommand("SELECT IDX, Rezept_Datum, HMVTyp, Anzahl, ICD, Diagnose, Behandlungsbegin, freigegeben, abgerechnet " &
                                                  "FROM Behandlungen_ERGO_64 WHERE Patient = ? ORDER BY Rezept_Datum DESC", conn)
                ' OleDb binds each "?" by position, not by name, so this parameter fills the one
                ' placeholder.
                cmd.Parameters.AddWithValue("Patient", patientIDX)
                Dim adapter As New OleDb.OleDbDataAdapter(cmd)
                adapter.Fill(table)
            End Using
        Catch ex As Exception
            UserMessageDataSetFillException(ex)
        End Try
        ' Bound even after a failed Fill, showing whatever rows were read, possibly none.
        DataGridViewRezepte.DataSource = table
    End Sub

End Class
