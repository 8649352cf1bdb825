<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCArztSelector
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
        Me.TextBoxXBetrnummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.AerzteverzeichnisDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AerzteverzeichnisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.AerzteverzeichnisTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        CType(Me.AerzteverzeichnisDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AerzteverzeichnisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxXBetrnummer
        '
        Me.TextBoxXBetrnummer.BackColor = System.Drawing.SystemColors.Control
        '
        '
        '
        Me.TextBoxXBetrnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXBetrnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBetrnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBetrnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBetrnummer.Location = New System.Drawing.Point(151, 3)
        Me.TextBoxXBetrnummer.Name = "TextBoxXBetrnummer"
        Me.TextBoxXBetrnummer.PreventEnterBeep = True
        Me.TextBoxXBetrnummer.ReadOnly = True
        Me.TextBoxXBetrnummer.Size = New System.Drawing.Size(70, 20)
        Me.TextBoxXBetrnummer.TabIndex = 5
        '
        'TextBoxXName
        '
        Me.TextBoxXName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXName.Border.Class = "TextBoxBorder"
        Me.TextBoxXName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXName.ButtonCustom.Visible = True
        Me.TextBoxXName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXName.Location = New System.Drawing.Point(0, 3)
        Me.TextBoxXName.Name = "TextBoxXName"
        Me.TextBoxXName.PreventEnterBeep = True
        Me.TextBoxXName.Size = New System.Drawing.Size(145, 20)
        Me.TextBoxXName.TabIndex = 4
        '
        'AerzteverzeichnisDataGridView
        '
        Me.AerzteverzeichnisDataGridView.AutoGenerateColumns = False
        Me.AerzteverzeichnisDataGridView.AllowUserToAddRows = False
        Me.AerzteverzeichnisDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AerzteverzeichnisDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.AerzteverzeichnisDataGridView.DataSource = Me.AerzteverzeichnisBindingSource
        Me.AerzteverzeichnisDataGridView.Location = New System.Drawing.Point(0, 29)
        Me.AerzteverzeichnisDataGridView.Name = "AerzteverzeichnisDataGridView"
        Me.AerzteverzeichnisDataGridView.RowHeadersVisible = False
        Me.AerzteverzeichnisDataGridView.Size = New System.Drawing.Size(221, 313)
        Me.AerzteverzeichnisDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nachname"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nachname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "IKArzt"
        Me.DataGridViewTextBoxColumn5.HeaderText = "IKArzt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "satzzaehler"
        Me.DataGridViewTextBoxColumn12.HeaderText = "satzzaehler"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "BetrNr"
        Me.DataGridViewTextBoxColumn13.HeaderText = "BetrNr"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'AerzteverzeichnisBindingSource
        '
        Me.AerzteverzeichnisBindingSource.DataMember = "Aerzteverzeichnis"
        Me.AerzteverzeichnisBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AerzteverzeichnisTableAdapter
        '
        Me.AerzteverzeichnisTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Me.AerzteverzeichnisTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.PatientenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Nothing
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'UCArztSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.AerzteverzeichnisDataGridView)
        Me.Controls.Add(Me.TextBoxXBetrnummer)
        Me.Controls.Add(Me.TextBoxXName)
        Me.Name = "UCArztSelector"
        Me.Size = New System.Drawing.Size(224, 345)
        CType(Me.AerzteverzeichnisDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AerzteverzeichnisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBoxXBetrnummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    Friend WithEvents AerzteverzeichnisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AerzteverzeichnisTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents AerzteverzeichnisDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
