' Declares the fields behind the form's controls and its own record state, as one part of the
' partial form class; the attribute marks the class as designer generated. Each control field is
' declared WithEvents, so Handles clauses anywhere in the class can attach to it, and those
' handlers move to whatever object is later assigned to the field. Data reaches the controls
' through binding sources tied to two separate typed datasets, and table adapters fill those
' datasets. After the controls come a type constant, two edit-mode flags, a grid-ready flag and a
' group of integer record keys that other members of the class read and write.
Imports DevComponents.DotNetBar
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormHMVBarverkauf
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' These grid columns are numbered only by declaration order, so the number does not tell which
    ''' column of which grid a field belongs to. Because they are WithEvents fields, renaming one
    ''' also breaks any Handles clause that names it.
    ''' </summary>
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
    ''' The four check boxes are independent Boolean controls; nothing declared here keeps them
    ''' mutually exclusive, so any such rule must be enforced where their values are read.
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
    ''' The controls come in numbered pairs, with suffix 1 and suffix 2 for the service text and the
    ''' price, total and co-payment inputs, so code that handles one line should be mirrored for the
    ''' other.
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
    ''' DoubleInput editors hold Double values, not Decimal, so sums built from them carry binary
    ''' rounding unless they are rounded explicitly. TextBoxEPreis1 is declared further down, apart
    ''' from its siblings.
    ''' </summary>
    Friend WithEvents TextBoxZuzahlg2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxEPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxZuzahlg1 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis1 As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' Each SuperValidator here comes with its own ErrorProvider and Highlighter, giving four
    ''' separate groups, so one group can be validated and cleared without touching the markers of
    ''' another.
    ''' </summary>
    Friend WithEvents SuperValidatorCheckPatient As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    ''' <summary>
    ''' The required-field validators are not numbered in order and skip several numbers, so a
    ''' validator's number does not show which group or which control it checks.
    ''' </summary>
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator5 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator6 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents SuperValidatorCheckArzt As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents SuperValidatorCheckHMMenge1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider3 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter3 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents SuperValidatorCheckHMMenge2 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter4 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator7 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    ''' <summary>
    ''' DateTimeInput fields expose a DateTime value, so date comparisons and storage use that type
    ''' rather than parsed text.
    ''' </summary>
    Friend WithEvents TextBoxRezeptDatum As DevComponents.Editors.DateTimeAdv.DateTimeInput
    ''' <summary>
    ''' Delete icons are declared only for the numbers 2 through 5, so any loop or lookup built from
    ''' these names must start at 2.
    ''' </summary>
    Friend WithEvents PictureBoxHMDelete5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxHMDelete4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxHMDelete3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxHMDelete2 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxBehandlungsbegin As DevComponents.Editors.DateTimeAdv.DateTimeInput
    ''' <summary>
    ''' The tool strip holds two groups of buttons: new, save, edit, cancel edit and delete, then
    ''' first, previous, next and last for stepping through records. The edit-mode flags below are
    ''' what tell these two groups apart in state.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonNeueVerordnung1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSpeichern1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBearbeiten1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBearbeitenAbbrechen1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonLoeschen1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonErster As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonVorheriger As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNaechster As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonLetzter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The count text box and the total label are the only place the tool strip shows the record
    ''' position, so navigation code has to refresh them after every move.
    ''' </summary>
    Friend WithEvents ToolStripTextBoxCount As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabelGesamt As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' This adapter comes from the TX_Text_Control_Words_Express namespace. That namespace has its
    ''' own DataSet1TableAdapters, separate from Minezo.DataSet1TableAdapters further down. Both
    ''' share the simple name DataSet1, so references must stay fully qualified to reach the right
    ''' one.
    ''' </summary>
    Friend WithEvents TextbstTableAdapter1 As TX_Text_Control_Words_Express.DataSet1TableAdapters.textbstTableAdapter
    Friend WithEvents TextBoxEPreis1 As DevComponents.Editors.DoubleInput
    Friend WithEvents GridColumn31 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents RequiredFieldValidator15 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ToolStripButtonBedrucken As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBoxBarCode As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExEigentuemer As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' This binding source serves the Minezo.DataSet1 instance declared below, not the dataset
    ''' behind the text adapter above.
    ''' </summary>
    Friend WithEvents DataSet1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' DataSet1 and MinezoDataSet are two distinct typed datasets. Each binding source and
    ''' adapter belongs to the dataset named in its type, and rows from one cannot be added to the
    ''' tables of the other.
    ''' </summary>
    Friend WithEvents DataSet1 As Minezo.DataSet1
    ''' <summary>
    ''' The user binding source and its adapter both belong to Minezo.DataSet1, so the adapter has
    ''' to fill that dataset's table before the owner combo box can show any entries.
    ''' </summary>
    Friend WithEvents BenutzerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BenutzerTableAdapter As Minezo.DataSet1TableAdapters.BenutzerTableAdapter
    Friend WithEvents GridColumn32 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents RequiredFieldValidator16 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    ''' <summary>
    ''' The appointments grid has its own columns, and some of them carry plain names instead of
    ''' GridColumn numbers. These names are still WithEvents fields of the form, so they share the
    ''' class namespace with every other member.
    ''' </summary>
    Friend WithEvents SuperGridControlTermine As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents IDX As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Termin As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Mittarbeiter As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn33 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Zuzahlung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Button As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents wahrgenommen As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ComboBoxExVergSatz As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' The rate combo box and its binding source and adapter sit on MinezoDataSet, not on
    ''' DataSet1.
    ''' </summary>
    Friend WithEvents MinezoDataSet As Minezo.MinezoDataSet
    Friend WithEvents VerguetungssaetzeFuerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The adapter's type comes from MinezoDataSetTableAdapters, so it fills tables of
    ''' MinezoDataSet only.
    ''' </summary>
    Friend WithEvents Verguetungssaetze_FuerTableAdapter As Minezo.MinezoDataSetTableAdapters.Verguetungssaetze_FuerTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents GridColumn34 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn35 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn36 As DevComponents.DotNetBar.SuperGrid.GridColumn

    ''' <summary>
    ''' A Const with no access modifier is Private in a class. The initializer is a string literal,
    ''' so the value is the text "4", and comparing it with a numeric column needs a conversion.
    ''' </summary>
    Const __HMVTyp = "4"

    ''' <summary>
    ''' Both flags start as False. Together they give three states: new record, changed existing
    ''' record, or neither. Code that sets one should leave the pair in a consistent combination.
    ''' </summary>
    Private _NeueVerordnung As Boolean
    Private _GeaenderteVerordnung As Boolean

    ''' <summary>
    ''' The flag starts as False and lets set-up code that must run only once detect whether the
    ''' grid is already prepared.
    ''' </summary>
    Private _GridInitialised As Boolean

    ''' <summary>
    ''' These keys start at 0 and stay 0 until assigned, so a value of 0 cannot be told apart from a
    ''' key that was never loaded.
    ''' </summary>
    Private __PatientIDX As Integer
    Private __ArztIDX As Integer
    Private __VerordnungIDX As Integer
    ''' <summary>
    ''' Both names on this line are Integer, because an As clause in a multi-name declaration
    ''' applies to every name before it.
    ''' </summary>
    Private __HeilmittelIDX_1, __HeilmittelIDX_2 As Integer
    Private __HeilmittelIDX_3 As Integer

    ''' <summary>
    ''' Like the keys above, these three start at 0 and keep that value until code assigns a loaded
    ''' record's key.
    ''' </summary>
    Private __HeilmittelIDX_Hausbesuch As Integer
    Private __HeilmittelIDX_Hausbesuch2 As Integer
    Private __HeilmittelIDX_Verwaltung As Integer

    ''' <summary>
    ''' The key of the selected co-worker, which is 0 until one is assigned.
    ''' </summary>
    Private __MittarbeiterIDX As Integer

    ''' <summary>
    ''' The name is spelled exactly as it stands here, and any reference must match it. Like the
    ''' other keys it defaults to 0.
    ''' </summary>
    Private __Eigentuemr As Integer

End Class
