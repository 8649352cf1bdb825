<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonOeffnen = New System.Windows.Forms.Button()
        Me.ListViewFelder = New System.Windows.Forms.ListView()
        Me.ColumnFeld = New System.Windows.Forms.ColumnHeader()
        Me.ColumnWert = New System.Windows.Forms.ColumnHeader()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        Me.ButtonOeffnen.Dock = System.Windows.Forms.DockStyle.Top
        Me.ButtonOeffnen.Name = "ButtonOeffnen"
        Me.ButtonOeffnen.Text = "Auftragsdatei öffnen"
        Me.ListViewFelder.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnFeld, Me.ColumnWert})
        Me.ListViewFelder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewFelder.FullRowSelect = True
        Me.ListViewFelder.Name = "ListViewFelder"
        Me.ListViewFelder.View = System.Windows.Forms.View.Details
        Me.ColumnFeld.Text = "Feld"
        Me.ColumnFeld.Width = 240
        Me.ColumnWert.Text = "Wert"
        Me.ColumnWert.Width = 320
        Me.OpenFileDialog1.Filter = "Auftragsdatei|*AUF;*.AUF|Alle Dateien|*.*"
        Me.ClientSize = New System.Drawing.Size(600, 520)
        Me.Controls.Add(Me.ListViewFelder)
        Me.Controls.Add(Me.ButtonOeffnen)
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Auftragsdatei"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents ButtonOeffnen As System.Windows.Forms.Button
    Friend WithEvents ListViewFelder As System.Windows.Forms.ListView
    Friend WithEvents ColumnFeld As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnWert As System.Windows.Forms.ColumnHeader
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
