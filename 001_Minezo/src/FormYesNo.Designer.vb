<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormYesNo
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonXYes = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXNo = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'ButtonXYes
        '
        Me.ButtonXYes.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXYes.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXYes.Location = New System.Drawing.Point(352, 114)
        Me.ButtonXYes.Name = "ButtonXYes"
        Me.ButtonXYes.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXYes.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXYes.TabIndex = 0
        Me.ButtonXYes.Text = "Ja"
        '
        'ButtonXNo
        '
        Me.ButtonXNo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXNo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXNo.Location = New System.Drawing.Point(447, 114)
        Me.ButtonXNo.Name = "ButtonXNo"
        Me.ButtonXNo.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXNo.TabIndex = 1
        Me.ButtonXNo.Text = "Nein"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(510, 96)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'FormYesNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 150)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ButtonXNo)
        Me.Controls.Add(Me.ButtonXYes)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormYesNo"
        Me.Text = "Frage"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonXYes As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXNo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
