<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormChat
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormChat))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.flp = New System.Windows.Forms.FlowLayoutPanel()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonXSenden = New DevComponents.DotNetBar.ButtonX()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripButtonLoeschen = New System.Windows.Forms.ToolStripButton()
        Me.SuperTooltip1 = New DevComponents.DotNetBar.SuperTooltip()
        Me.ToolStripButtonDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonInfo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonLoeschen, Me.ToolStripButtonDelete, Me.ToolStripButtonInfo})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(460, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'flp
        '
        Me.flp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flp.AutoScroll = True
        Me.flp.BackColor = System.Drawing.Color.CadetBlue
        Me.flp.Location = New System.Drawing.Point(0, 25)
        Me.flp.Name = "flp"
        Me.flp.Size = New System.Drawing.Size(460, 454)
        Me.SuperTooltip1.SetSuperTooltip(Me.flp, New DevComponents.DotNetBar.SuperTooltipInfo("DALDEMEX Messenger", "", resources.GetString("flp.SuperTooltip"), My.Resources.msn_messenger, Nothing, DevComponents.DotNetBar.eTooltipColor.Silver))
        Me.flp.TabIndex = 1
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
        Me.TextBoxX1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(0, 513)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(460, 20)
        Me.TextBoxX1.TabIndex = 2
        Me.TextBoxX1.WatermarkText = "Tippen Sie Ihre Nachricht hier..."
        '
        'ButtonXSenden
        '
        Me.ButtonXSenden.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXSenden.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXSenden.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ButtonXSenden.Location = New System.Drawing.Point(0, 485)
        Me.ButtonXSenden.Name = "ButtonXSenden"
        Me.ButtonXSenden.Size = New System.Drawing.Size(460, 28)
        Me.ButtonXSenden.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXSenden.TabIndex = 3
        Me.ButtonXSenden.Text = "Absenden"
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'ToolStripButtonLoeschen
        '
        Me.ToolStripButtonLoeschen.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripButtonLoeschen.Image = My.Resources.close47
        Me.ToolStripButtonLoeschen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLoeschen.Name = "ToolStripButtonLoeschen"
        Me.ToolStripButtonLoeschen.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripButtonLoeschen.Text = "Fenster Löschen"
        '
        'SuperTooltip1
        '
        Me.SuperTooltip1.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray)
        Me.SuperTooltip1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'ToolStripButtonDelete
        '
        Me.ToolStripButtonDelete.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripButtonDelete.Image = My.Resources.cross
        Me.ToolStripButtonDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonDelete.Name = "ToolStripButtonDelete"
        Me.ToolStripButtonDelete.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripButtonDelete.Text = "Verlauf löschen"
        '
        'ToolStripButtonInfo
        '
        Me.ToolStripButtonInfo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonInfo.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripButtonInfo.Image = My.Resources.help
        Me.ToolStripButtonInfo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonInfo.Name = "ToolStripButtonInfo"
        Me.ToolStripButtonInfo.Size = New System.Drawing.Size(48, 22)
        Me.ToolStripButtonInfo.Text = "Info"
        '
        'FormChat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 533)
        Me.Controls.Add(Me.ButtonXSenden)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.flp)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormChat"
        Me.Text = "DALDEMEX Messenger"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents flp As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonXSenden As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripButtonLoeschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ToolStripButtonDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonInfo As System.Windows.Forms.ToolStripButton
End Class
