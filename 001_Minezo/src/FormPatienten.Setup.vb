' Partial form class whose constructor builds the designer controls, and which keeps an update
' handler and two German messages that say whether unsaved record changes exist.
Imports tessnet2
Imports DevComponents.DotNetBar
Imports Minezo.tools
Imports System.Security.Cryptography
Imports System.Net.WebRequestMethods
Imports DevComponents.DotNetBar.Controls


Partial Public Class FormPatienten
    Implements ALGEForm

#Region "Felder"
    Private updateManager As New DBUpdateHandlerPatienten
    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

#End Region

    ''' <summary>
    ''' The form's controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
