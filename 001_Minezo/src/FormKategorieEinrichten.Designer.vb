<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKategorieEinrichten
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
        Me.components = New System.ComponentModel.Container()
        Me.DataSetKategorie = New Minezo.DataSetKategorie()
        Me.Verguetungssaetze_KategorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Verguetungssaetze_KategorieTableAdapter = New Minezo.DataSetKategorieTableAdapters.Verguetungssaetze_KategorieTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSetKategorieTableAdapters.TableAdapterManager()
        Me.Verguetungssaetze_KategorieBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Verguetungssaetze_KategorieBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        CType(Me.DataSetKategorie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Verguetungssaetze_KategorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Verguetungssaetze_KategorieBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Verguetungssaetze_KategorieBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSetKategorie
        '
        Me.DataSetKategorie.DataSetName = "DataSetKategorie"
        Me.DataSetKategorie.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Verguetungssaetze_KategorieBindingSource
        '
        Me.Verguetungssaetze_KategorieBindingSource.DataMember = "Verguetungssaetze_Kategorie"
        Me.Verguetungssaetze_KategorieBindingSource.DataSource = Me.DataSetKategorie
        '
        'Verguetungssaetze_KategorieTableAdapter
        '
        Me.Verguetungssaetze_KategorieTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSetKategorieTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_KategorieTableAdapter = Me.Verguetungssaetze_KategorieTableAdapter
        '
        'Verguetungssaetze_KategorieBindingNavigator
        '
        Me.Verguetungssaetze_KategorieBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Verguetungssaetze_KategorieBindingNavigator.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Verguetungssaetze_KategorieBindingNavigator.BindingSource = Me.Verguetungssaetze_KategorieBindingSource
        Me.Verguetungssaetze_KategorieBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Verguetungssaetze_KategorieBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Verguetungssaetze_KategorieBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Verguetungssaetze_KategorieBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.Verguetungssaetze_KategorieBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem})
        Me.Verguetungssaetze_KategorieBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Verguetungssaetze_KategorieBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Verguetungssaetze_KategorieBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Verguetungssaetze_KategorieBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Verguetungssaetze_KategorieBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Verguetungssaetze_KategorieBindingNavigator.Name = "Verguetungssaetze_KategorieBindingNavigator"
        Me.Verguetungssaetze_KategorieBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Verguetungssaetze_KategorieBindingNavigator.Size = New System.Drawing.Size(706, 25)
        Me.Verguetungssaetze_KategorieBindingNavigator.TabIndex = 0
        Me.Verguetungssaetze_KategorieBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.ForeColor = System.Drawing.Color.Green
        Me.BindingNavigatorAddNewItem.Image = Global.Minezo.My.Resources.Resources.addition2
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(112, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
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
        'Verguetungssaetze_KategorieBindingNavigatorSaveItem
        '
        Me.Verguetungssaetze_KategorieBindingNavigatorSaveItem.Image = Global.Minezo.My.Resources.Resources.done
        Me.Verguetungssaetze_KategorieBindingNavigatorSaveItem.Name = "Verguetungssaetze_KategorieBindingNavigatorSaveItem"
        Me.Verguetungssaetze_KategorieBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.Verguetungssaetze_KategorieBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 25)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.Verguetungssaetze_KategorieBindingSource
        Me.SuperGridControl1.Size = New System.Drawing.Size(706, 294)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "ID"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "ID"
        Me.GridColumn1.Name = "ID"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn2.DataPropertyName = "Kategorie"
        Me.GridColumn2.HeaderText = "Kategorie"
        Me.GridColumn2.Name = "Kategorie"
        '
        'FormKategorieEinrichten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 319)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.Verguetungssaetze_KategorieBindingNavigator)
        Me.DoubleBuffered = True
        Me.Name = "FormKategorieEinrichten"
        Me.Text = "Kategorien einrichten"
        CType(Me.DataSetKategorie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Verguetungssaetze_KategorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Verguetungssaetze_KategorieBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Verguetungssaetze_KategorieBindingNavigator.ResumeLayout(False)
        Me.Verguetungssaetze_KategorieBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSetKategorie As Minezo.DataSetKategorie
    Friend WithEvents Verguetungssaetze_KategorieBindingSource As BindingSource
    Friend WithEvents Verguetungssaetze_KategorieTableAdapter As Minezo.DataSetKategorieTableAdapters.Verguetungssaetze_KategorieTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.DataSetKategorieTableAdapters.TableAdapterManager
    Friend WithEvents Verguetungssaetze_KategorieBindingNavigator As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents Verguetungssaetze_KategorieBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
