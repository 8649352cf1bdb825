Partial Class allertCustom
    Inherits DevComponents.DotNetBar.Balloon

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            If (components IsNot Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents labelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents labelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1Download As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonXExit As DevComponents.DotNetBar.ButtonX


    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.labelX2 = New DevComponents.DotNetBar.LabelX()
        Me.labelX1 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX1Download = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXExit = New DevComponents.DotNetBar.ButtonX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'labelX2
        '
        Me.labelX2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.labelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX2.Location = New System.Drawing.Point(88, 52)
        Me.labelX2.Name = "labelX2"
        Me.labelX2.Size = New System.Drawing.Size(184, 40)
        Me.labelX2.TabIndex = 11
        Me.labelX2.Text = "Es sind Updates vorhanden. Wollen Sie diese nun laden und installieren (empfohlen" & _
            ") ?"
        Me.labelX2.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.labelX2.WordWrap = True
        '
        'labelX1
        '
        Me.labelX1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.labelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX1.Location = New System.Drawing.Point(88, 28)
        Me.labelX1.Name = "labelX1"
        Me.labelX1.Size = New System.Drawing.Size(184, 16)
        Me.labelX1.TabIndex = 10
        Me.labelX1.Text = "<b>ALGE Update Manager</b>"
        '
        'ButtonX1Download
        '
        Me.ButtonX1Download.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1Download.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonX1Download.Location = New System.Drawing.Point(12, 139)
        Me.ButtonX1Download.Name = "ButtonX1Download"
        Me.ButtonX1Download.Size = New System.Drawing.Size(114, 23)
        Me.ButtonX1Download.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonX1Download.TabIndex = 12
        Me.ButtonX1Download.Text = "Jetzt downloaden"
        '
        'ButtonXExit
        '
        Me.ButtonXExit.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXExit.ColorTable = DevComponents.DotNetBar.eButtonColor.Orange
        Me.ButtonXExit.Location = New System.Drawing.Point(154, 139)
        Me.ButtonXExit.Name = "ButtonXExit"
        Me.ButtonXExit.Size = New System.Drawing.Size(114, 23)
        Me.ButtonXExit.Style = DevComponents.DotNetBar.eDotNetBarStyle.VS2005
        Me.ButtonXExit.TabIndex = 13
        Me.ButtonXExit.Text = "jetzt nicht!"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.download
        Me.PictureBox1.Location = New System.Drawing.Point(14, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(63, 74)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(14, 97)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(254, 36)
        Me.LabelX3.TabIndex = 15
        Me.LabelX3.Text = "Der Download findet im Hintergrund statt. Sie können wie gewohnt weiterarbeiten..." & _
            "."
        Me.LabelX3.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX3.WordWrap = True
        '
        'allertCustom
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.BorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.CaptionFont = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientSize = New System.Drawing.Size(280, 174)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonXExit)
        Me.Controls.Add(Me.ButtonX1Download)
        Me.Controls.Add(Me.labelX2)
        Me.Controls.Add(Me.labelX1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "allertCustom"
        Me.Style = DevComponents.DotNetBar.eBallonStyle.Office2007Alert
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
