<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExport
    Inherits DevComponents.DotNetBar.Office2007Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonXExport = New DevComponents.DotNetBar.ButtonX()
        Me.SuperValidator1 = New DevComponents.DotNetBar.Validator.SuperValidator()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()
        Me.TextBoxXTrennzeichen = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.TextBoxXFile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXPath = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBoxHeader = New System.Windows.Forms.CheckBox()
        Me.CheckBoxSelectedOnly = New System.Windows.Forms.CheckBox()
        Me.ButtonXAbbruch = New DevComponents.DotNetBar.ButtonX()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Verzeichnis"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Dateiname"
        '
        'ButtonXExport
        '
        Me.ButtonXExport.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXExport.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXExport.Location = New System.Drawing.Point(377, 120)
        Me.ButtonXExport.Name = "ButtonXExport"
        Me.ButtonXExport.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXExport.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXExport.TabIndex = 5
        Me.ButtonXExport.Text = "Exportieren"
        '
        'SuperValidator1
        '
        Me.SuperValidator1.ContainerControl = Me
        Me.SuperValidator1.ErrorProvider = Me.ErrorProvider1
        Me.SuperValidator1.Highlighter = Me.Highlighter1
        Me.SuperValidator1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Highlighter1
        '
        Me.Highlighter1.ContainerControl = Me
        Me.Highlighter1.LicenseKey = "YOUR-DOTNETBAR-LICENSE-KEY"
        '
        'TextBoxXTrennzeichen
        '
        Me.TextBoxXTrennzeichen.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTrennzeichen.Border.Class = "TextBoxBorder"
        Me.TextBoxXTrennzeichen.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTrennzeichen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.import.My.MySettings.Default, "LastTrennzeichen", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXTrennzeichen.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTrennzeichen.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTrennzeichen.Location = New System.Drawing.Point(166, 64)
        Me.TextBoxXTrennzeichen.MaxLength = 1
        Me.TextBoxXTrennzeichen.Name = "TextBoxXTrennzeichen"
        Me.TextBoxXTrennzeichen.PreventEnterBeep = True
        Me.TextBoxXTrennzeichen.Size = New System.Drawing.Size(38, 20)
        Me.TextBoxXTrennzeichen.TabIndex = 7
        Me.TextBoxXTrennzeichen.Text = Global.import.My.MySettings.Default.LastTrennzeichen
        Me.SuperValidator1.SetValidator1(Me.TextBoxXTrennzeichen, Me.RequiredFieldValidator2)
        '
        'RequiredFieldValidator2
        '
        Me.RequiredFieldValidator2.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator2.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'TextBoxXFile
        '
        Me.TextBoxXFile.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFile.Border.Class = "TextBoxBorder"
        Me.TextBoxXFile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFile.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.import.My.MySettings.Default, "LastFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXFile.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFile.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFile.Location = New System.Drawing.Point(70, 38)
        Me.TextBoxXFile.Name = "TextBoxXFile"
        Me.TextBoxXFile.PreventEnterBeep = True
        Me.TextBoxXFile.Size = New System.Drawing.Size(382, 20)
        Me.TextBoxXFile.TabIndex = 3
        Me.TextBoxXFile.Text = Global.import.My.MySettings.Default.LastFile
        Me.SuperValidator1.SetValidator1(Me.TextBoxXFile, Me.RequiredFieldValidator2)
        '
        'TextBoxXPath
        '
        Me.TextBoxXPath.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPath.Border.Class = "TextBoxBorder"
        Me.TextBoxXPath.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPath.ButtonCustom.Visible = True
        Me.TextBoxXPath.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.import.My.MySettings.Default, "LastPath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxXPath.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPath.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPath.Location = New System.Drawing.Point(70, 12)
        Me.TextBoxXPath.Name = "TextBoxXPath"
        Me.TextBoxXPath.PreventEnterBeep = True
        Me.TextBoxXPath.Size = New System.Drawing.Size(382, 20)
        Me.TextBoxXPath.TabIndex = 0
        Me.TextBoxXPath.Text = Global.import.My.MySettings.Default.LastPath
        Me.SuperValidator1.SetValidator1(Me.TextBoxXPath, Me.RequiredFieldValidator1)
        '
        'RequiredFieldValidator1
        '
        Me.RequiredFieldValidator1.ErrorMessage = "Your error message here."
        Me.RequiredFieldValidator1.HighlightColor = DevComponents.DotNetBar.Validator.eHighlightColor.Red
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Trennzeichen zwischen Feldern"
        '
        'CheckBoxHeader
        '
        Me.CheckBoxHeader.AutoSize = True
        Me.CheckBoxHeader.Checked = Global.import.My.MySettings.Default.LastUeberschriftGenerieren
        Me.CheckBoxHeader.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.import.My.MySettings.Default, "LastUeberschriftGenerieren", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxHeader.Location = New System.Drawing.Point(6, 126)
        Me.CheckBoxHeader.Name = "CheckBoxHeader"
        Me.CheckBoxHeader.Size = New System.Drawing.Size(145, 17)
        Me.CheckBoxHeader.TabIndex = 8
        Me.CheckBoxHeader.Text = "Überschrifften generieren"
        Me.CheckBoxHeader.UseVisualStyleBackColor = True
        '
        'CheckBoxSelectedOnly
        '
        Me.CheckBoxSelectedOnly.AutoSize = True
        Me.CheckBoxSelectedOnly.Checked = Global.import.My.MySettings.Default.LastSelectOnly
        Me.CheckBoxSelectedOnly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.import.My.MySettings.Default, "LastSelectOnly", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBoxSelectedOnly.Location = New System.Drawing.Point(6, 103)
        Me.CheckBoxSelectedOnly.Name = "CheckBoxSelectedOnly"
        Me.CheckBoxSelectedOnly.Size = New System.Drawing.Size(201, 17)
        Me.CheckBoxSelectedOnly.TabIndex = 4
        Me.CheckBoxSelectedOnly.Text = "Nur markierte Datensätze exportieren"
        Me.CheckBoxSelectedOnly.UseVisualStyleBackColor = True
        '
        'ButtonXAbbruch
        '
        Me.ButtonXAbbruch.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXAbbruch.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXAbbruch.Location = New System.Drawing.Point(296, 120)
        Me.ButtonXAbbruch.Name = "ButtonXAbbruch"
        Me.ButtonXAbbruch.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXAbbruch.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXAbbruch.TabIndex = 9
        Me.ButtonXAbbruch.Text = "Abbrechen"
        '
        'FormExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 163)
        Me.Controls.Add(Me.ButtonXAbbruch)
        Me.Controls.Add(Me.CheckBoxHeader)
        Me.Controls.Add(Me.TextBoxXTrennzeichen)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButtonXExport)
        Me.Controls.Add(Me.CheckBoxSelectedOnly)
        Me.Controls.Add(Me.TextBoxXFile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxXPath)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormExport"
        Me.Text = "Daten exportieren"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxXPath As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXFile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxSelectedOnly As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonXExport As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperValidator1 As DevComponents.DotNetBar.Validator.SuperValidator
    Friend WithEvents RequiredFieldValidator1 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents RequiredFieldValidator2 As DevComponents.DotNetBar.Validator.RequiredFieldValidator
    Friend WithEvents CheckBoxHeader As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxXTrennzeichen As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonXAbbruch As DevComponents.DotNetBar.ButtonX

End Class
