' Settings dialog that lets the user edit mainForm.mainProperties in a property grid, then calls
' setValues and save on it when closed.
Imports DevComponents.DotNetBar

Public Class FormMainSettings
    Private Sub FormMainSettings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        mainForm.mainProperties.setValues()
        mainForm.mainProperties.save()
    End Sub

    Private Sub FormMainSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PropertyGridMain.SelectedObject = mainForm.mainProperties

    End Sub
End Class
