<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKalenderChangeAppointment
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
        Me.TextBoxTitel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxBeschreibung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonOK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonCancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'TextBoxTitel
        '
        Me.TextBoxTitel.BackColor = System.Drawing.Color.White

        '
        '
        '
        Me.TextBoxTitel.Border.Class = "TextBoxBorder"
        Me.TextBoxTitel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTitel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxTitel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxTitel.Location = New System.Drawing.Point(129, 25)
        Me.TextBoxTitel.Name = "TextBoxTitel"
        Me.TextBoxTitel.PreventEnterBeep = True
        Me.TextBoxTitel.Size = New System.Drawing.Size(261, 20)
        Me.TextBoxTitel.TabIndex = 0
        '
        'TextBoxBeschreibung
        '
        Me.TextBoxBeschreibung.BackColor = System.Drawing.Color.White

        '
        '
        '
        Me.TextBoxBeschreibung.Border.Class = "TextBoxBorder"
        Me.TextBoxBeschreibung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxBeschreibung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxBeschreibung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxBeschreibung.Location = New System.Drawing.Point(129, 51)
        Me.TextBoxBeschreibung.Name = "TextBoxBeschreibung"
        Me.TextBoxBeschreibung.PreventEnterBeep = True
        Me.TextBoxBeschreibung.Size = New System.Drawing.Size(261, 20)
        Me.TextBoxBeschreibung.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Titel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Terminbeschreibung"
        '
        'ButtonOK
        '
        Me.ButtonOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonOK.Location = New System.Drawing.Point(129, 77)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonOK.TabIndex = 4
        Me.ButtonOK.Text = "Übernehmen"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonCancel.Location = New System.Drawing.Point(210, 77)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "Abbrechen"
        '
        'FormKalenderChangeAppointment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(408, 118)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxBeschreibung)
        Me.Controls.Add(Me.TextBoxTitel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormKalenderChangeAppointment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "FormKalenderChangeAppointment"
        Me.Text = "Termin ändern..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxTitel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxBeschreibung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonCancel As DevComponents.DotNetBar.ButtonX
End Class
