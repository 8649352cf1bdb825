Partial Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form


    Friend WithEvents TextBoxEPreis2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxZuzahlg1 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreis1 As DevComponents.Editors.DoubleInput
    Friend WithEvents SuperValidatorCheckPatient As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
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
    Friend WithEvents SuperValidatorSave As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider5 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter5 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator14 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator10 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator11 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator12 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator13 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator20 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator19 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents RequiredFieldValidator18 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBoxArztbericht As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelArztbericht As System.Windows.Forms.Label
    Friend WithEvents ButtonArztberichtAnlegen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelVerordnungNr As System.Windows.Forms.Label
    Friend WithEvents CheckBoxselbstzahler As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxabgerechnet As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFreigeben As System.Windows.Forms.CheckBox

    Friend WithEvents GridColumn29 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn30 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents TextBoxBeschrHausbesuch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxLeistungHausbesuch As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZuzahlHausbesuch As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreisHausbesuch As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxEPreisHausbesuch As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxMengeHausbesuch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEntfernung As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents SuperValidatorCheckMengeHausbesuch As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents ErrorProvider6 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter6 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents TextBoxZuzahlHausbesuch2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxGPreisHausbesuch2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxEPreisHausbesuch2 As DevComponents.Editors.DoubleInput
    Friend WithEvents TextBoxMengeHausbesuch2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBeschrHausbesuch2 As System.Windows.Forms.TextBox

End Class
