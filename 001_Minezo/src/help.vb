''' <summary>The manual in mainForm's help panel (HelpBrowser): shows the chapter of a screen (0 users, 100 patients, 200 doctors and insurers).</summary>
Public Module help

    Public Sub setHelpScreen(ByVal id As Integer)
        mainForm.HelpBrowser.Navigate(System.AppDomain.CurrentDomain.BaseDirectory() & "Hilfe\hilfe.html#" & id.ToString)
    End Sub

End Module
