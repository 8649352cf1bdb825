''' <summary>
''' The KoDat import assistant (mainForm, after the Ko2XML.exe check): the user picks the insurers' catalogue file
''' (Kostenträgerdatei); Ko2XML.exe from the EdiParseExe folder converts it into Kodat\KoDat.xml beside the program (where
''' KoDat looks for it, KoDat.FormMain.createDirectorySystem makes the folder), which becomes the program's KoDat file.
''' </summary>
Public Class AssiKodatImport
    Inherits Form

    Private ReadOnly TextBoxFile As New TextBox With {.Name = "TextBoxFile", .Dock = DockStyle.Top}
    Private WithEvents ButtonFile As New Button With {.Name = "ButtonFile", .Text = "...", .Dock = DockStyle.Top}
    Private WithEvents ButtonImport As New Button With {.Name = "ButtonImport", .Text = "Import", .Dock = DockStyle.Bottom}

    Public Sub New()
        Name = "AssiKodatImport"
        Text = Name
        ClientSize = New Size(420, 90)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        Controls.AddRange(New Control() {ButtonImport, ButtonFile, TextBoxFile})
    End Sub

    Private Sub ButtonFile_Click(sender As Object, e As EventArgs) Handles ButtonFile.Click
        Using dlg As New OpenFileDialog
            If dlg.ShowDialog(Me) = DialogResult.OK Then TextBoxFile.Text = dlg.FileName
        End Using
    End Sub

    Private Sub ButtonImport_Click(sender As Object, e As EventArgs) Handles ButtonImport.Click
        KoDat.FormMain.createDirectorySystem()
        Dim xmlFile As String = EXEC_PATH & "\Kodat\KoDat.xml"
        tools.tools.ShellExec(My.Settings.EdiParseExe & "\Ko2XML.exe", "-i """ & TextBoxFile.Text & """ -o """ & xmlFile & """")
        If Not IO.File.Exists(xmlFile) Then
            UserErr("Die Kostenträgerdatei konnte nicht umgewandelt werden:" & vbCrLf & TextBoxFile.Text, "Edifact Parser Fehler")
            Return
        End If
        My.Settings.KoDatXMLFile = xmlFile
        My.Settings.Save()
        If mainForm.mainProperties IsNot Nothing Then mainForm.mainProperties.KoDatFile = xmlFile
        DialogResult = DialogResult.OK
    End Sub

End Class
