' Sets up the user form's per-instance state: a database update handler for user records, a
' password-visibility flag, two display slots and German status texts for unsaved or absent
' changes. The constructor builds the designer controls, and disposal releases the designer
' components before the base form.
Imports System.Security
Imports System.Security.Cryptography
Imports DevComponents.Editors.DateTimeAdv
Imports System.Data.SqlClient
Imports System.Security.AccessControl
Imports ErgoGuard


Partial Public Class FormUser
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    'Wird vom Windows Form-Designer benötigt.

    Private updateManager As New DBUpdateHandlerUser
    Private pw_Visible As Boolean = False
    ''' <summary>
    ''' Upper bound 1, so the array holds two slots, indices 0 and 1, each Nothing until assigned.
    ''' </summary>
    Dim vAnzeige(1) As cAnzeige
    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and the Nothing check covers a
            ' form where the designer created no component container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally disposes the base form even if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
