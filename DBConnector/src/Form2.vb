''' <summary>
''' The database connection wizard: the user enters server, catalog, user and password, may test them, and saves the
''' connection string encrypted with Simple3Des into DefaultFile (VerbindungsManager reads and decrypts that file).
''' </summary>
Public Class Form2
    Inherits Form

    ''' <summary>The file the connection is saved to; a bare name lands in the working folder.</summary>
    Public Property DefaultFile As String = "cipherText.txt"

    Private TextBoxHost, TextBoxDB, TextBoxUser, TextBoxPass, TextBoxFile As TextBox
    Private LabelResult As Label
    Private WithEvents ButtonTest, ButtonSave As Button

    Public Sub New()
        Text = "Datenbank-Verbindungsassistent"
        ClientSize = New Size(420, 250)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        TextBoxHost = AddField("Server", 0, "localhost")
        TextBoxDB = AddField("Katalog", 1, "ALGE")
        TextBoxUser = AddField("Benutzer", 2, "sa")
        TextBoxPass = AddField("Passwort", 3, "")
        TextBoxPass.UseSystemPasswordChar = True
        TextBoxFile = AddField("Datei", 4, "")
        LabelResult = New Label With {.Location = New Point(12, 150), .Size = New Size(396, 40)}
        ButtonTest = New Button With {.Text = "Testen", .Location = New Point(12, 205), .Width = 120}
        ButtonSave = New Button With {.Text = "Speichern", .Location = New Point(150, 205), .Width = 120}
        Dim ButtonCancel As New Button With {.Text = "Abbrechen", .Location = New Point(288, 205), .Width = 120, .DialogResult = DialogResult.Cancel}
        Controls.AddRange(New Control() {LabelResult, ButtonTest, ButtonSave, ButtonCancel})
        CancelButton = ButtonCancel
    End Sub

    Private Function AddField(caption As String, row As Integer, value As String) As TextBox
        Dim box As New TextBox With {.Location = New Point(120, 12 + row * 27), .Width = 288, .Text = value}
        Controls.Add(New Label With {.Text = caption, .Location = New Point(12, 15 + row * 27), .AutoSize = True})
        Controls.Add(box)
        Return box
    End Function

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
        TextBoxFile.Text = DefaultFile
    End Sub

    Private Function ConnectionString() As String
        Return "Provider=SQLNCLI11;Data Source=" & TextBoxHost.Text & ";Persist Security Info=True;Password=" & TextBoxPass.Text &
               ";User ID=" & TextBoxUser.Text & ";Initial Catalog=" & TextBoxDB.Text
    End Function

    ''' <summary>
    ''' Returns the first column of the first row as text and sets connected; when opening, executing or reading
    ''' fails, clears connected and returns the error text.
    ''' </summary>
    Public Function runSelectAtomicSql(conString As String, sql As String, ByRef connected As Boolean) As String
        Try
            Using con As New OleDbConnection(conString), cmd As New OleDbCommand(sql, con)
                con.Open()
                Using reader As OleDbDataReader = cmd.ExecuteReader()
                    reader.Read()
                    connected = True
                    Return reader.Item(0).ToString()
                End Using
            End Using
        Catch ex As Exception
            connected = False
            Return ex.Message
        End Try
    End Function

    Private Sub ButtonTest_Click(sender As Object, e As EventArgs) Handles ButtonTest.Click
        Dim connected As Boolean
        Dim result As String = runSelectAtomicSql(ConnectionString(), "SELECT DB_Version FROM DB_Version", connected)
        LabelResult.ForeColor = If(connected, Color.Green, Color.Red)
        LabelResult.Text = If(connected, "Verbindung hergestellt, Datenbank Version " & result.TrimEnd(), "Keine Verbindung: " & result)
    End Sub

    Private Sub ButtonSave_Click(sender As Object, e As EventArgs) Handles ButtonSave.Click
        IO.File.WriteAllText(TextBoxFile.Text, New Simple3Des("YOUR_PASSWORD").EncryptData(ConnectionString()))
        DialogResult = DialogResult.OK
    End Sub

End Class
