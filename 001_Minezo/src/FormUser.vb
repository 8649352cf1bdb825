' Declares the controls and data components for the designer-generated part of a form that
' inherits DotNetBar's Office2007Form and implements ALGEForm. It also holds four private password
' strings. Because the fields are WithEvents, handlers in the form's other partial code can attach
' to them with Handles clauses.
Imports RSAEncryption
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormUser
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This binding source and the typed table adapter below it form a data pair built on
    ''' DataSetBenTypTableAdapters.
    ''' </summary>
    Friend WithEvents VBenTypBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VBenTypTableAdapter As Minezo.DataSetBenTypTableAdapters.VBenTypTableAdapter
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents PanelPWScore As System.Windows.Forms.Panel
    Friend WithEvents LabelPWQuality As System.Windows.Forms.Label
    Friend WithEvents SkontoTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ExpandablePanelSkonto As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ButtonSkontoLoeschen As System.Windows.Forms.Button
    Friend WithEvents ButtonSkontoNeu As System.Windows.Forms.Button
    ''' <summary>
    ''' The grid's two columns are declared as separate fields right after it.
    ''' </summary>
    Friend WithEvents SuperGridControlSkonto As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumnTage As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumnSkonto As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ExpandablePanel4 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents TagesupdateCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UpdateUhrzeitNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents KalenderfarbeComboBoxEx As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents AnzeigeComboBoxEx As DevComponents.DotNetBar.Controls.ComboBoxEx
    ''' <summary>
    ''' The typed DataSetComboItems is declared together with a binding source over it and a
    ''' vComboAnzeigeTableAdapter.
    ''' </summary>
    Friend WithEvents DataSetComboItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetComboItems As Minezo.DataSetComboItems
    Friend WithEvents VComboAnzeigeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VComboAnzeigeTableAdapter As Minezo.DataSetComboItemsTableAdapters.vComboAnzeigeTableAdapter

    ''' <summary>
    ''' Two plain password strings and two with MD5 in their names are declared here. Nothing in
    ''' this part assigns them, so each starts as Nothing.
    ''' </summary>
    Private PW1 As String
    Private PW2 As String
    Private PW1md5 As String
    Private PW2md5 As String

End Class
