<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRechnungen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRechnungen))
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
        Me.GridColumn20 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn21 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn22 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn26 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.RechnungenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.RechnungenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn27 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn28 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn29 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn30 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.FilePath = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn32 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.RechnungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetRechnung = New Minezo.DataSetRechnung()
        Me.RechnungenTableAdapter = New Minezo.DataSetRechnungTableAdapters.RechnungenTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSetRechnungTableAdapters.TableAdapterManager()
        CType(Me.RechnungenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RechnungenBindingNavigator.SuspendLayout()
        CType(Me.RechnungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetRechnung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Rechng_Nr"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "Rechng_Nr"
        Me.GridColumn2.Name = "Rechng_Nr"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Rezept_Nr"
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn3.HeaderText = "Rezept_Nr"
        Me.GridColumn3.Name = "Rezept_Nr"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "Rechng_Datum"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn4.HeaderText = "Rechng_Datum"
        Me.GridColumn4.Name = "Rechng_Datum"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "Anrede"
        Me.GridColumn5.HeaderText = "Anrede"
        Me.GridColumn5.Name = "Anrede"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Name"
        Me.GridColumn6.HeaderText = "Name"
        Me.GridColumn6.Name = "Name"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Vorname"
        Me.GridColumn7.HeaderText = "Vorname"
        Me.GridColumn7.Name = "Vorname"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Strasse"
        Me.GridColumn8.HeaderText = "Strasse"
        Me.GridColumn8.Name = "Strasse"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "PLZ"
        Me.GridColumn9.HeaderText = "PLZ"
        Me.GridColumn9.Name = "PLZ"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Ort"
        Me.GridColumn10.HeaderText = "Ort"
        Me.GridColumn10.Name = "Ort"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Erzeugt"
        Me.GridColumn11.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn11.HeaderText = "Erzeugt"
        Me.GridColumn11.Name = "Erzeugt"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Gedruckt"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn12.HeaderText = "Gedruckt"
        Me.GridColumn12.Name = "Gedruckt"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Bezahlt"
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn13.HeaderText = "Bezahlt"
        Me.GridColumn13.Name = "Bezahlt"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "IDX"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn14.HeaderText = "IDX"
        Me.GridColumn14.Name = "IDX"
        Me.GridColumn14.ReadOnly = True
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Rechng_Nr"
        Me.GridColumn15.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn15.HeaderText = "Rechng_Nr"
        Me.GridColumn15.Name = "Rechng_Nr"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Rezept_Nr"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn16.HeaderText = "Rezept_Nr"
        Me.GridColumn16.Name = "Rezept_Nr"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Rechng_Datum"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn17.HeaderText = "Rechng_Datum"
        Me.GridColumn17.Name = "Rechng_Datum"
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Anrede"
        Me.GridColumn18.HeaderText = "Anrede"
        Me.GridColumn18.Name = "Anrede"
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Name"
        Me.GridColumn19.HeaderText = "Name"
        Me.GridColumn19.Name = "Name"
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Vorname"
        Me.GridColumn20.HeaderText = "Vorname"
        Me.GridColumn20.Name = "Vorname"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Strasse"
        Me.GridColumn21.HeaderText = "Strasse"
        Me.GridColumn21.Name = "Strasse"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "PLZ"
        Me.GridColumn22.HeaderText = "PLZ"
        Me.GridColumn22.Name = "PLZ"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Ort"
        Me.GridColumn23.HeaderText = "Ort"
        Me.GridColumn23.Name = "Ort"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Erzeugt"
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn24.HeaderText = "Erzeugt"
        Me.GridColumn24.Name = "Erzeugt"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Gedruckt"
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn25.HeaderText = "Gedruckt"
        Me.GridColumn25.Name = "Gedruckt"
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "Bezahlt"
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn26.HeaderText = "Bezahlt"
        Me.GridColumn26.Name = "Bezahlt"
        '
        'RechnungenBindingNavigator
        '
        Me.RechnungenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.RechnungenBindingNavigator.BindingSource = Me.RechnungenBindingSource
        Me.RechnungenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RechnungenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.RechnungenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.RechnungenBindingNavigatorSaveItem})
        Me.RechnungenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RechnungenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RechnungenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RechnungenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RechnungenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RechnungenBindingNavigator.Name = "RechnungenBindingNavigator"
        Me.RechnungenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RechnungenBindingNavigator.Size = New System.Drawing.Size(910, 25)
        Me.RechnungenBindingNavigator.TabIndex = 0
        Me.RechnungenBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(44, 22)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        '
        'RechnungenBindingNavigatorSaveItem
        '
        Me.RechnungenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RechnungenBindingNavigatorSaveItem.Enabled = False
        Me.RechnungenBindingNavigatorSaveItem.Image = CType(resources.GetObject("RechnungenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.RechnungenBindingNavigatorSaveItem.Name = "RechnungenBindingNavigatorSaveItem"
        Me.RechnungenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.RechnungenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        '
        '
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 25)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn27)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn28)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn29)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn30)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.FilePath)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn32)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.RechnungenBindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(910, 386)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn27
        '
        Me.GridColumn27.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn27.DataPropertyName = "Vorname"
        Me.GridColumn27.HeaderText = "Eigentümer"
        Me.GridColumn27.Name = "Vorname"
        Me.GridColumn27.ReadOnly = True
        '
        'GridColumn28
        '
        Me.GridColumn28.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn28.DataPropertyName = "Expr1"
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn28.HeaderText = "Rechnungsnummer"
        Me.GridColumn28.Name = "Expr1"
        Me.GridColumn28.ReadOnly = True
        '
        'GridColumn29
        '
        Me.GridColumn29.DataPropertyName = "Brutto"
        Me.GridColumn29.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn29.HeaderText = "Brutto"
        Me.GridColumn29.Name = "Brutto"
        Me.GridColumn29.ReadOnly = True
        '
        'GridColumn30
        '
        Me.GridColumn30.DataPropertyName = "Netto"
        Me.GridColumn30.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn30.HeaderText = "Netto"
        Me.GridColumn30.Name = "Netto"
        Me.GridColumn30.ReadOnly = True
        '
        'FilePath
        '
        Me.FilePath.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.FilePath.DataPropertyName = "FilePath"
        Me.FilePath.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.FilePath.HeaderText = "Speicherort"
        Me.FilePath.Name = "FilePath"
        '
        'GridColumn32
        '
        Me.GridColumn32.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn32.DataPropertyName = "Typ"
        Me.GridColumn32.HeaderText = "Rechnungstyp"
        Me.GridColumn32.Name = "Typ"
        Me.GridColumn32.ReadOnly = True
        '
        'RechnungenBindingSource
        '
        Me.RechnungenBindingSource.DataMember = "Rechnungen"
        Me.RechnungenBindingSource.DataSource = Me.DataSetRechnung
        '
        'DataSetRechnung
        '
        Me.DataSetRechnung.DataSetName = "DataSetRechnung"
        Me.DataSetRechnung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RechnungenTableAdapter
        '
        Me.RechnungenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.PrivRechngLeistungTableAdapter = Nothing
        Me.TableAdapterManager.PrivRechngTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSetRechnungTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormRechnungen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 411)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.RechnungenBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRechnungen"
        Me.Text = "Rechnungen"
        CType(Me.RechnungenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RechnungenBindingNavigator.ResumeLayout(False)
        Me.RechnungenBindingNavigator.PerformLayout()
        CType(Me.RechnungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetRechnung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents GridColumn20 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn21 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn22 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn23 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn24 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn25 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn26 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents DataSetRechnung As Minezo.DataSetRechnung
    Friend WithEvents RechnungenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RechnungenTableAdapter As Minezo.DataSetRechnungTableAdapters.RechnungenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.DataSetRechnungTableAdapters.TableAdapterManager
    Friend WithEvents RechnungenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents RechnungenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn27 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn28 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn29 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn30 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents FilePath As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn32 As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
