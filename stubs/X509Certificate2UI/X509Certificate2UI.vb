' Stands in for the framework's X509Certificate2UI (the Windows certificate dialog), which Mono leaves unimplemented.
' Linked as source into the parts that call it, so that the compiler takes it before System.Security's class.
Namespace Global.System.Security.Cryptography.X509Certificates

    Friend NotInheritable Class X509Certificate2UI

        ''' <summary>Shows the certificate's details as text in a modal window.</summary>
        Public Shared Sub DisplayCertificate(ByVal certificate As X509Certificate2)
            Using f As New Form With {.Text = certificate.Subject, .Width = 640, .Height = 420}
                f.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Text = certificate.ToString(True)})
                f.ShowDialog()
            End Using
        End Sub
    End Class

End Namespace
