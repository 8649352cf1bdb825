''' <summary>
''' Stores the main license key and the chosen license file name in the registry through ini and
''' passes them to lizenzmanager. The key is set on lizenzmanager before CheckInitial runs, so the
''' check sees the new value. Only the bare file name, without its folder, is stored, shown and
''' passed on.
''' </summary>
Public Class FormLizenzen

    Private Sub ButtonSaveMainLIC_Click(sender As Object, e As EventArgs) Handles ButtonSaveMainLIC.Click
        ini.SaveStartValueToRegistry("Main_Lic_Key", TextBoxMainLIC.Text)

        lizenzmanager.ForeignMainLicKey = TextBoxMainLIC.Text

        lizenzmanager.CheckInitial()
    End Sub


    Private Sub TextBoxAbrechnungLIC_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBoxX1Lizenzfile_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxX1Lizenzfile.ButtonCustomClick
        Dim licOpenFileDialog As New OpenFileDialog
        licOpenFileDialog.Title = "Lizenzfile Auswählen"
        licOpenFileDialog.InitialDirectory = "C:\"
        licOpenFileDialog.Filter = "Lizenzfiles (*lic) |*.lic"
        licOpenFileDialog.FilterIndex = 1
        licOpenFileDialog.RestoreDirectory = True

        If licOpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim lic As String = FileNameWithoutPath(licOpenFileDialog.FileName)
            TextBoxX1Lizenzfile.Text = lic
            ini.SaveStartValueToRegistry("LIC_File", lic)
            lizenzmanager.LICFile = lic
        End If


    End Sub


End Class
