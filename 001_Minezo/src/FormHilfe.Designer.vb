<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHilfe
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHilfe))
		Me.WebBrowserContextHelp = New System.Windows.Forms.WebBrowser()
		Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
		Me.ToolStripButtonInhalt = New System.Windows.Forms.ToolStripButton()
		Me.ToolStripButtonBack = New System.Windows.Forms.ToolStripButton()
		Me.ToolStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'WebBrowserContextHelp
		'
		Me.WebBrowserContextHelp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.WebBrowserContextHelp.Location = New System.Drawing.Point(0, 28)
		Me.WebBrowserContextHelp.MinimumSize = New System.Drawing.Size(20, 20)
		Me.WebBrowserContextHelp.Name = "WebBrowserContextHelp"
		Me.WebBrowserContextHelp.Size = New System.Drawing.Size(875, 525)
		Me.WebBrowserContextHelp.TabIndex = 0
		'
		'ToolStrip1
		'
		Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
		Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
		Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonInhalt, Me.ToolStripButtonBack})
		Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
		Me.ToolStrip1.Name = "ToolStrip1"
		Me.ToolStrip1.Size = New System.Drawing.Size(875, 25)
		Me.ToolStrip1.TabIndex = 1
		Me.ToolStrip1.Text = "ToolStrip1"
		'
		'ToolStripButtonInhalt
		'
		Me.ToolStripButtonInhalt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.ToolStripButtonInhalt.Image = CType(resources.GetObject("ToolStripButtonInhalt.Image"), System.Drawing.Image)
		Me.ToolStripButtonInhalt.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButtonInhalt.Name = "ToolStripButtonInhalt"
		Me.ToolStripButtonInhalt.Size = New System.Drawing.Size(41, 22)
		Me.ToolStripButtonInhalt.Text = "Inhalt"
		Me.ToolStripButtonInhalt.ToolTipText = "Inhalt"
		'
		'ToolStripButtonBack
		'
		Me.ToolStripButtonBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.ToolStripButtonBack.Image = CType(resources.GetObject("ToolStripButtonBack.Image"), System.Drawing.Image)
		Me.ToolStripButtonBack.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.ToolStripButtonBack.Name = "ToolStripButtonBack"
		Me.ToolStripButtonBack.Size = New System.Drawing.Size(48, 22)
		Me.ToolStripButtonBack.Text = "Zurück"
		Me.ToolStripButtonBack.ToolTipText = "Zurück"
		'
		'FormHilfe
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(875, 553)
		Me.Controls.Add(Me.ToolStrip1)
		Me.Controls.Add(Me.WebBrowserContextHelp)
		Me.DoubleBuffered = True
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "FormHilfe"
		Me.Tag = "FormHilfe"
		Me.Text = "Hilfe"
		Me.ToolStrip1.ResumeLayout(False)
		Me.ToolStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents WebBrowserContextHelp As System.Windows.Forms.WebBrowser
	Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
	Friend WithEvents ToolStripButtonInhalt As System.Windows.Forms.ToolStripButton
	Friend WithEvents ToolStripButtonBack As System.Windows.Forms.ToolStripButton
End Class
