' Declares a form, derived from the DevComponents Office2007Form, that holds the form's controls
' and its private working state. The controls are plain and DevComponents text boxes, numeric
' DoubleInput editors, check boxes, labels, a combo box and two SuperGrid tables with their
' columns. It also declares required-field validators with an error provider and highlighter,
' binding sources tied to a Minezo.DataSet1 instance, and a typed table adapter. A toolbar with
' buttons, a drop-down button and three menu items completes the controls. After the controls come
' private Integer identifiers, Boolean flags, Date values and one string constant, each keeping
' its type default until code assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets any code in the same assembly reach each control, not only this form.
    ''' WithEvents means that assigning a new control to a field detaches Handles methods from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents TextBoxHeilmittelAnzahlWoche2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelBeschreibung1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelMenge1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxHeilmittelAnzahlWoche1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupPanel is a DevComponents container, so the diagnosis controls may be placed inside it
    ''' rather than directly on the form.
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
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    ''' <summary>
    ''' Twenty-eight numbered grid columns follow, with more further down. The digit is only part of
    ''' each identifier and does not by itself fix a column's place in any grid.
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
    ''' Each check box keeps its own Checked state. Nothing in these declarations makes any two of
    ''' them exclude each other, as radio buttons would.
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
    ''' TextBoxX is the DevComponents text box, unlike the standard TextBox fields above, so code
    ''' touching both kinds must use the members each type offers.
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
    ''' These two are DoubleInput editors rather than text boxes, so code reads a numeric value from
    ''' them instead of parsing text.
    ''' </summary>
    Friend WithEvents TextBoxZuzahlg2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxHeilmittelMenge3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxHeilmittelAnzahlWoche3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In DevComponents validation, RequiredFieldValidator objects are evaluated by a
    ''' SuperValidator, which can report failures through an ErrorProvider and a Highlighter such as
    ''' the ones declared next to it.
    ''' </summary>
    Friend WithEvents SuperValidatorCheckHMMenge3 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider9 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter9 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator17 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator16 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxExEigentuemer As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' DataSet1BindingSource, DataSet1, BenutzerBindingSource and BenutzerTableAdapter all come
    ''' from the Minezo namespace and work against Minezo.DataSet1.
    ''' </summary>
    Friend WithEvents DataSet1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Until an instance is assigned, this field and the binding sources are Nothing, so any use
    ''' before that fails.
    ''' </summary>
    Friend WithEvents DataSet1 As Minezo.DataSet1
    Friend WithEvents GridColumn32 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents RequiredFieldValidator21 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents BenutzerBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Typed table adapters move rows between the database and the typed DataSet only through
    ''' explicit calls such as Fill, so bound controls show rows only after such a call.
    ''' </summary>
    Friend WithEvents BenutzerTableAdapter As Minezo.DataSet1TableAdapters.BenutzerTableAdapter
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' As a ToolStripDropDownButton, this button opens a list of items rather than acting as a
    ''' plain click button.
    ''' </summary>
    Friend WithEvents ToolStripButtonBedrucken As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TaxierungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaxierungBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn33 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStripButtonHMVCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControlTermine As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    ''' <summary>
    ''' The columns for the appointment grid have descriptive names instead of numbers. As form
    ''' fields they share the class's member names, so no other member can reuse IDX, Termin, Status
    ''' or Button.
    ''' </summary>
    Friend WithEvents IDX As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Termin As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Mittarbeiter As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Status As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Zuzahlung As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents Button As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents wahrgenommen As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents RequiredFieldValidator22 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents GridColumn34 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn35 As DevComponents.DotNetBar.SuperGrid.GridColumn

#Region "Members"

    ''' <summary>
    ''' Being a String constant, the value is fixed at compile time and compares as text, so
    ''' matching it against a number needs a conversion first.
    ''' </summary>
    Const __HMVTyp As String = "14"

    Dim _NeueVerordnung As Boolean ' Für neue Verordnung, muss in datagrid_rowchang unterstucht werden um zu verhindern, das nicht alle ctrl gelöscht werden
    ''' <summary>
    ''' Like the other Dim fields at class level, these flags are Private and start as False.
    ''' </summary>
    Dim _GeaenderteVerordnung As Boolean
    'Gewollt :Zwingt Suchfunktion in sub schreiben in datagridrow_changed um so wiederholte Sortierung zu unterdrücken
    Dim _GridInitialised As Boolean
    ''' <summary>
    ''' These Integer identifiers are private and hold 0 until code stores a value in them.
    ''' </summary>
    Dim __PatientIDX As Integer
    Dim __ArztIDX As Integer
    Dim __VerordnungIDX As Integer
    ''' <summary>
    ''' Three numbered indices plus separate Hausbesuch, Hausbesuch2 and Verwaltung indices. Each is
    ''' an independent Integer, and nothing in the declarations links them.
    ''' </summary>
    Dim __HeilmittelIDX_1 As Integer
    Dim __HeilmittelIDX_2 As Integer
    Dim __HeilmittelIDX_3 As Integer
    Dim __HeilmittelIDX_Hausbesuch As Integer
    Dim __HeilmittelIDX_Hausbesuch2 As Integer
    Dim __HeilmittelIDX_Verwaltung As Integer

    Dim __MittarbeiterIDX As Integer
    Dim __Eigentuemr As Integer

    ''' <summary>
    ''' Date fields default to Date.MinValue rather than Nothing, so an unassigned __GebDatum or
    ''' __BefreitAb is still a valid date value.
    ''' </summary>
    Dim __GebDatum As Date
    ''' <summary>
    ''' Two separate flags, both False until set. Nothing in their declarations ties one to the
    ''' other or to __BefreitAb.
    ''' </summary>
    Dim __FreiVerordnung As Boolean
    Dim __FreiPatient As Boolean
    Dim __BefreitAb As Date

#End Region

End Class
