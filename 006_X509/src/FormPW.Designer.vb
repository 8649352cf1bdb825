<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPW
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPW))
        Me.TextBoxXPW = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonXOK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'TextBoxXPW
        '
        Me.TextBoxXPW.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXPW.Border.Class = "TextBoxBorder"
        Me.TextBoxXPW.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXPW.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXPW.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXPW.Location = New System.Drawing.Point(12, 15)
        Me.TextBoxXPW.Name = "TextBoxXPW"
        Me.TextBoxXPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxXPW.PreventEnterBeep = True
        Me.TextBoxXPW.Size = New System.Drawing.Size(260, 20)
        Me.TextBoxXPW.TabIndex = 0
        '
        'ButtonXOK
        '
        Me.ButtonXOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXOK.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXOK.Location = New System.Drawing.Point(221, 41)
        Me.ButtonXOK.Name = "ButtonXOK"
        Me.ButtonXOK.Size = New System.Drawing.Size(51, 26)
        Me.ButtonXOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonXOK.TabIndex = 1
        Me.ButtonXOK.Text = "OK"
        '
        'ButtonXCancel
        '
        Me.ButtonXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXCancel.Location = New System.Drawing.Point(164, 41)
        Me.ButtonXCancel.Name = "ButtonXCancel"
        Me.ButtonXCancel.Size = New System.Drawing.Size(51, 26)
        Me.ButtonXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Metro
        Me.ButtonXCancel.TabIndex = 2
        Me.ButtonXCancel.Text = "Abbruch"
        '
        'FormPW
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 80)
        Me.Controls.Add(Me.ButtonXCancel)
        Me.Controls.Add(Me.ButtonXOK)
        Me.Controls.Add(Me.TextBoxXPW)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPW"
        Me.Text = "Passwort"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxXPW As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonXOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXCancel As DevComponents.DotNetBar.ButtonX
End Class
