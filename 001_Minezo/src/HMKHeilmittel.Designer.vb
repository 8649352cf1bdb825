<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HMKHeilmittel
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
        Me.HeilmittelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HeilmittelTableAdapter = New Minezo.hmkDataSetTableAdapters.HeilmittelTableAdapter()
        Me.TableAdapterManager = New Minezo.hmkDataSetTableAdapters.TableAdapterManager()
        Me.HeilmittelBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.HeilmittelBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeilmittelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeilmittelBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeilmittelBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'HmkDataSet
        '
        Me.HmkDataSet.DataSetName = "hmkDataSet"
        Me.HmkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HeilmittelBindingSource
        '
        Me.HeilmittelBindingSource.DataMember = "Heilmittel"
        Me.HeilmittelBindingSource.DataSource = Me.HmkDataSet
        '
        'HeilmittelTableAdapter
        '
        Me.HeilmittelTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.HeilmittelTableAdapter = Me.HeilmittelTableAdapter
        Me.TableAdapterManager.hmkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.hmkDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'HeilmittelBindingNavigator
        '
        Me.HeilmittelBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.HeilmittelBindingNavigator.BindingSource = Me.HeilmittelBindingSource
        Me.HeilmittelBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HeilmittelBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.HeilmittelBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorAddNewItem, Me.HeilmittelBindingNavigatorSaveItem})
        Me.HeilmittelBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.HeilmittelBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HeilmittelBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HeilmittelBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HeilmittelBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HeilmittelBindingNavigator.Name = "HeilmittelBindingNavigator"
        Me.HeilmittelBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HeilmittelBindingNavigator.Size = New System.Drawing.Size(800, 25)
        Me.HeilmittelBindingNavigator.TabIndex = 0
        Me.HeilmittelBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = Global.Minezo.My.Resources.Resources.addition2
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
        Me.BindingNavigatorDeleteItem.Image = Global.Minezo.My.Resources.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(71, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = Global.Minezo.My.Resources.Resources.beginning1
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erster"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = Global.Minezo.My.Resources.Resources.controls1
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
        Me.BindingNavigatorMoveNextItem.Image = Global.Minezo.My.Resources.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = Global.Minezo.My.Resources.Resources.beginning2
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
        'HeilmittelBindingNavigatorSaveItem
        '
        Me.HeilmittelBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.HeilmittelBindingNavigatorSaveItem.Image = Global.Minezo.My.Resources.Resources.done
        Me.HeilmittelBindingNavigatorSaveItem.Name = "HeilmittelBindingNavigatorSaveItem"
        Me.HeilmittelBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.HeilmittelBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-LICENSE-KEY"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 25)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn4)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.HeilmittelBindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(800, 478)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "Nr."
        Me.GridColumn1.Name = "IDX"
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "bemerkung"
        Me.GridColumn2.HeaderText = "Kategorie"
        Me.GridColumn2.Name = "bemerkung"
        '
        'GridColumn3
        '
        Me.GridColumn3.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn3.DataPropertyName = "heilmittel"
        Me.GridColumn3.FillWeight = 60
        Me.GridColumn3.HeaderText = "Heilmittel lt. HMK"
        Me.GridColumn3.Name = "heilmittel"
        '
        'GridColumn4
        '
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn4.DataPropertyName = "heilmittel_text"
        Me.GridColumn4.HeaderText = "Beschreibung"
        Me.GridColumn4.Name = "heilmittel_text"
        '
        'HMKHeilmittel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 503)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.HeilmittelBindingNavigator)
        Me.Name = "HMKHeilmittel"
        Me.Text = "HMKHeilmittel"
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeilmittelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeilmittelBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeilmittelBindingNavigator.ResumeLayout(False)
        Me.HeilmittelBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HmkDataSet As Minezo.hmkDataSet
    Friend WithEvents HeilmittelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HeilmittelTableAdapter As Minezo.hmkDataSetTableAdapters.HeilmittelTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.hmkDataSetTableAdapters.TableAdapterManager
    Friend WithEvents HeilmittelBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents HeilmittelBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
