<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRechngDatenpruefung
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataSetRechnung = New Minezo.DataSetRechnung()
        Me.PrivRechngBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrivRechngTableAdapter = New Minezo.DataSetRechnungTableAdapters.PrivRechngTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSetRechnungTableAdapters.TableAdapterManager()
        Me.PrivRechngLeistungTableAdapter = New Minezo.DataSetRechnungTableAdapters.PrivRechngLeistungTableAdapter()
        Me.PrivRechngBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PrivRechngBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.PrivRechngDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Rechng_NrTextBox = New System.Windows.Forms.TextBox()
        Me.PrivRechngLeistungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrivRechngLeistungDataGridViewX = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataSetRechnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrivRechngBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrivRechngBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrivRechngBindingNavigator.SuspendLayout()
        CType(Me.PrivRechngDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrivRechngLeistungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrivRechngLeistungDataGridViewX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSetRechnung
        '
        Me.DataSetRechnung.DataSetName = "DataSetRechnung"
        Me.DataSetRechnung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PrivRechngBindingSource
        '
        Me.PrivRechngBindingSource.DataMember = "PrivRechng"
        Me.PrivRechngBindingSource.DataSource = Me.DataSetRechnung
        '
        'PrivRechngTableAdapter
        '
        Me.PrivRechngTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PrivRechngLeistungTableAdapter = Me.PrivRechngLeistungTableAdapter
        Me.TableAdapterManager.PrivRechngTableAdapter = Me.PrivRechngTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSetRechnungTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PrivRechngLeistungTableAdapter
        '
        Me.PrivRechngLeistungTableAdapter.ClearBeforeFill = True
        '
        'PrivRechngBindingNavigator
        '
        Me.PrivRechngBindingNavigator.AddNewItem = Nothing
        Me.PrivRechngBindingNavigator.BindingSource = Me.PrivRechngBindingSource
        Me.PrivRechngBindingNavigator.CountItem = Nothing
        Me.PrivRechngBindingNavigator.DeleteItem = Nothing
        Me.PrivRechngBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrivRechngBindingNavigatorSaveItem, Me.ToolStripButton1, Me.ToolStripButton2})
        Me.PrivRechngBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PrivRechngBindingNavigator.MoveFirstItem = Nothing
        Me.PrivRechngBindingNavigator.MoveLastItem = Nothing
        Me.PrivRechngBindingNavigator.MoveNextItem = Nothing
        Me.PrivRechngBindingNavigator.MovePreviousItem = Nothing
        Me.PrivRechngBindingNavigator.Name = "PrivRechngBindingNavigator"
        Me.PrivRechngBindingNavigator.PositionItem = Nothing
        Me.PrivRechngBindingNavigator.Size = New System.Drawing.Size(970, 39)
        Me.PrivRechngBindingNavigator.TabIndex = 0
        Me.PrivRechngBindingNavigator.Text = "BindingNavigator1"
        '
        'PrivRechngBindingNavigatorSaveItem
        '
        Me.PrivRechngBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.PrivRechngBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PrivRechngBindingNavigatorSaveItem.Name = "PrivRechngBindingNavigatorSaveItem"
        Me.PrivRechngBindingNavigatorSaveItem.Size = New System.Drawing.Size(128, 36)
        Me.PrivRechngBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.addition2
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(97, 36)
        Me.ToolStripButton1.Text = "Alle anzeigen"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.minus25
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(126, 36)
        Me.ToolStripButton2.Text = "Nur neue anzeigen"
        '
        'PrivRechngDataGridViewX
        '
        Me.PrivRechngDataGridViewX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrivRechngDataGridViewX.AutoGenerateColumns = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrivRechngDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.PrivRechngDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrivRechngDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3})
        Me.PrivRechngDataGridViewX.DataSource = Me.PrivRechngBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrivRechngDataGridViewX.DefaultCellStyle = DataGridViewCellStyle6
        Me.PrivRechngDataGridViewX.EnableHeadersVisualStyles = False
        Me.PrivRechngDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PrivRechngDataGridViewX.Location = New System.Drawing.Point(0, 42)
        Me.PrivRechngDataGridViewX.Name = "PrivRechngDataGridViewX"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrivRechngDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.PrivRechngDataGridViewX.Size = New System.Drawing.Size(970, 299)
        Me.PrivRechngDataGridViewX.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "IDX"
        Me.DataGridViewTextBoxColumn1.HeaderText = "IDX"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Rechng_Nr"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Rechng_Nr"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Rezept_Nr"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Rezept_Nr"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Rechng_Datum"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Rechng_Datum"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Anrede"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Anrede"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Strasse"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Strasse"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "PLZ"
        Me.DataGridViewTextBoxColumn9.HeaderText = "PLZ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ort"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Ort"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Erzeugt"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Erzeugt"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Gedruckt"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Gedruckt"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Bezahlt"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Bezahlt"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'Rechng_NrTextBox
        '
        Me.Rechng_NrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrivRechngBindingSource, "Rechng_Nr", True))
        Me.Rechng_NrTextBox.Location = New System.Drawing.Point(103, 273)
        Me.Rechng_NrTextBox.Name = "Rechng_NrTextBox"
        Me.Rechng_NrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Rechng_NrTextBox.TabIndex = 3
        '
        'PrivRechngLeistungBindingSource
        '
        Me.PrivRechngLeistungBindingSource.DataMember = "PrivRechngLeistung"
        Me.PrivRechngLeistungBindingSource.DataSource = Me.DataSetRechnung
        '
        'PrivRechngLeistungDataGridViewX
        '
        Me.PrivRechngLeistungDataGridViewX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrivRechngLeistungDataGridViewX.AutoGenerateColumns = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrivRechngLeistungDataGridViewX.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.PrivRechngLeistungDataGridViewX.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrivRechngLeistungDataGridViewX.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.PrivRechngLeistungDataGridViewX.DataSource = Me.PrivRechngLeistungBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrivRechngLeistungDataGridViewX.DefaultCellStyle = DataGridViewCellStyle1
        Me.PrivRechngLeistungDataGridViewX.EnableHeadersVisualStyles = False
        Me.PrivRechngLeistungDataGridViewX.GridColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.PrivRechngLeistungDataGridViewX.Location = New System.Drawing.Point(0, 363)
        Me.PrivRechngLeistungDataGridViewX.Name = "PrivRechngLeistungDataGridViewX"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrivRechngLeistungDataGridViewX.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.PrivRechngLeistungDataGridViewX.Size = New System.Drawing.Size(970, 220)
        Me.PrivRechngLeistungDataGridViewX.TabIndex = 4
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "IDX"
        Me.DataGridViewTextBoxColumn11.HeaderText = "IDX"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Anzahl"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Anzahl"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Leistung"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Leistung"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Beschreibung"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Beschreibung"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "EPreis"
        Me.DataGridViewTextBoxColumn15.HeaderText = "EPreis"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "GPreis"
        Me.DataGridViewTextBoxColumn16.HeaderText = "GPreis"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Rechng_Nr"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Rechng_Nr"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'FormRechngDatenpruefung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 595)
        Me.Controls.Add(Me.PrivRechngLeistungDataGridViewX)
        Me.Controls.Add(Me.PrivRechngDataGridViewX)
        Me.Controls.Add(Me.PrivRechngBindingNavigator)
        Me.Controls.Add(Me.Rechng_NrTextBox)
        Me.Name = "FormRechngDatenpruefung"
        Me.Tag = "FormRechngDatenpruefung"
        Me.Text = "Datenprüfung"
        CType(Me.DataSetRechnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrivRechngBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrivRechngBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrivRechngBindingNavigator.ResumeLayout(False)
        Me.PrivRechngBindingNavigator.PerformLayout()
        CType(Me.PrivRechngDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrivRechngLeistungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrivRechngLeistungDataGridViewX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSetRechnung As Minezo.DataSetRechnung
    Friend WithEvents PrivRechngBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrivRechngTableAdapter As Minezo.DataSetRechnungTableAdapters.PrivRechngTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.DataSetRechnungTableAdapters.TableAdapterManager
    Friend WithEvents PrivRechngBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents PrivRechngBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrivRechngLeistungTableAdapter As Minezo.DataSetRechnungTableAdapters.PrivRechngLeistungTableAdapter
    Friend WithEvents PrivRechngDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Rechng_NrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrivRechngLeistungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrivRechngLeistungDataGridViewX As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
