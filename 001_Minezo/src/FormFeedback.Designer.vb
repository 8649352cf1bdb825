<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFeedback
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFeedback))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ButtonXSend = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxXVersion = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 45)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(672, 203)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'ButtonXSend
        '
        Me.ButtonXSend.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXSend.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXSend.Location = New System.Drawing.Point(536, 324)
        Me.ButtonXSend.Name = "ButtonXSend"
        Me.ButtonXSend.Size = New System.Drawing.Size(148, 23)
        Me.ButtonXSend.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonXSend.TabIndex = 1
        Me.ButtonXSend.Text = "Absenden"
        Me.ButtonXSend.TextColor = System.Drawing.Color.Green
        '
        'ButtonXCancel
        '
        Me.ButtonXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXCancel.Location = New System.Drawing.Point(536, 295)
        Me.ButtonXCancel.Name = "ButtonXCancel"
        Me.ButtonXCancel.Size = New System.Drawing.Size(148, 23)
        Me.ButtonXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonXCancel.TabIndex = 2
        Me.ButtonXCancel.Text = "Verwerfen und Beenden"
        Me.ButtonXCancel.TextColor = System.Drawing.Color.Red
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Location = New System.Drawing.Point(12, 295)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(490, 74)
        Me.RichTextBox2.TabIndex = 3
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(415, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Teilen Sie uns Wünsche, Fragen  oder Kritik mit:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 251)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(215, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "ALGE Versionsnummer:"
        '
        'TextBoxXVersion
        '
        '
        '
        '
        Me.TextBoxXVersion.Border.Class = "TextBoxBorder"
        Me.TextBoxXVersion.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVersion.Location = New System.Drawing.Point(233, 254)
        Me.TextBoxXVersion.Name = "TextBoxXVersion"
        Me.TextBoxXVersion.PreventEnterBeep = True
        Me.TextBoxXVersion.ReadOnly = True
        Me.TextBoxXVersion.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXVersion.TabIndex = 6
        '
        'FormFeedback
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 380)
        Me.Controls.Add(Me.TextBoxXVersion)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.ButtonXCancel)
        Me.Controls.Add(Me.ButtonXSend)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormFeedback"
        Me.Text = "Feedback"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonXSend As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXVersion As DevComponents.DotNetBar.Controls.TextBoxX
End Class
