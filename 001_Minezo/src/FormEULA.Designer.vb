<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEULA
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
        Me.ButtonXAccept = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXAblehnen = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBoxEx1 = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.SuspendLayout()
        '
        'ButtonXAccept
        '
        Me.ButtonXAccept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonXAccept.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXAccept.Location = New System.Drawing.Point(12, 400)
        Me.ButtonXAccept.Name = "ButtonXAccept"
        Me.ButtonXAccept.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXAccept.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXAccept.TabIndex = 1
        Me.ButtonXAccept.Text = "Akzeptieren"
        '
        'ButtonXAblehnen
        '
        Me.ButtonXAblehnen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXAblehnen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonXAblehnen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXAblehnen.Location = New System.Drawing.Point(93, 400)
        Me.ButtonXAblehnen.Name = "ButtonXAblehnen"
        Me.ButtonXAblehnen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXAblehnen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXAblehnen.TabIndex = 2
        Me.ButtonXAblehnen.Text = "Ablehnen"
        '
        'RichTextBoxEx1
        '
        Me.RichTextBoxEx1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.RichTextBoxEx1.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.RichTextBoxEx1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RichTextBoxEx1.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBoxEx1.Name = "RichTextBoxEx1"
        Me.RichTextBoxEx1.Rtf = "{\rtf1\ansi\deff0{\fonttbl{\f0\fnil\fcharset0 Microsoft Sans Serif;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\lang1031\f0\fs17 RichTextBoxEx1\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RichTextBoxEx1.Size = New System.Drawing.Size(743, 382)
        Me.RichTextBoxEx1.TabIndex = 3
        Me.RichTextBoxEx1.Text = "RichTextBoxEx1"
        '
        'FormEULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 435)
        Me.ControlBox = False
        Me.Controls.Add(Me.RichTextBoxEx1)
        Me.Controls.Add(Me.ButtonXAblehnen)
        Me.Controls.Add(Me.ButtonXAccept)
        Me.DoubleBuffered = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "FormEULA"
        Me.Text = "Lizenzvereinbahrung"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonXAccept As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXAblehnen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RichTextBoxEx1 As DevComponents.DotNetBar.Controls.RichTextBoxEx
End Class
