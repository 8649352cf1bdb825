<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPatientSelectOnlyEmbedd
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.PatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.PatientenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.PatientenDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Strasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PatientenBindingNavigator.SuspendLayout()
        CType(Me.PatientenDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PatientenBindingSource
        '
        Me.PatientenBindingSource.DataMember = "Patienten"
        Me.PatientenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'PatientenTableAdapter
        '
        Me.PatientenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.PatientenTableAdapter = Me.PatientenTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Nothing
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'PatientenBindingNavigator
        '
        Me.PatientenBindingNavigator.AddNewItem = Nothing
        Me.PatientenBindingNavigator.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.PatientenBindingNavigator.BindingSource = Me.PatientenBindingSource
        Me.PatientenBindingNavigator.CountItem = Nothing
        Me.PatientenBindingNavigator.DeleteItem = Nothing
        Me.PatientenBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PatientenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripLabel1, Me.ToolStripTextBox1, Me.ToolStripButton2, Me.ToolStripButton3})
        Me.PatientenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PatientenBindingNavigator.MoveFirstItem = Nothing
        Me.PatientenBindingNavigator.MoveLastItem = Nothing
        Me.PatientenBindingNavigator.MoveNextItem = Nothing
        Me.PatientenBindingNavigator.MovePreviousItem = Nothing
        Me.PatientenBindingNavigator.Name = "PatientenBindingNavigator"
        Me.PatientenBindingNavigator.PositionItem = Nothing
        Me.PatientenBindingNavigator.Size = New System.Drawing.Size(804, 39)
        Me.PatientenBindingNavigator.TabIndex = 0
        Me.PatientenBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.questions1
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(68, 36)
        Me.ToolStripButton1.Text = "Hilfe"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(91, 36)
        Me.ToolStripLabel1.Text = "Patient suchen :"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 39)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.done
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(112, 36)
        Me.ToolStripButton2.Text = "Übernehmen"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton3.Image = My.Resources.Resources.exit13
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(92, 36)
        Me.ToolStripButton3.Text = "Verlassen"
        '
        'PatientenDataGridViewX
        '
        Me.PatientenDataGridViewX.AllowUserToAddRows = False
        Me.PatientenDataGridViewX.AllowUserToDeleteRows = False
        Me.PatientenDataGridViewX.AutoGenerateColumns = False
        Me.PatientenDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PatientenDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Strasse, Me.PLZ, Me.Ort})
        Me.PatientenDataGridViewX.DataSource = Me.PatientenBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PatientenDataGridViewX.DefaultCellStyle = DataGridViewCellStyle1
        Me.PatientenDataGridViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PatientenDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PatientenDataGridViewX.Location = New System.Drawing.Point(0, 39)
        Me.PatientenDataGridViewX.MultiSelect = False
        Me.PatientenDataGridViewX.Name = "PatientenDataGridViewX"
        Me.PatientenDataGridViewX.ReadOnly = True
        Me.PatientenDataGridViewX.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PatientenDataGridViewX.Size = New System.Drawing.Size(804, 454)
        Me.PatientenDataGridViewX.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Satz_Nr"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nachname"
        Me.DataGridViewTextBoxColumn3.FillWeight = 50.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nachname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "geboren"
        Me.DataGridViewTextBoxColumn5.HeaderText = "geboren"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'Strasse
        '
        Me.Strasse.DataPropertyName = "Strasse"
        Me.Strasse.HeaderText = "Strasse"
        Me.Strasse.Name = "Strasse"
        Me.Strasse.ReadOnly = True
        '
        'PLZ
        '
        Me.PLZ.DataPropertyName = "PLZ"
        Me.PLZ.HeaderText = "PLZ"
        Me.PLZ.Name = "PLZ"
        Me.PLZ.ReadOnly = True
        Me.PLZ.Width = 50
        '
        'Ort
        '
        Me.Ort.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Ort.DataPropertyName = "Ort"
        Me.Ort.FillWeight = 50.0!
        Me.Ort.HeaderText = "Ort"
        Me.Ort.Name = "Ort"
        Me.Ort.ReadOnly = True
        '
        'FormPatientSelectOnlyEmbedd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 493)
        Me.Controls.Add(Me.PatientenDataGridViewX)
        Me.Controls.Add(Me.PatientenBindingNavigator)
        Me.DoubleBuffered = True
        Me.Name = "FormPatientSelectOnly"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "FormPatientSelectOnly"
        Me.Text = "Patient wählen..."
        Me.TopMost = True
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PatientenBindingNavigator.ResumeLayout(False)
        Me.PatientenBindingNavigator.PerformLayout()
        CType(Me.PatientenDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ERGO32_2014DataSet As ERGO32_2014DataSet
    Friend WithEvents PatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PatientenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents PatientenDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Strasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PLZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ort As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
