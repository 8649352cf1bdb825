' Partial, designer-generated declaration of a DotNetBar Office 2007 form that also implements
' ALGEForm. It declares the form's controls: nine double editors, sixteen date pickers numbered 1
' to 8 in two groups, a layout item, a validation highlighter, a text box and a numeric up-down.
' Each control is Friend WithEvents, so other parts of the partial class can attach handlers with
' Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormVerguetungssaetze
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' DoubleInput editors expose a Double value, not text, so code reading them needs no string
    ''' parsing.
    ''' </summary>
    Friend WithEvents AOK_AltDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Privat_2DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Privat_1DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Sonstige_3DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Sonstige_2DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents Sonstige_1DoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents SonstigeDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents VDAKDoubleInput As DevComponents.Editors.DoubleInput
    Friend WithEvents AOKDoubleInput As DevComponents.Editors.DoubleInput
    ''' <summary>
    ''' Although named TextBoxGab, these eight fields are DateTimePicker controls, so their values
    ''' are DateTime. Their numbers match those of the DateTimePickerBis fields.
    ''' </summary>
    Friend WithEvents TextBoxGab1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerBis1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab8 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab7 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab6 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBoxGab2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LayoutControlItem1 As DevComponents.DotNetBar.Layout.LayoutControlItem
    ''' <summary>
    ''' WithEvents lets the highlighter's events be handled like those of the input controls.
    ''' </summary>
    Friend WithEvents HighlighterListChanged As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents LeistungTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    ''' <summary>
    ''' A NumericUpDown gives a Decimal Value kept within its Minimum and Maximum.
    ''' </summary>
    Friend WithEvents DauerNumericUpDown As System.Windows.Forms.NumericUpDown

End Class
