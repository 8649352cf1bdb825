' Partial form class built on the DotNetBar Office2007 form that implements ALGEForm, holding
' three text box controls, an update handler created with each form instance, and two German
' status messages that report whether record changes exist.
Imports DevComponents.DotNetBar.Validator
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormAerzte
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, not on finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Email_geschTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Email_privTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents WebTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX

    Private updateManager As New DBUpdateHandlerAerzte


#Region "Nachrichten"
    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"
#End Region

End Class
