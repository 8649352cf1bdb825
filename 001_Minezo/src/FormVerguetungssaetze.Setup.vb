' Holds the form's state flags, record update handler, status messages and disposal.
Option Strict On
Option Explicit On

Partial Public Class FormVerguetungssaetze
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    'Wird vom Windows Form-Designer benötigt.

    Private initDone As Boolean = False
    Private tableVisible As Boolean = True
    ''' <summary>
    ''' Field initializers run before the constructor body, so the handler exists before
    ''' InitializeComponent is called.
    ''' </summary>
    Private updateManager As DBUpdateHandlerVSaetze = New DBUpdateHandlerVSaetze()
    Private ListenPropertyChanged As Boolean = False

    Private txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Private txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block ensures the base form is disposed even if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
