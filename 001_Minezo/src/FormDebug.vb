' Debug form that keeps a checkbox and the shared SQL extended-debugging flag in step. Its buttons
' save and load the current user's settings, drop or check the "UP_Test" profile table, and open a
' multi-select patient selector.
Imports DevComponents.DotNetBar.SuperGrid
Public Class FormDebug
    Private Sub FormDebug_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The checkbox starts out showing the flag's current value. Setting Checked here raises
        ' CheckStateChanged, which writes the same value back.
        If sql.SQL.ErweitertesDebugging = True Then
            CheckBoxSqlDebug.Checked = True
        Else
            CheckBoxSqlDebug.Checked = False
        End If

    End Sub
    Private Sub NameValid(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' CType throws InvalidCastException if e is not a UCPatientSelectorEventArgs.
        Dim whatIsIt = CType(e, UCPatientSelectorEventArgs)
        Dim idxvar = whatIsIt.idx
    End Sub

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        UserProfile.saveUserSettings(Jalnevan.currentUser.UserIDX)
    End Sub

    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        ' This uses the same fixed table name as ButtonX3, so ButtonX3 reports on the table
        ' dropped here.
        UserProfile.dropUserTable("UP_Test")
    End Sub
    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        If UserProfile.userProfileExists("UP_Test") Then
            TextBoxXTabelleVorhanden.Text = "Tabelle vorhanden"
        Else
            TextBoxXTabelleVorhanden.Text = "Tabelle NICHT vorhanden"
        End If
    End Sub

    Private Sub ButtonX4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX4.Click
        UserProfile.loadUserSetting(Jalnevan.currentUser.UserIDX)
    End Sub

    ''' <summary>
    ''' Every state change, including the one made during Load, copies the checkbox into the shared
    ''' flag.
    ''' </summary>
    Private Sub CheckBoxSqlDebug_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxSqlDebug.CheckStateChanged
        If CheckBoxSqlDebug.Checked Then
            sql.SQL.ErweitertesDebugging = True
        Else
            sql.SQL.ErweitertesDebugging = False
        End If
    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        ' Using disposes the dialog once ShowDialog returns, and the selection is not read here.
        Using selector As New FormPatientSelectOnly
            selector.multiselect = True
            selector.ShowDialog()
        End Using
    End Sub
End Class
