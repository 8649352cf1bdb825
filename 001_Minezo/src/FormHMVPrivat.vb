' Declares the fields of a designer-generated partial Windows Forms class built on the DotNetBar
' Office2007Form. Plain text boxes hold the Heilmittel and diagnosis data, TextBoxX and
' DoubleInput fields hold Leistung and price values, and a SuperGridControl holds its column
' objects. Check boxes, a SuperValidator and a toolbar reload button complete the controls. Every
' control is declared Friend WithEvents so that handlers in the class can bind to its events with
' Handles clauses. Below the controls sit a fixed type code, three Boolean flags and a set of
' Integer keys; Boolean fields start as False and Integer fields start as 0 until other code in
' the class assigns them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormHMVPrivat
    Inherits DevComponents.DotNetBar.Office2007Form

    'Designer-Variable
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new TextBox instance moves any Handles-bound
    ''' handlers to that instance. Setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents TextBoxHeilmittelBeschreibung1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelMenge1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelAnzahlWoche1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This panel groups the Indikationsschluessel, ICD10, Diagnose and Befund boxes declared below
    ''' it, so moving or hiding the panel affects all four together.
    ''' </summary>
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
    ''' Columns 1 to 28 and the named columns further down are separate field references, and the
    ''' order in which they are declared does not set their display order in the grid.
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
    ''' These four boxes are independent CheckBox controls, so no declared constraint stops both fee
    ''' boxes from being checked at once.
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
    ''' <summary>
    ''' DoubleInput controls hold numeric values, unlike the plain text boxes above them; the
    ''' position-1 and position-2 price fields are declared as separate parallel sets.
    ''' </summary>
    Friend WithEvents TextBoxZuzahlg2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxEPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxZuzahlg1 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis1 As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' The validator is a field of its own, and any rule it applies is attached to controls at run
    ''' time.
    ''' </summary>
    Friend WithEvents SuperValidatorCheckPatient As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents Mittarbeiter As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn33 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Zuzahlung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Button As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents wahrgenommen As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridColumn34 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn35 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn36 As DevComponents.DotNetBar.SuperGrid.GridColumn

    ''' <summary>
    ''' The code is a String rather than an Integer, so comparisons against it are text comparisons:
    ''' "3" equals "3", but "03" does not.
    ''' </summary>
    Const __HMVTyp As String = "3" '"Privat"
    ''' <summary>
    ''' These flags are implicitly Private and begin as False. Other code has to set them to tell a
    ''' new Verordnung from a changed one.
    ''' </summary>
    Dim _NeueVerordnung As Boolean
    Dim _GeaenderteVerordnung As Boolean
    ''' <summary>
    ''' This flag starts as False, which lets grid setup detect whether it has already run.
    ''' </summary>
    Dim _GridInitialised As Boolean


    ''' <summary>
    ''' Each key starts at 0, so code reading one of them before assignment receives 0 rather than
    ''' Nothing.
    ''' </summary>
    Dim __PatientIDX As Integer
    Dim __ArztIDX As Integer

    Dim __VerordnungIDX As Integer

    'IDX Heilmittel Pos 1
    Dim __HeilmittelIDX_1 As Integer
    'IDX Heilmittel Pos 2
    Dim __HeilmittelIDX_2 As Integer
    'IDX Heilmittel Pos 3
    Dim __HeilmittelIDX_3 As Integer
    ''' <summary>
    ''' These two Hausbesuch keys are kept apart from positions 1 to 3 and each starts at 0.
    ''' </summary>
    Dim __HeilmittelIDX_Hausbesuch As Integer
    Dim __HeilmittelIDX_Hausbesuch2 As Integer

    ''' <summary>
    ''' The Verwaltung key and the Mittarbeiter key also start at 0 until they are assigned.
    ''' </summary>
    Dim __HeilmittelIDX_Verwaltung As Integer
    Dim __MittarbeiterIDX As Integer

    ''' <summary>
    ''' This field is an Integer key like the ones above it and also starts at 0.
    ''' </summary>
    Dim __Eigentuemr As Integer


End Class
