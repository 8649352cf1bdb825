' Declares the controls and private state of a form that inherits DevComponents' Office2007Form.
' The controls include text boxes, two SuperGrid controls with many GridColumn objects, check
' boxes, required-field validators and tool-strip buttons. Because the class is Partial, these
' declarations merge at compile time with any other Partial declarations of FormHMV13 into one
' class. Every control field is Friend WithEvents, so methods in the class can attach to its
' events with Handles clauses. The Private fields at the end hold state that the rest of the class
' reads and writes.
Imports DevComponents.DotNetBar.Controls
Imports TX_Text_Control_Words_Express
Imports System.Data.OleDb
Imports DevComponents.Editors
Imports Minezo.Tools.Helper
Imports eGKarte
Imports import

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormHMV13
    Inherits DevComponents.DotNetBar.Office2007Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new control to one of these fields detaches Handles-based
    ''' handlers from the old instance and attaches them to the new one. Friend makes each control
    ''' reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents TextBoxHeilmittelMenge2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelAnzahlWoche2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelBeschreibung1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelMenge1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelAnzahlWoche1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupPanelDiagnose As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIndikationsschluessel As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxICD10 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiagnose As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBefund As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GridColumn1 to GridColumn28 are numbered in sequence, and the numbering resumes at
    ''' GridColumn33 further down. Each column is its own field, so code that refers to a column
    ''' must use its exact field name rather than a computed number.
    ''' </summary>
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn10 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn11 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn12 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn13 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn14 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn15 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn16 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn17 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn18 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn19 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn20 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn21 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn22 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn23 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn24 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn25 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn26 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn27 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn28 As DevComponents.DotNetBar.SuperGrid.GridColumn
    ''' <summary>
    ''' Plain CheckBox controls are independent of each other, unlike RadioButtons, so these
    ''' declarations allow any combination of them to be checked at once.
    ''' </summary>
    Friend WithEvents CheckBoxBVG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUnfall As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGebPflichtig As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGebFrei As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLeistung2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxLeistung1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field only holds the DevComponents validator instance. Which control it checks, and what
    ''' counts as empty, is decided where the validator is configured, not by this declaration.
    ''' </summary>
    Friend WithEvents RequiredFieldValidator16 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A ToolStripDropDownButton opens a menu of ToolStripMenuItem entries, such as the three
    ''' declared next, once they are added to its DropDownItems collection.
    ''' </summary>
    Friend WithEvents ToolStripButtonBedrucken As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TaxierungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxierungBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn33 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStripButtonHMVCheck As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' These column fields carry word names instead of numbers. The field name alone sets neither
    ''' the column's header text nor its data binding, so renaming a field changes only how code
    ''' refers to it.
    ''' </summary>
    Friend WithEvents Termin As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Status As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Zuzahlung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents IDX As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Button As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Mittarbeiter As DevComponents.DotNetBar.SuperGrid.GridColumn
    ''' <summary>
    ''' This is a second SuperGridControl next to SuperGridControl1. Each grid keeps its own rows
    ''' and columns, so filling one leaves the other unchanged.
    ''' </summary>
    Friend WithEvents SuperGridControlTermine As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents wahrgenommen As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents RequiredFieldValidator17 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents GridColumn34 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn35 As DevComponents.DotNetBar.SuperGrid.GridColumn

    ''' <summary>
    ''' The same value is kept once as a String and once as an Int32, so each form can be used
    ''' without conversion. Changing one constant without the other makes them disagree.
    ''' </summary>
    Const __HMVTyp As String = "13"
    Const __iHMVTyp As Int32 = 13
    ''' <summary>
    ''' Boolean fields default to False, so _NeueVerordnung, _GeaenderteVerordnung and
    ''' _GridInitialised read False until code sets them.
    ''' </summary>
    Private _NeueVerordnung As Boolean
    Private _GeaenderteVerordnung As Boolean
    Private _GridInitialised As Boolean
    ''' <summary>
    ''' Integer fields default to 0, so each of these index fields holds 0 until it is assigned.
    ''' Code that reads one must be able to tell that default apart from a real stored value.
    ''' </summary>
    Private __PatientIDX As Integer
    Private __ArztIDX As Integer
    Private __VerordnungIDX As Integer
    Private __HeilmittelIDX_1 As Integer
    Private __HeilmittelIDX_2 As Integer
    Private __HeilmittelIDX_3 As Integer
    Private __HeilmittelIDX_Hausbesuch As Integer
    Private __HeilmittelIDX_Hausbesuch2 As Integer
    Private __HeilmittelIDX_Verwaltung As Integer
    Private __MittarbeiterIDX As Integer
    Private __Eigentuemr As Integer

    ''' <summary>
    ''' A Date field defaults to Date.MinValue, so __GebDatum and __BefreitAb hold that value until
    ''' assigned. Any comparison made before assignment treats them as earlier than every real date.
    ''' </summary>
    Private __GebDatum As Date
    ''' <summary>
    ''' __FreiVerordnung and __FreiPatient are separate flags that both start False. Nothing in
    ''' these declarations ties them to each other or to __BefreitAb.
    ''' </summary>
    Private __FreiVerordnung As Boolean
    Private __FreiPatient As Boolean
    Private __BefreitAb As Date
End Class
