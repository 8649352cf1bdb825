' Declares the designer part of a DevComponents Office2007Form, along with the form's constants
' and private state fields. The controls are labels, text boxes, group panels, check boxes, a date
' input, a SuperGrid with its columns, and the Minezo UCPatientSelector and UCArztSelector
' controls. Every control field is Friend WithEvents, so handlers in the class can bind to it with
' Handles clauses, and other code in the assembly can read or set it directly. The state fields
' get no initial values here, so they keep the Visual Basic defaults until code in the class
' assigns them.
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports TX_Text_Control_Words_Express.My.Resources
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.SuperGrid
Imports System.ComponentModel
Imports DevComponents.Schedule.Model
Imports System.Windows.Forms
Imports import
Imports DevComponents.DotNetBar.Controls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormHMVBVG
    Inherits DevComponents.DotNetBar.Office2007Form

    'Componentenelement wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the fields are WithEvents, assigning a new control to one detaches its Handles
    ''' bindings from the old instance and attaches them to the new one. The Windows Forms designer
    ''' rewrites this declaration list when the form is edited, so hand changes in this region can
    ''' be overwritten.
    ''' </summary>
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXBelegnummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXRechnungsnummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupBoxPatientArzt As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBox_Kasse As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Status As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_VersNr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKasseIK As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_GebDatum As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupPanelHeilmittel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxHeilmittelBeschreibung2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelMenge2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelAnzahlWoche2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelBeschreibung1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelMenge1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelAnzahlWoche1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupPanelDiagnose As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiagnose As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each grid column has its own field, including the separately named wahrgenommen,
    ''' IKUnfallvers and Bemerkung columns. This lets code reach a column's settings by field
    ''' reference instead of looking it up by index or name in the grid's column collection.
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
    Friend WithEvents TextBoxLeistung2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxLeistung1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents wahrgenommen As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ButtonXGenehmigung As DevComponents.DotNetBar.ButtonX
    ''' <summary>
    ''' UcPatientSelector1 and UcArztSelector1 are user controls from the Minezo namespace, and
    ''' DataSetUCPatientenSelector1 is a Minezo dataset component declared beside them. All three
    ''' are plain fields, so the form keeps one instance of each unless code reassigns them.
    ''' </summary>
    Friend WithEvents UcPatientSelector1 As Minezo.UCPatientSelector
    Friend WithEvents DataSetUCPatientenSelector1 As Minezo.DataSetUCPatientenSelector
    Friend WithEvents UcArztSelector1 As Minezo.UCArztSelector
    Friend WithEvents TextBoxBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXSelectBG As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBoxGebPflichtig and CheckBoxGebFrei are two independent CheckBox controls. Nothing in
    ''' their declaration makes them mutually exclusive, so both, one or neither can be checked
    ''' unless handler code enforces a rule.
    ''' </summary>
    Friend WithEvents CheckBoxGebPflichtig As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGebFrei As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents IKUnfallvers As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Bemerkung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' DateTimeInputUnfalltag holds its value as a Date rather than as text, unlike the surrounding
    ''' TextBox fields, so code reading it gets no string to parse.
    ''' </summary>
    Friend WithEvents DateTimeInputUnfalltag As DevComponents.Editors.DateTimeAdv.DateTimeInput

    ''' <summary>
    ''' __HMVTyp and __iHMVTyp carry the same value, one as a String and one as an Integer. Changing
    ''' one without the other would let them disagree wherever both are used.
    ''' </summary>
    Const __HMVTyp As String = "20"
    Const __iHMVTyp As Integer = 20

    ''' <summary>
    ''' These flags are class-level Dim fields, which makes them Private, and they start as False.
    ''' Nothing in the declarations ties _NeueVerordnung and _GeaenderteVerordnung together, so both
    ''' can be True at once if code sets them that way.
    ''' </summary>
    Dim _NeueVerordnung As Boolean
    Dim _GeaenderteVerordnung As Boolean
    Dim _GridInitialised As Boolean

    ''' <summary>
    ''' The IDX integers start at 0, and code that reads them before they are assigned sees 0.
    ''' </summary>
    Dim PatientIDX As Integer
    Dim __ArztIDX As Integer
    Dim VerordnungIDX As Integer

    ''' <summary>
    ''' There is one integer per Heilmittel slot: three numbered slots, two Hausbesuch slots and one
    ''' Verwaltung slot, each starting at 0. They are separate fields rather than an array, so
    ''' adding a slot means adding another field.
    ''' </summary>
    Dim HeilmittelIDX_1 As Integer
    Dim HeilmittelIDX_2 As Integer
    Dim HeilmittelIDX_3 As Integer
    Dim HeilmittelIDX_Hausbesuch As Integer
    Dim HeilmittelIDX_Hausbesuch2 As Integer
    Dim HeilmittelIDX_Verwaltung As Integer
    ''' <summary>
    ''' __MittarbeiterIDX and __Eigentuemr are further Private integers that are also 0 until
    ''' assigned.
    ''' </summary>
    Dim __MittarbeiterIDX As Integer
    Dim __Eigentuemr As Integer

    ''' <summary>
    ''' __GebDatum starts as Date.MinValue, the Visual Basic default for Date. An unset value can
    ''' therefore be detected by comparing it with Date.MinValue or with Nothing, which converts to
    ''' the same value for a Date.
    ''' </summary>
    Dim __GebDatum As Date

    ''' <summary>
    ''' __FreiVerordnung and __FreiPatient start as False, and __BefreitAb starts as Date.MinValue.
    ''' The flags and the date are independent fields, so a True flag does not by itself mean that
    ''' __BefreitAb has been assigned.
    ''' </summary>
    Dim __FreiVerordnung As Boolean
    Dim __FreiPatient As Boolean
    Dim __BefreitAb As Date
End Class
