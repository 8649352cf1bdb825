<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMainSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMainSettings))
        Me.PropertyGridMain = New System.Windows.Forms.PropertyGrid()
        Me.SuspendLayout()
        '
        'PropertyGridMain
        '
        Me.PropertyGridMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PropertyGridMain.Location = New System.Drawing.Point(0, 0)
        Me.PropertyGridMain.Name = "PropertyGridMain"
        Me.PropertyGridMain.Size = New System.Drawing.Size(714, 638)
        Me.PropertyGridMain.TabIndex = 0
        '
        'FormMainSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(714, 638)
        Me.Controls.Add(Me.PropertyGridMain)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormMainSettings"
        Me.Tag = "FormMainSettings"
        Me.Text = "Programmeinstellungen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PropertyGridMain As System.Windows.Forms.PropertyGrid
End Class
