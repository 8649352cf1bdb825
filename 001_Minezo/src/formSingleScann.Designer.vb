<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSingleScann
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
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.Pfad = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.No = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabelLoad = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStripButtonSelectScanner = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonStart = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonLoadAndAnalyse = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonAnalyse = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.CaptionStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.SuperGridControl1.DefaultVisualStyles.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopCenter
        Me.SuperGridControl1.DefaultVisualStyles.HeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Pfad)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.No)
        Me.SuperGridControl1.Size = New System.Drawing.Size(441, 631)
        Me.SuperGridControl1.TabIndex = 6
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'Pfad
        '
        Me.Pfad.AllowEdit = False
        Me.Pfad.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.Pfad.HeaderText = "Dateipfad"
        Me.Pfad.Name = "Pfad"
        '
        'No
        '
        Me.No.HeaderText = "Verordnung #"
        Me.No.Name = "Nr"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonSelectScanner, Me.ToolStripButtonStart, Me.ToolStripButtonLoadAndAnalyse, Me.ToolStripButtonAnalyse, Me.ToolStripButtonClear, Me.ToolStripButtonSave, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1067, 39)
        Me.ToolStrip1.TabIndex = 7
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.SteelBlue
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1, Me.ToolStripStatusLabelLoad})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 670)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1067, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(200, 16)
        '
        'ToolStripStatusLabelLoad
        '
        Me.ToolStripStatusLabelLoad.Name = "ToolStripStatusLabelLoad"
        Me.ToolStripStatusLabelLoad.Size = New System.Drawing.Size(0, 17)
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 39)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1067, 631)
        Me.CollapsibleSplitContainer1.SplitterDistance = 441
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(606, 631)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'ToolStripButtonSelectScanner
        '
        Me.ToolStripButtonSelectScanner.Image = My.Resources.Resources.addition2
        Me.ToolStripButtonSelectScanner.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSelectScanner.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSelectScanner.Name = "ToolStripButtonSelectScanner"
        Me.ToolStripButtonSelectScanner.Size = New System.Drawing.Size(126, 36)
        Me.ToolStripButtonSelectScanner.Text = "Scanner wählen"
        '
        'ToolStripButtonStart
        '
        Me.ToolStripButtonStart.Image = My.Resources.Resources.scanner_working
        Me.ToolStripButtonStart.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonStart.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonStart.Name = "ToolStripButtonStart"
        Me.ToolStripButtonStart.Size = New System.Drawing.Size(175, 36)
        Me.ToolStripButtonStart.Text = "Verordnungen scannen..."
        Me.ToolStripButtonStart.ToolTipText = "Verordnungen scannen..."
        '
        'ToolStripButtonLoadAndAnalyse
        '
        Me.ToolStripButtonLoadAndAnalyse.Image = My.Resources.Resources.folder_explorer
        Me.ToolStripButtonLoadAndAnalyse.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonLoadAndAnalyse.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLoadAndAnalyse.Name = "ToolStripButtonLoadAndAnalyse"
        Me.ToolStripButtonLoadAndAnalyse.Size = New System.Drawing.Size(165, 36)
        Me.ToolStripButtonLoadAndAnalyse.Text = "Verordnungen einlesen"
        '
        'ToolStripButtonAnalyse
        '
        Me.ToolStripButtonAnalyse.Image = My.Resources.Resources.getting_started_wizard
        Me.ToolStripButtonAnalyse.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonAnalyse.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAnalyse.Name = "ToolStripButtonAnalyse"
        Me.ToolStripButtonAnalyse.Size = New System.Drawing.Size(123, 36)
        Me.ToolStripButtonAnalyse.Text = "Analyse starten"
        '
        'ToolStripButtonClear
        '
        Me.ToolStripButtonClear.Image = My.Resources.Resources.note_delete
        Me.ToolStripButtonClear.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonClear.Name = "ToolStripButtonClear"
        Me.ToolStripButtonClear.Size = New System.Drawing.Size(111, 36)
        Me.ToolStripButtonClear.Text = "Liste löschen"
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.ForeColor = System.Drawing.Color.DarkGreen
        Me.ToolStripButtonSave.Image = My.Resources.Resources.folder_database
        Me.ToolStripButtonSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(230, 36)
        Me.ToolStripButtonSave.Text = "gescannte Verordnungen speichern"
        Me.ToolStripButtonSave.ToolTipText = "gescannte Verordnungen speichern und den entsprechenden Datensätzen zuordnen"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.questions1
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'FormSingleScann
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1067, 692)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimumSize = New System.Drawing.Size(1083, 731)
        Me.Name = "FormSingleScann"
        Me.Text = "Verordnungen scannen..."
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

	End Sub
	Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents Pfad As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents No As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonStart As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSelectScanner As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripButtonLoadAndAnalyse As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabelLoad As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButtonAnalyse As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
