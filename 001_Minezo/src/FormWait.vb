''' <summary>The small "busy" window that class wait shows on its own thread while a long task runs.</summary>
Public Class FormWait
    Inherits Form

    Public Sub New()
        Name = "FormWait"
        Text = Name
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(260, 40)
        ControlBox = False
        ShowInTaskbar = False
        TopMost = True
        Controls.Add(New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Fill})
    End Sub

End Class
