' Declares the designer-generated fields of the patient form, a DotNetBar Office2007Form that also
' implements ALGEForm. Patient rows live in a typed dataset that table adapters load and save.
' Binding sources carry those rows to the entry controls, and a binding navigator moves through
' them. Several SuperValidator groups, each paired with its own ErrorProvider and Highlighter,
' check the entries. A public field carries eGK card data.
Imports System.ComponentModel
Imports DevComponents.DotNetBar.Controls
Imports eGKarte
Imports DevComponents.DotNetBar
Imports DevComponents.Editors
Imports DevComponents.DotNetBar.SuperGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormPatienten
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    ''' <summary>
    ''' Typed dataset that holds the patient and health-insurer tables in memory; the binding
    ''' sources and table adapters below all work against this one instance.
    ''' </summary>
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    ''' <summary>
    ''' Current-row source for the patient controls and the navigator; moving its Position changes
    ''' which patient record every bound control shows.
    ''' </summary>
    Friend WithEvents PatientenBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Reads rows from the database into the Patienten table of the dataset and writes pending
    ''' changes on that table back.
    ''' </summary>
    Friend WithEvents PatientenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter
    ''' <summary>
    ''' Groups the form's table adapters so that changes to related tables can be saved together in
    ''' one ordered pass rather than adapter by adapter.
    ''' </summary>
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    ''' <summary>
    ''' Toolbar that drives PatientenBindingSource; its move, add, count and position items act on
    ''' the source's current row.
    ''' </summary>
    Friend WithEvents PatientenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Save button placed on the navigator strip next to the standard navigation items.
    ''' </summary>
    Friend WithEvents PatientenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Satz_NrTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Second binding source, separate from the patient source, so insurer rows can be listed and
    ''' positioned without moving the current patient.
    ''' </summary>
    Friend WithEvents KrankenkassenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KrankenkassenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EMailTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HandyTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BemerkungRichTextBoxEx As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents LabelVerbleibend As System.Windows.Forms.Label
    Friend WithEvents EMail_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Handy_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Telefon_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' First validation group, shown through ErrorProvider1 and Highlighter1, with
    ''' RequiredFieldValidator4 to 7 as its rules.
    ''' </summary>
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator7 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator6 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator5 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    ''' <summary>
    ''' Separate validation group holding only RequiredFieldValidator8, with its own ErrorProvider2
    ''' and Highlighter2, so its check and its markers stay apart from the first group.
    ''' </summary>
    Friend WithEvents SuperValidator2 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter2 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator8 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    ''' <summary>
    ''' Grid built from five declared columns, GridColumn1 to GridColumn5.
    ''' </summary>
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    ''' <summary>
    ''' Validation group for the Befreitab controls, with ErrorProvider4 and Highlighter4, and
    ''' RequiredFieldValidator16 as its only rule.
    ''' </summary>
    Friend WithEvents SuperValidatorBefreitab As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider4 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter4 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator16 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    ''' <summary>
    ''' DotNetBar button; its WithEvents field lets a handler attach to its Click through a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents ButtonXTherapeutDefault As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GeschlechtComboBoxEx As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    ''' <summary>
    ''' Highlighter that is not paired with any SuperValidator or ErrorProvider declared here.
    ''' </summary>
    Friend WithEvents HighlighterCheckBefreiung As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents ToolStripStatusLabelZuzahlungAutomatisch As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButtonCopy As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Regular-expression group with one rule, RegularExpressionValidator1, shown through
    ''' ErrorProvider5 and Highlighter5.
    ''' </summary>
    Friend WithEvents SuperValidatorRegExLeerzeichenAnfang As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter5 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RegularExpressionValidator1 As DevComponents.DotNetBar.Validator.RegularExpressionValidator
    ''' <summary>
    ''' Numeric entry whose Value is a Decimal held between the control's Minimum and Maximum.
    ''' </summary>
    Friend WithEvents ReminderNumericUpDown As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Second regular-expression group, apart from the first, with its own
    ''' RegularExpressionValidator2, ErrorProvider6 and Highlighter6, so each pattern reports its
    ''' own errors.
    ''' </summary>
    Friend WithEvents SuperValidatorRegExLeerzeichenEnde As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter6 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RegularExpressionValidator2 As DevComponents.DotNetBar.Validator.RegularExpressionValidator
    ''' <summary>
    ''' Unlike the other members, this field is Public and not WithEvents. Other code can read or
    ''' set it from outside the form, and no Handles clause can bind to it.
    ''' </summary>
    Public eGK As egkDialog.FormEGK.eGKDaten

End Class
