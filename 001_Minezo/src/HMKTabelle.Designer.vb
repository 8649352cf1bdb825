<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HMKTabelle
    Inherits System.Windows.Forms.Form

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
        Me.HmkDataSet = New Minezo.hmkDataSet()
        Me.HmkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HmkTableAdapter = New Minezo.hmkDataSetTableAdapters.hmkTableAdapter()
        Me.TableAdapterManager = New Minezo.hmkDataSetTableAdapters.TableAdapterManager()
        Me.HmkBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.HmkBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn10 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn11 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn12 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn14 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn15 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn16 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn17 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn18 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn19 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HmkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HmkBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HmkBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'HmkDataSet
        '
        Me.HmkDataSet.DataSetName = "hmkDataSet"
        Me.HmkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HmkBindingSource
        '
        Me.HmkBindingSource.DataMember = "hmk"
        Me.HmkBindingSource.DataSource = Me.HmkDataSet
        '
        'HmkTableAdapter
        '
        Me.HmkTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.HeilmittelTableAdapter = Nothing
        Me.TableAdapterManager.hmkTableAdapter = Me.HmkTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.hmkDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HmkBindingNavigator
        '
        Me.HmkBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.HmkBindingNavigator.BindingSource = Me.HmkBindingSource
        Me.HmkBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HmkBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.HmkBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorAddNewItem, Me.HmkBindingNavigatorSaveItem, Me.ToolStripButton1})
        Me.HmkBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.HmkBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HmkBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HmkBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HmkBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HmkBindingNavigator.Name = "HmkBindingNavigator"
        Me.HmkBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HmkBindingNavigator.Size = New System.Drawing.Size(814, 25)
        Me.HmkBindingNavigator.TabIndex = 0
        Me.HmkBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = My.Resources.Resources.addition2
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(49, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.ForeColor = System.Drawing.Color.Red
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(71, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.beginning1
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erster"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.controls1
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(82, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorheriger"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.beginning2
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(62, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzter"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HmkBindingNavigatorSaveItem
        '
        Me.HmkBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.HmkBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.HmkBindingNavigatorSaveItem.Name = "HmkBindingNavigatorSaveItem"
        Me.HmkBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.HmkBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.table_import
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(116, 22)
        Me.ToolStripButton1.Text = "Liste importieren"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 25)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn5)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn6)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn7)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn8)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn9)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn10)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn11)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn12)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn13)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn14)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn15)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn16)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn17)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn18)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn19)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.HmkBindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(814, 520)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "kategorie"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "Kategorie"
        Me.GridColumn2.Name = "kategorie"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "kapitel"
        Me.GridColumn3.HeaderText = "Kapitel Nr."
        Me.GridColumn3.Name = "kapitel"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "kapiteltext"
        Me.GridColumn4.HeaderText = "Kapitel"
        Me.GridColumn4.Name = "kapiteltext"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "gruppe"
        Me.GridColumn5.HeaderText = "Gruppe"
        Me.GridColumn5.Name = "gruppe"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "gruppe_text"
        Me.GridColumn6.HeaderText = "Gruppe Beschreibung"
        Me.GridColumn6.Name = "gruppe_text"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "gruppe_erlauterung"
        Me.GridColumn7.HeaderText = "Gruppe Erläuterung"
        Me.GridColumn7.Name = "gruppe_erlauterung"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "leitsymptomatik"
        Me.GridColumn8.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn8.HeaderText = "Leitsymptomatik"
        Me.GridColumn8.Name = "leitsymptomatik"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "leitsymptomatik_text"
        Me.GridColumn9.HeaderText = "Leitsymptomatik Beschreibung"
        Me.GridColumn9.Name = "leitsymptomatik_text"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "h_vorrangig_1"
        Me.GridColumn10.HeaderText = "HM vorrangig 1"
        Me.GridColumn10.Name = "h_vorrangig_1"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "h_vorrangig_2"
        Me.GridColumn11.HeaderText = "HM vorrangig 2"
        Me.GridColumn11.Name = "h_vorrangig_2"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "h_vorrangig_3"
        Me.GridColumn12.HeaderText = "HM vorrangig 3"
        Me.GridColumn12.Name = "h_vorrangig_3"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "h_optional"
        Me.GridColumn13.HeaderText = "HM optional"
        Me.GridColumn13.Name = "h_optional"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "h_ergaenzend"
        Me.GridColumn14.HeaderText = "HM ergänzend"
        Me.GridColumn14.Name = "h_ergaenzend"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "E_max"
        Me.GridColumn15.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn15.HeaderText = "E max"
        Me.GridColumn15.Name = "E_max"
        Me.GridColumn15.ToolTip = "Maximale Verordnungsmenge bei Erstverordnung"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "F_max"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn16.HeaderText = "F max"
        Me.GridColumn16.Name = "F_max"
        Me.GridColumn16.ToolTip = "Maximale Menge bei Folgeverordnung"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "G_max"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn17.HeaderText = "G max"
        Me.GridColumn17.Name = "G_max"
        Me.GridColumn17.ToolTip = "Maximale Gesamtmenge im Regelfall"
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "freq_min"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn18.HeaderText = "freq min"
        Me.GridColumn18.Name = "freq_min"
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "freq_max"
        Me.GridColumn19.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn19.HeaderText = "freq max"
        Me.GridColumn19.Name = "freq_max"
        '
        'HMKTabelle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 545)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.HmkBindingNavigator)
        Me.Name = "HMKTabelle"
        Me.Text = "HMK"
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HmkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HmkBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HmkBindingNavigator.ResumeLayout(False)
        Me.HmkBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HmkDataSet As Minezo.hmkDataSet
    Friend WithEvents HmkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HmkTableAdapter As Minezo.hmkDataSetTableAdapters.hmkTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.hmkDataSetTableAdapters.TableAdapterManager
    Friend WithEvents HmkBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HmkBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn7 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn8 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn10 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn11 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn12 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn13 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn14 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn15 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn16 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn17 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn18 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn19 As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
