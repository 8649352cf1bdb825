<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTextbausteine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormTextbausteine))
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Neu = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonNeu = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonLoeschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "IDX"
        '
        'GridColumn2
        '
        Me.GridColumn2.Name = "KategorieIDX"
        '
        'GridColumn3
        '
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridComboBoxExEditControl)
        Me.GridColumn3.Name = "Kategorie"
        '
        'GridColumn4
        '
        Me.GridColumn4.Name = "Text"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.CaptionStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.NotSet
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.NotSet
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 28)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Neu)
        Me.SuperGridControl1.PrimaryGrid.EnableColumnFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableRowFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.PrimaryGrid.GroupByRow.Visible = True
        Me.SuperGridControl1.PrimaryGrid.GroupByRow.WatermarkText = "Ziehen Sie eine Tabellenspalte hierher um eine Gruppierung anzuzeigen..."
        Me.SuperGridControl1.Size = New System.Drawing.Size(874, 498)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = " "
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "IDX"
        Me.GridColumn5.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn5.HeaderText = "IDX"
        Me.GridColumn5.Name = "IDX"
        Me.GridColumn5.ReadOnly = True
        Me.GridColumn5.Visible = False
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Kategorie"
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn6.HeaderText = "KategorieIDX"
        Me.GridColumn6.Name = "KategorieIDX"
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridComboBoxExEditControl)
        Me.GridColumn7.HeaderText = "Kategorie"
        Me.GridColumn7.Name = "Kategorie"
        '
        'GridColumn8
        '
        Me.GridColumn8.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn8.DataPropertyName = "Text"
        Me.GridColumn8.HeaderText = "Textbaustein"
        Me.GridColumn8.Name = "Text"
        '
        'Neu
        '
        Me.Neu.HeaderText = "Neu"
        Me.Neu.Name = "Neu"
        Me.Neu.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonNeu, Me.ToolStripButtonSave, Me.ToolStripButtonLoeschen, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(874, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonNeu
        '
        Me.ToolStripButtonNeu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripButtonNeu.Image = My.Resources.Resources.addition2
        Me.ToolStripButtonNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNeu.Name = "ToolStripButtonNeu"
        Me.ToolStripButtonNeu.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripButtonNeu.Text = "Neu hinzufügen"
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.ForeColor = System.Drawing.Color.Green
        Me.ToolStripButtonSave.Image = My.Resources.Resources.done
        Me.ToolStripButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripButtonSave.Text = "Daten speichern"
        '
        'ToolStripButtonLoeschen
        '
        Me.ToolStripButtonLoeschen.ForeColor = System.Drawing.Color.Red
        Me.ToolStripButtonLoeschen.Image = My.Resources.Resources.close47
        Me.ToolStripButtonLoeschen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLoeschen.Name = "ToolStripButtonLoeschen"
        Me.ToolStripButtonLoeschen.Size = New System.Drawing.Size(71, 22)
        Me.ToolStripButtonLoeschen.Text = "Löschen"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButton8.Text = "Aktualisieren"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 530)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(874, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'FormTextbausteine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 552)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormTextbausteine"
        Me.Text = "Textbausteine"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonNeu As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonLoeschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Neu As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
End Class
