' Holds the designer-managed declarations of a form built on the DotNetBar Office2007Form that
' also implements ALGEForm. Two AdvTree grids with column headers, nodes, node connectors and
' element styles sit beside labels, a super tooltip, a toolbar button and a status label.
' Declaring them WithEvents lets Handles clauses bind their events. Beside the controls it keeps
' form state: an update handler created with the form, the selected patient's index, a flag and
' two texts.
Imports System.Drawing.Printing
Imports VerordnugVorlagen.HMVorlagenData
Imports MultiPrivat.PrivatAbrechnung
Imports VerordnugVorlagen.Sonstiges

Imports Einzel302.TI.FehlerCodes
Imports TIFehlerCodeBehandlung

Imports Multi302
Imports TISignatur

Imports RSAEncryption
Imports diCrSysPKINet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPKartei
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SuperTooltipHilfe As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents AdvTreeVerordnungen As DevComponents.AdvTree.AdvTree
    Friend WithEvents Node1 As DevComponents.AdvTree.Node
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ColumnHeader4 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader5 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader6 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader7 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader8 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader9 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader10 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ColumnHeader11 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents AdvTreeBehandlungen As DevComponents.AdvTree.AdvTree
    Friend WithEvents Datum As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents Therapeut As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents VerordnungNr As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents Node2 As DevComponents.AdvTree.Node
    Friend WithEvents NodeConnector2 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ToolStripButtonGeheZu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabelEinfügefehler As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Created by a field initializer with New, so each form instance gets its own handler as soon
    ''' as it is constructed.
    ''' </summary>
    Private updateManager As New DBUpdateHandlerPKartei
    ''' <summary>Der aktuell ausgewählte Patient</summary>
    Public Patient_IDX As Integer
    ''' <summary>
    ''' Starts as False, the Boolean default, until code sets it.
    ''' </summary>
    Private isInInit As Boolean
    ''' <summary>
    ''' This and the next text field start as Nothing until assigned.
    ''' </summary>
    Private txtNoChanges As String
    Private txtChangesMade As String

    ''' <summary>
    ''' A class-level Dim declares a private field, which starts as False.
    ''' </summary>
    Dim MouseIsDown As Boolean
End Class
