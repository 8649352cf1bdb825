<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPatientSelector
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PatientenDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.TextBoxXVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.PatientenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        CType(Me.PatientenDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.ButtonCustom.Visible = True
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(3, 3)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(158, 20)
        Me.TextBoxX1.TabIndex = 0
        '
        'PatientenDataGridView
        '
        Me.PatientenDataGridView.AutoGenerateColumns = False
        Me.PatientenDataGridView.AllowUserToAddRows = False
        Me.PatientenDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.[AutoSize]
        Me.PatientenDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.PatientenDataGridView.DataSource = Me.PatientenBindingSource
        Me.PatientenDataGridView.Location = New System.Drawing.Point(3, 29)
        Me.PatientenDataGridView.Name = "PatientenDataGridView"
        Me.PatientenDataGridView.RowHeadersVisible = False
        Me.PatientenDataGridView.Size = New System.Drawing.Size(315, 299)
        Me.PatientenDataGridView.TabIndex = 2
        Me.PatientenDataGridView.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Satz_Nr"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Satz_Nr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nachname"
        Me.DataGridViewTextBoxColumn3.FillWeight = 33.0!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nachname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn4.FillWeight = 33.0!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "geboren"
        Me.DataGridViewTextBoxColumn5.FillWeight = 33.0!
        Me.DataGridViewTextBoxColumn5.HeaderText = "geboren"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'PatientenBindingSource
        '
        Me.PatientenBindingSource.DataMember = "Patienten"
        Me.PatientenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBoxXVorname
        '
        Me.TextBoxXVorname.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.TextBoxXVorname.Border.Class = "TextBoxBorder"
        Me.TextBoxXVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXVorname.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXVorname.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXVorname.Location = New System.Drawing.Point(167, 3)
        Me.TextBoxXVorname.Name = "TextBoxXVorname"
        Me.TextBoxXVorname.PreventEnterBeep = True
        Me.TextBoxXVorname.ReadOnly = True
        Me.TextBoxXVorname.Size = New System.Drawing.Size(151, 20)
        Me.TextBoxXVorname.TabIndex = 3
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
        'UCPatientSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.TextBoxXVorname)
        Me.Controls.Add(Me.PatientenDataGridView)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Name = "UCPatientSelector"
        Me.Size = New System.Drawing.Size(319, 333)
        CType(Me.PatientenDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    Friend WithEvents PatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PatientenDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TextBoxXVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
