Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Relative default paths count from the program's folder (Mono finds relative paths with "\" in them
        ' only once they are absolute).
        Private Sub MySettings_SettingsLoaded(sender As Object, e As Global.System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            For Each name As String In {"Datenpfad", "DrabenorInstallpath", "KonfigFile", "SqlCmd", "Template", "TemplateAblagePath"}
                Me(name) = IO.Path.GetFullPath(IO.Path.Combine(Global.System.Windows.Forms.Application.StartupPath, Me(name)))
            Next
        End Sub

        Private Sub MySettings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            Global.tools.tools.keepDefaultSettings(Me)
        End Sub

    End Class
End Namespace
