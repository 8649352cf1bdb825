Partial Class FormUser
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    Friend WithEvents Jalnevan32DataSet As Minezo.Jalnevan32DataSet
    Friend WithEvents BenutzerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BenutzerTableAdapter As Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.Jalnevan32DataSetTableAdapters.TableAdapterManager
    Friend WithEvents BenutzerBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BenutzerBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LfdnrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPW2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPW1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PwdMd5TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxXCanChangeUser As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXCanChangeAppSettings As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXCanChangeVerordnung As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXCanChangeStammdat As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents BerechtigungenTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BerTypTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LfdnrTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents Firmenname1TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents RequiredFieldValidator4 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents CheckBoxCanViewUser As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxCanViewVerordnungen As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxXCanViewStammdat As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxCanCangeOtherTermine As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
