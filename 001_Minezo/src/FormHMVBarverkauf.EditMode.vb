' Switches the form's input area between editable and read-only by setting Enabled on the same
' four controls, three group containers and one combo box, together.
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports DevComponents.Editors
Imports DevComponents.AdvTree
Imports Zen.Barcode
Imports TXTextControl
Imports System.Drawing.Printing
Imports eGKDialog.GDTConnector
Imports eGKDialog.M2DOC
Imports eGKDialog.eGKService
Imports eGKDialog.Base64Util
Imports eGKDialog
Imports TXTextControl.Word
Imports TXTextControl.DocumentServer.PDF
Imports VerordnungVorlagen
Imports diCrSysPKINet

Partial Public Class FormHMVBarverkauf
    Inherits Office2007Form

    'wahrscheints unötig weil neu erfunden
    Private Sub enableEdit()
        ' Disabling a container in Windows Forms also disables every control inside it, so these
        ' four assignments govern the whole input area.
        GroupBoxPatientArzt.Enabled = True
        GroupPanelVerordnung.Enabled = True
        GroupPanelHeilmittel.Enabled = True
        ComboBoxExEigentuemer.Enabled = True
    End Sub


    ''' <summary>
    ''' Mirrors enableEdit with the same four controls. Keep both lists matched when adding a
    ''' control, or one mode will leave it in the wrong state.
    ''' </summary>
    Private Sub disableEdit()
        GroupBoxPatientArzt.Enabled = False
        GroupPanelVerordnung.Enabled = False
        GroupPanelHeilmittel.Enabled = False
        ComboBoxExEigentuemer.Enabled = False
    End Sub


End Class
