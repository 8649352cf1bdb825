Imports sql.sql
Imports tools.tools

Public Class FormLogin

    ''' <summary>
    ''' Set True only by Cancel and reset on Load, so a caller can tell a cancel from a login; a
    ''' wrong password leaves it unchanged.
    ''' </summary>
    Public cancelButtonPressed As Boolean = False

    Private Sub CheckPW()

        Dim password As String
        Dim pw As String
        Dim Sqlcmd As String

        ' Single quotes in the chosen name are doubled so it stays one SQL string literal; each
        ' query below builds its WHERE clause the same way.
        Sqlcmd = "SELECT PwdMd5 FROM Benutzer WHERE Vorname = '" & ComboBox1.Text.Replace("'", "''") & "'"
        password = runSelectAtomicSql("Jalnevan32", Sqlcmd)

        pw = Jalnevan.MD5StringHash(PasswordTextBox.Text)

        ' Compares MD5 hashes, not plain text; an empty stored value also lets the user in,
        ' whatever was typed.
        If password = pw Or password = "" Then
            cancelButtonPressed = False
            currentUser.UserName = ComboBox1.Text
            Sqlcmd = "SELECT Berechtigungen FROM Benutzer WHERE Vorname = '" & ComboBox1.Text.Replace("'", "''") & "'"
            Dim rght As String
            rght = runSelectAtomicSql("Jalnevan32", Sqlcmd)
            currentUser.Rights = rght

            Sqlcmd = "SELECT Zusatzoption FROM Benutzer WHERE Vorname = '" & ComboBox1.Text.Replace("'", "''") & "'"
            currentUser.LEGruppe = runSelectAtomicSql("Jalnevan32", Sqlcmd)

            Sqlcmd = "SELECT lfdnr FROM Benutzer WHERE Vorname = '" & ComboBox1.Text.Replace("'", "''") & "'"
            ' lfdnr passes through saveCastToInteger to become the index used by loadUserSetting
            ' and the patient overview.
            Dim idx As Integer = saveCastToInteger(runSelectAtomicSql("Jalnevan32", Sqlcmd))
            currentUser.UserIDX = idx

            Sqlcmd = "SELECT Kalenderfarbe FROM Benutzer WHERE Vorname = '" & ComboBox1.Text.Replace("'", "''") & "'"
            currentUser.Kalenderfarbe = runSelectAtomicSql("Jalnevan32", Sqlcmd)


            If My.Settings.LoginLog Then
                logfile.log("Benutzer angemeldet: ", currentUser.UserName)
            End If
            Call loadUserSetting(idx)
            Me.Close()
            FormKalender.initPatientenUebersicht(currentUser.UserIDX)
            mainForm.Show()


        Else
            ' On a mismatch the error label shows and the password clears; typing again hides the
            ' label.
            Label1.Visible = True
            PasswordTextBox.Clear()


        End If
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        Call CheckPW()
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        cancelButtonPressed = True
        Me.Close()
        ' mainForm is shown on cancel too, so it opens whether or not anyone logged in.
        mainForm.Show()
    End Sub

    Private Sub PasswordTextBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles PasswordTextBox.TextChanged
        Label1.Visible = False
    End Sub

    Private Sub PasswordTextBox_PreviewKeyDown(sender As System.Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PasswordTextBox.PreviewKeyDown
        If e.KeyCode = Keys.Enter Then
            Call CheckPW()
        End If
    End Sub

    Private Sub FormLogin_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        cancelButtonPressed = False
        ComboBox1.Text = My.Settings.LastUser
        PasswordTextBox.Clear()

        ' Shows the text after the first '=' in DatabaseInfo(1), up to any second '=', as the
        ' database name.
        Dim dbinfo() As String = DatabaseInfo(1).Split(New Char() {"="c})
        LabelDatenbank.Text = "Datenbank: " & dbinfo(1)


    End Sub

    Private Sub FormLogin_Deactivate(sender As Object, e As System.EventArgs) Handles MyBase.Deactivate, Me.FormClosing
        ' Also handles deactivation, so the name is copied to LastUser, which Load reads back,
        ' even while the form stays open.
        My.Settings.LastUser = ComboBox1.Text
    End Sub

End Class
