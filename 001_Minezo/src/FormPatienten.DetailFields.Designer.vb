Partial Class FormPatienten
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents AnredeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TelefonTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents OrtTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PLZTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents StrasseTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents VornameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NachnameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents MitgliedsnrTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents AngehoerTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Ort_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PLZ_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Strasse_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Vorname_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Nachname_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Anrede_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GridColumn39 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents PrivatpatientCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LayoutControl1 As DevComponents.DotNetBar.Layout.LayoutControl
    Friend WithEvents AnschreibenTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Anschreiben_2TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LayoutControlItem1 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevComponents.DotNetBar.Layout.LayoutControlItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ComboBoxExKasse As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents IKKostentrTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ERGO322014DataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VRechtskreisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KasseTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStripButtonReload As System.Windows.Forms.ToolStripButton
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents GeborenDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents Befreit_abDateTimeInput As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents RequiredFieldValidator10 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator9 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator3 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator11 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator12 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator15 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator14 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator13 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
End Class
