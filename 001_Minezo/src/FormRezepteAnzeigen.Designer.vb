<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRezepteAnzeigen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridViewRezepte = New System.Windows.Forms.DataGridView()
        CType(Me.DataGridViewRezepte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.DataGridViewRezepte.AllowUserToAddRows = False
        Me.DataGridViewRezepte.AllowUserToDeleteRows = False
        Me.DataGridViewRezepte.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DataGridViewRezepte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewRezepte.Name = "DataGridViewRezepte"
        Me.DataGridViewRezepte.ReadOnly = True
        Me.ClientSize = New System.Drawing.Size(760, 400)
        Me.Controls.Add(Me.DataGridViewRezepte)
        Me.Name = "FormRezepteAnzeigen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Verordnungen"
        CType(Me.DataGridViewRezepte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents DataGridViewRezepte As System.Windows.Forms.DataGridView
End Class
