Partial Class FormAerzte
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents AnredeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TitelTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents NachnameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents VornameTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents IKArztTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents StraßeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents PLZTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents OrtTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents FachrichtungTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BetrNrTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ZahnartztCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LandTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GeschlechtTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Anrede_BriefTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GeburtsdatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Telefon_geschTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Telefon_privTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Mobil_geschTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Mobil_privTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Fax_geschTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Fax_privTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
End Class
