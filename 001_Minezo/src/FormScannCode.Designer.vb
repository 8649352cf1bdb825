<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormScannCode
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
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonXVerordnung = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXPatient = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXArzt = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXKasse = New DevComponents.DotNetBar.ButtonX()
        Me.RadioButtonKasse = New System.Windows.Forms.RadioButton()
        Me.RadioButtonArzt = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPatient = New System.Windows.Forms.RadioButton()
        Me.RadioButtonVerordnung = New System.Windows.Forms.RadioButton()
        Me.ButtonXAkte = New DevComponents.DotNetBar.ButtonX()
        Me.RadioButtonAkte = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(124, 20)
        Me.TextBoxX1.TabIndex = 0
        '
        'ButtonXVerordnung
        '
        Me.ButtonXVerordnung.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXVerordnung.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXVerordnung.Image = My.Resources.Resources.hmv141
        Me.ButtonXVerordnung.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonXVerordnung.Location = New System.Drawing.Point(12, 52)
        Me.ButtonXVerordnung.Name = "ButtonXVerordnung"
        Me.ButtonXVerordnung.Size = New System.Drawing.Size(124, 23)
        Me.ButtonXVerordnung.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXVerordnung.TabIndex = 1
        Me.ButtonXVerordnung.Text = "zur Verordnung"
        Me.ButtonXVerordnung.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ButtonXPatient
        '
        Me.ButtonXPatient.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXPatient.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXPatient.Image = My.Resources.Resources.user_gray
        Me.ButtonXPatient.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonXPatient.Location = New System.Drawing.Point(12, 81)
        Me.ButtonXPatient.Name = "ButtonXPatient"
        Me.ButtonXPatient.Size = New System.Drawing.Size(124, 23)
        Me.ButtonXPatient.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXPatient.TabIndex = 2
        Me.ButtonXPatient.Text = "zum Patienten"
        Me.ButtonXPatient.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ButtonXArzt
        '
        Me.ButtonXArzt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXArzt.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXArzt.Image = My.Resources.Resources.aerzte
        Me.ButtonXArzt.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonXArzt.Location = New System.Drawing.Point(12, 110)
        Me.ButtonXArzt.Name = "ButtonXArzt"
        Me.ButtonXArzt.Size = New System.Drawing.Size(124, 23)
        Me.ButtonXArzt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXArzt.TabIndex = 3
        Me.ButtonXArzt.Text = "zum Arzt"
        Me.ButtonXArzt.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'ButtonXKasse
        '
        Me.ButtonXKasse.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXKasse.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXKasse.Image = My.Resources.Resources.kassen
        Me.ButtonXKasse.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonXKasse.Location = New System.Drawing.Point(12, 139)
        Me.ButtonXKasse.Name = "ButtonXKasse"
        Me.ButtonXKasse.Size = New System.Drawing.Size(124, 23)
        Me.ButtonXKasse.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXKasse.TabIndex = 4
        Me.ButtonXKasse.Text = "zur Krankenkasse"
        Me.ButtonXKasse.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'RadioButtonKasse
        '
        Me.RadioButtonKasse.AutoSize = True
        Me.RadioButtonKasse.Checked = My.MySettings.Default.ScannShowKasse
        Me.RadioButtonKasse.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ScannShowKasse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonKasse.Location = New System.Drawing.Point(142, 142)
        Me.RadioButtonKasse.Name = "RadioButtonKasse"
        Me.RadioButtonKasse.Size = New System.Drawing.Size(128, 17)
        Me.RadioButtonKasse.TabIndex = 8
        Me.RadioButtonKasse.TabStop = True
        Me.RadioButtonKasse.Text = "Als Standart festlegen"
        Me.RadioButtonKasse.UseVisualStyleBackColor = True
        '
        'RadioButtonArzt
        '
        Me.RadioButtonArzt.AutoSize = True
        Me.RadioButtonArzt.Checked = My.MySettings.Default.ScannShowArzt
        Me.RadioButtonArzt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ScannShowArzt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonArzt.Location = New System.Drawing.Point(142, 113)
        Me.RadioButtonArzt.Name = "RadioButtonArzt"
        Me.RadioButtonArzt.Size = New System.Drawing.Size(128, 17)
        Me.RadioButtonArzt.TabIndex = 7
        Me.RadioButtonArzt.TabStop = True
        Me.RadioButtonArzt.Text = "Als Standart festlegen"
        Me.RadioButtonArzt.UseVisualStyleBackColor = True
        '
        'RadioButtonPatient
        '
        Me.RadioButtonPatient.AutoSize = True
        Me.RadioButtonPatient.Checked = My.MySettings.Default.ScannShowPatient
        Me.RadioButtonPatient.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ScannShowPatient", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonPatient.Location = New System.Drawing.Point(142, 84)
        Me.RadioButtonPatient.Name = "RadioButtonPatient"
        Me.RadioButtonPatient.Size = New System.Drawing.Size(128, 17)
        Me.RadioButtonPatient.TabIndex = 6
        Me.RadioButtonPatient.TabStop = True
        Me.RadioButtonPatient.Text = "Als Standart festlegen"
        Me.RadioButtonPatient.UseVisualStyleBackColor = True
        '
        'RadioButtonVerordnung
        '
        Me.RadioButtonVerordnung.AutoSize = True
        Me.RadioButtonVerordnung.Checked = My.MySettings.Default.ScannShowVerordnung
        Me.RadioButtonVerordnung.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ScannShowVerordnung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonVerordnung.Location = New System.Drawing.Point(142, 55)
        Me.RadioButtonVerordnung.Name = "RadioButtonVerordnung"
        Me.RadioButtonVerordnung.Size = New System.Drawing.Size(128, 17)
        Me.RadioButtonVerordnung.TabIndex = 5
        Me.RadioButtonVerordnung.TabStop = True
        Me.RadioButtonVerordnung.Text = "Als Standart festlegen"
        Me.RadioButtonVerordnung.UseVisualStyleBackColor = True
        '
        'ButtonXAkte
        '
        Me.ButtonXAkte.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXAkte.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXAkte.Image = My.Resources.Resources.vcard_edit
        Me.ButtonXAkte.ImageFixedSize = New System.Drawing.Size(18, 18)
        Me.ButtonXAkte.Location = New System.Drawing.Point(12, 168)
        Me.ButtonXAkte.Name = "ButtonXAkte"
        Me.ButtonXAkte.Size = New System.Drawing.Size(124, 23)
        Me.ButtonXAkte.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXAkte.TabIndex = 9
        Me.ButtonXAkte.Text = "zur Patientenakte"
        Me.ButtonXAkte.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Left
        '
        'RadioButtonAkte
        '
        Me.RadioButtonAkte.AutoSize = True
        Me.RadioButtonAkte.Checked = My.MySettings.Default.ScannShowAkte
        Me.RadioButtonAkte.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ScannShowAkte", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.RadioButtonAkte.Location = New System.Drawing.Point(142, 170)
        Me.RadioButtonAkte.Name = "RadioButtonAkte"
        Me.RadioButtonAkte.Size = New System.Drawing.Size(128, 17)
        Me.RadioButtonAkte.TabIndex = 10
        Me.RadioButtonAkte.TabStop = True
        Me.RadioButtonAkte.Text = "Als Standart festlegen"
        Me.RadioButtonAkte.UseVisualStyleBackColor = True
        '
        'FormScannCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 204)
        Me.Controls.Add(Me.RadioButtonAkte)
        Me.Controls.Add(Me.ButtonXAkte)
        Me.Controls.Add(Me.RadioButtonKasse)
        Me.Controls.Add(Me.RadioButtonArzt)
        Me.Controls.Add(Me.RadioButtonPatient)
        Me.Controls.Add(Me.RadioButtonVerordnung)
        Me.Controls.Add(Me.ButtonXKasse)
        Me.Controls.Add(Me.ButtonXArzt)
        Me.Controls.Add(Me.ButtonXPatient)
        Me.Controls.Add(Me.ButtonXVerordnung)
        Me.Controls.Add(Me.TextBoxX1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormScannCode"
        Me.Text = "Verordnung anzeigen..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonXVerordnung As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXPatient As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXArzt As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXKasse As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RadioButtonVerordnung As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPatient As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonArzt As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonKasse As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonXAkte As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RadioButtonAkte As System.Windows.Forms.RadioButton
End Class
