<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSendFatalError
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSendFatalError))
        Me.RichTextBoxProtokoll = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.ButtonXSend = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'RichTextBoxProtokoll
        '
        Me.RichTextBoxProtokoll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxProtokoll.Location = New System.Drawing.Point(0, 256)
        Me.RichTextBoxProtokoll.Name = "RichTextBoxProtokoll"
        Me.RichTextBoxProtokoll.Size = New System.Drawing.Size(697, 374)
        Me.RichTextBoxProtokoll.TabIndex = 0
        Me.RichTextBoxProtokoll.Text = ""
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.Color.Khaki
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RichTextBox2.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(697, 250)
        Me.RichTextBox2.TabIndex = 1
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'ButtonXSend
        '
        Me.ButtonXSend.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonXSend.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonXSend.Location = New System.Drawing.Point(0, 636)
        Me.ButtonXSend.Name = "ButtonXSend"
        Me.ButtonXSend.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXSend.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonXSend.TabIndex = 5
        Me.ButtonXSend.Text = "Senden"
        '
        'ButtonXCancel
        '
        Me.ButtonXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonXCancel.ColorTable = CType(3, DevComponents.DotNetBar.eButtonColor)
        Me.ButtonXCancel.Location = New System.Drawing.Point(622, 636)
        Me.ButtonXCancel.Name = "ButtonXCancel"
        Me.ButtonXCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXCancel.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ButtonXCancel.TabIndex = 6
        Me.ButtonXCancel.Text = "Abbrechen"
        '
        'FormSendFatalError
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(697, 661)
        Me.Controls.Add(Me.ButtonXCancel)
        Me.Controls.Add(Me.ButtonXSend)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBoxProtokoll)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSendFatalError"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fehler Report senden"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBoxProtokoll As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonXSend As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXCancel As DevComponents.DotNetBar.ButtonX
End Class
