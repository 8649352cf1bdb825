<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLizenzen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormLizenzen))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonSaveMainLIC = New System.Windows.Forms.Button()
        Me.TextBoxMainLIC = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxX1Lizenzfile = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.ButtonSaveMainLIC)
        Me.GroupBox3.Controls.Add(Me.TextBoxMainLIC)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.TextBoxX1Lizenzfile)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(379, 151)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Lizenzverwaltung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Lizenzcode"
        '
        'ButtonSaveMainLIC
        '
        Me.ButtonSaveMainLIC.Location = New System.Drawing.Point(9, 98)
        Me.ButtonSaveMainLIC.Name = "ButtonSaveMainLIC"
        Me.ButtonSaveMainLIC.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSaveMainLIC.TabIndex = 3
        Me.ButtonSaveMainLIC.Text = "Sichern"
        Me.ButtonSaveMainLIC.UseVisualStyleBackColor = True
        '
        'TextBoxMainLIC
        '
        Me.TextBoxMainLIC.Location = New System.Drawing.Point(76, 57)
        Me.TextBoxMainLIC.Name = "TextBoxMainLIC"
        Me.TextBoxMainLIC.Size = New System.Drawing.Size(280, 20)
        Me.TextBoxMainLIC.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Lizenzfile"
        '
        'TextBoxX1Lizenzfile
        '
        Me.TextBoxX1Lizenzfile.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1Lizenzfile.Border.Class = "TextBoxBorder"
        Me.TextBoxX1Lizenzfile.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1Lizenzfile.ButtonCustom.Visible = True
        Me.TextBoxX1Lizenzfile.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1Lizenzfile.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1Lizenzfile.Location = New System.Drawing.Point(76, 28)
        Me.TextBoxX1Lizenzfile.Name = "TextBoxX1Lizenzfile"
        Me.TextBoxX1Lizenzfile.PreventEnterBeep = True
        Me.TextBoxX1Lizenzfile.ReadOnly = True
        Me.TextBoxX1Lizenzfile.Size = New System.Drawing.Size(280, 20)
        Me.TextBoxX1Lizenzfile.TabIndex = 0
        '
        'FormLizenzen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 172)
        Me.Controls.Add(Me.GroupBox3)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormLizenzen"
        Me.Tag = "FormLizenzen"
        Me.Text = "Lizenzverwaltung"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX1Lizenzfile As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonSaveMainLIC As System.Windows.Forms.Button
    Friend WithEvents TextBoxMainLIC As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
