<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ButtonBar1 = New TXTextControl.ButtonBar()
        Me.TextControl1 = New TXTextControl.TextControl()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ButtonBar1
        '
        Me.ButtonBar1.ButtonStyle = TXTextControl.ButtonStyle.ResizableInAllViewModes
        Me.ButtonBar1.Name = "ButtonBar1"
        '
        'TextControl1
        '
        Me.TextControl1.ButtonBar = Me.ButtonBar1
        Me.TextControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextControl1.Name = "TextControl1"
        Me.TextControl1.ViewMode = TXTextControl.ViewMode.PageView
        '
        'FormMain
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.TextControl1)
        Me.Controls.Add(Me.ButtonBar1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormMain"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonBar1 As TXTextControl.ButtonBar
    Friend WithEvents TextControl1 As TXTextControl.TextControl
End Class
