''' <summary>The plug-in's entry for Minezo: its button opens Form1.</summary>
Public Class Plugin
    Inherits Minezo.FormPlugin(Of Form1)

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Rezeptarchiv"
        End Get
    End Property
End Class
