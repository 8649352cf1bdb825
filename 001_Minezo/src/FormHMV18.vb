' Declares the controls and state of a Windows Forms form built on DevComponents DotNetBar: plain
' text boxes and check boxes, DotNetBar text and double-valued inputs, two SuperGrid grids with
' their columns, validation components, and selector controls of the project's own types. Beside
' the controls it keeps a type code held twice as constants, Boolean flags for new, changed and
' grid-ready state, integer keys for related records, and dates and flags that start at their
' language defaults until assigned.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.Editors
Imports DevComponents.WinForms
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports eGKarte.eGKSchnittstelle
Imports System.Drawing.Printing
Imports TX_Text_Control_Words_Express


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormHMV18
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so handler methods can attach to its events with
    ''' Handles clauses. Friend scope lets other code in the same assembly reach the control
    ''' directly.
    ''' </summary>
    Friend WithEvents TextBoxHeilmittelMenge1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelAnzahlWoche1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupPanel is a DotNetBar container control.
    ''' </summary>
    Friend WithEvents GroupPanelDiagnose As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIndikationsschluessel As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' The first grid's columns are numbered one to twenty-eight, so a column's content cannot be
    ''' read from its field name.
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
    ''' Each check box holds a single independent Boolean state.
    ''' </summary>
    Friend WithEvents CheckBoxBVG As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUnfall As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGebPflichtig As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGebFrei As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBoxX is the DotNetBar text box, used here beside plain Windows Forms text boxes.
    ''' </summary>
    Friend WithEvents TextBoxLeistung2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxLeistung1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' DoubleInput controls hold numeric Double values, not free text, so amounts read from them
    ''' need no string parsing.
    ''' </summary>
    Friend WithEvents TextBoxZuzahlg2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxEPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxZuzahlg1 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis1 As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' SuperValidator runs the attached validators, and ErrorProvider and Highlighter are the
    ''' standard and DotNetBar ways to mark controls that fail.
    ''' </summary>
    Friend WithEvents SuperValidatorCheckPatient As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    ''' <summary>
    ''' A RequiredFieldValidator flags a control whose input is left empty.
    ''' </summary>
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ToolStripButtonHMVCheck As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Unlike the first grid, this grid's columns are named by their content rather than numbered.
    ''' </summary>
    Friend WithEvents SuperGridControlTermine As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents IDX As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Termin As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Mittarbeiter As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Status As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Zuzahlung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Button As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents wahrgenommen As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ButtonXGenehmigung As DevComponents.DotNetBar.ButtonX
    Friend WithEvents UcPatientSelector1 As UCPatientSelector
    Friend WithEvents DataSetUCPatientenSelector1 As DataSetUCPatientenSelector
    Friend WithEvents UcArztSelector1 As UCArztSelector
    Friend WithEvents RequiredFieldValidator17 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents TextBoxBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents Bemerkung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GridColumn34 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents TextBoxXBefund As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXDiagnose As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RequiredFieldValidator13 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents TextBoxXICD10 As DevComponents.DotNetBar.Controls.TextBoxX

    'Hilverordnung Typ 18
    'Konstanten
    Private Const __HMVTyp As String = "18"
    ''' <summary>
    ''' The string and integer constants hold the same type code, 18, in two forms. Changing one
    ''' without the other would give two different codes for the same form.
    ''' </summary>
    Private Const __iHMVTyp As Integer = 18

    'Variablen
    Private _NeueVerordnung As Boolean
    ''' <summary>
    ''' Both flags start as False until assigned, so a form that never sets them reads as neither
    ''' new nor changed.
    ''' </summary>
    Private _GeaenderteVerordnung As Boolean
    ''' <summary>
    ''' Starts as False, so any check on it treats the grid as not yet initialised until the flag is
    ''' set.
    ''' </summary>
    Private _GridInitialised As Boolean

    ''' <summary>
    ''' Every key field here is an Integer that starts at 0 until assigned, so a 0 cannot be told
    ''' apart from a never-set key by its value alone.
    ''' </summary>
    Private __PatientIDX As Integer
    Private __ArztIDX As Integer
    Private __VerordnungIDX As Integer
    ''' <summary>
    ''' Three numbered keys plus separate ones for the two Hausbesuch entries and the Verwaltung
    ''' entry give six Heilmittel keys in all, each held independently.
    ''' </summary>
    Private __HeilmittelIDX_1 As Integer
    Private __HeilmittelIDX_2 As Integer
    Private __HeilmittelIDX_3 As Integer
    Private __HeilmittelIDX_Hausbesuch As Integer
    Private __HeilmittelIDX_Hausbesuch2 As Integer
    Private __HeilmittelIDX_Verwaltung As Integer
    Private __MittarbeiterIDX As Integer
    Private __Eigentuemr As Integer
    ''' <summary>
    ''' A Date field left unassigned holds Date.MinValue, so any age or range check against it must
    ''' account for that default.
    ''' </summary>
    Private __GebDatum As Date

    ''' <summary>
    ''' Both exemption flags start as False, so an unset form reads as not exempt.
    ''' </summary>
    Private __FreiVerordnung As Boolean
    Private __FreiPatient As Boolean
    ''' <summary>
    ''' Like the birth date, this stays at Date.MinValue until assigned, so any comparison with an
    ''' unset value places it before every real date.
    ''' </summary>
    Private __BefreitAb As Date

End Class
