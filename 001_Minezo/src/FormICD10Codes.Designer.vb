<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormICD10Codes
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
        Dim Param4_KapitelLabel As System.Windows.Forms.Label
        Dim Param5_GruppeLabel As System.Windows.Forms.Label
        Dim Param6Label As System.Windows.Forms.Label
        Dim Param7Label As System.Windows.Forms.Label
        Dim Param9_TitelLabel As System.Windows.Forms.Label
        Dim Param10_TextLabel As System.Windows.Forms.Label
        Dim Param11_TextLabel As System.Windows.Forms.Label
        Dim Param12_TextLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormICD10Codes))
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
        Me.ICD10NBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.ICD10NBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HmkDataSet = New Minezo.hmkDataSet()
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
        Me.ICD10NBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn26 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn27 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn28 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn29 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn30 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn31 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn32 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn33 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn34 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn35 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn36 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn37 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn38 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn39 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn40 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn41 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn42 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn43 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn44 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn45 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn46 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn47 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn48 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn49 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn50 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn51 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn52 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn53 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Param4_KapitelTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Param7TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Param6TextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Param5_GruppeTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ExpandablePanel3 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.Param9_TitelTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Param12_TextTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Param11_TextTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Param10_TextTextBoxX = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ICD10NTableAdapter = New Minezo.hmkDataSetTableAdapters.ICD10NTableAdapter()
        Me.TableAdapterManager = New Minezo.hmkDataSetTableAdapters.TableAdapterManager()
        Param4_KapitelLabel = New System.Windows.Forms.Label()
        Param5_GruppeLabel = New System.Windows.Forms.Label()
        Param6Label = New System.Windows.Forms.Label()
        Param7Label = New System.Windows.Forms.Label()
        Param9_TitelLabel = New System.Windows.Forms.Label()
        Param10_TextLabel = New System.Windows.Forms.Label()
        Param11_TextLabel = New System.Windows.Forms.Label()
        Param12_TextLabel = New System.Windows.Forms.Label()
        CType(Me.ICD10NBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ICD10NBindingNavigator.SuspendLayout()
        CType(Me.ICD10NBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.ExpandablePanel2.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablePanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Param4_KapitelLabel
        '
        Param4_KapitelLabel.AutoSize = True
        Param4_KapitelLabel.BackColor = System.Drawing.SystemColors.Window
        Param4_KapitelLabel.Location = New System.Drawing.Point(33, 38)
        Param4_KapitelLabel.Name = "Param4_KapitelLabel"
        Param4_KapitelLabel.Size = New System.Drawing.Size(42, 13)
        Param4_KapitelLabel.TabIndex = 6
        Param4_KapitelLabel.Text = "Kapitel:"
        '
        'Param5_GruppeLabel
        '
        Param5_GruppeLabel.AutoSize = True
        Param5_GruppeLabel.BackColor = System.Drawing.SystemColors.Window
        Param5_GruppeLabel.Location = New System.Drawing.Point(33, 64)
        Param5_GruppeLabel.Name = "Param5_GruppeLabel"
        Param5_GruppeLabel.Size = New System.Drawing.Size(45, 13)
        Param5_GruppeLabel.TabIndex = 8
        Param5_GruppeLabel.Text = "Gruppe:"
        '
        'Param6Label
        '
        Param6Label.AutoSize = True
        Param6Label.BackColor = System.Drawing.SystemColors.Window
        Param6Label.Location = New System.Drawing.Point(18, 96)
        Param6Label.Name = "Param6Label"
        Param6Label.Size = New System.Drawing.Size(96, 13)
        Param6Label.TabIndex = 10
        Param6Label.Text = "ICD-10 Primärcode"
        '
        'Param7Label
        '
        Param7Label.AutoSize = True
        Param7Label.BackColor = System.Drawing.SystemColors.Window
        Param7Label.Location = New System.Drawing.Point(17, 122)
        Param7Label.Name = "Param7Label"
        Param7Label.Size = New System.Drawing.Size(43, 13)
        Param7Label.TabIndex = 12
        Param7Label.Text = "ICD-10:"
        '
        'Param9_TitelLabel
        '
        Param9_TitelLabel.AutoSize = True
        Param9_TitelLabel.BackColor = System.Drawing.SystemColors.Window
        Param9_TitelLabel.Location = New System.Drawing.Point(21, 49)
        Param9_TitelLabel.Name = "Param9_TitelLabel"
        Param9_TitelLabel.Size = New System.Drawing.Size(30, 13)
        Param9_TitelLabel.TabIndex = 16
        Param9_TitelLabel.Text = "Titel:"
        '
        'Param10_TextLabel
        '
        Param10_TextLabel.AutoSize = True
        Param10_TextLabel.BackColor = System.Drawing.SystemColors.Window
        Param10_TextLabel.Location = New System.Drawing.Point(21, 75)
        Param10_TextLabel.Name = "Param10_TextLabel"
        Param10_TextLabel.Size = New System.Drawing.Size(31, 13)
        Param10_TextLabel.TabIndex = 18
        Param10_TextLabel.Text = "Text:"
        '
        'Param11_TextLabel
        '
        Param11_TextLabel.AutoSize = True
        Param11_TextLabel.BackColor = System.Drawing.SystemColors.Window
        Param11_TextLabel.Location = New System.Drawing.Point(21, 101)
        Param11_TextLabel.Name = "Param11_TextLabel"
        Param11_TextLabel.Size = New System.Drawing.Size(31, 13)
        Param11_TextLabel.TabIndex = 20
        Param11_TextLabel.Text = "Text:"
        '
        'Param12_TextLabel
        '
        Param12_TextLabel.AutoSize = True
        Param12_TextLabel.BackColor = System.Drawing.SystemColors.Window
        Param12_TextLabel.Location = New System.Drawing.Point(21, 127)
        Param12_TextLabel.Name = "Param12_TextLabel"
        Param12_TextLabel.Size = New System.Drawing.Size(31, 13)
        Param12_TextLabel.TabIndex = 22
        Param12_TextLabel.Text = "Text:"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "bemerkung"
        Me.GridColumn2.HeaderText = "bemerkung"
        Me.GridColumn2.Name = "bemerkung"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "heilmittel"
        Me.GridColumn3.HeaderText = "heilmittel"
        Me.GridColumn3.Name = "heilmittel"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "heilmittel_text"
        Me.GridColumn4.HeaderText = "heilmittel_text"
        Me.GridColumn4.Name = "heilmittel_text"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "IDX"
        Me.GridColumn5.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn5.HeaderText = "IDX"
        Me.GridColumn5.Name = "IDX"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "bemerkung"
        Me.GridColumn6.HeaderText = "bemerkung"
        Me.GridColumn6.Name = "bemerkung"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "heilmittel"
        Me.GridColumn7.HeaderText = "heilmittel"
        Me.GridColumn7.Name = "heilmittel"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "heilmittel_text"
        Me.GridColumn8.HeaderText = "heilmittel_text"
        Me.GridColumn8.Name = "heilmittel_text"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "schluessel"
        Me.GridColumn9.HeaderText = "Schlüssel"
        Me.GridColumn9.Name = "schluessel"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "schluessel2"
        Me.GridColumn10.HeaderText = "Schlüssel"
        Me.GridColumn10.Name = "schluessel2"
        '
        'GridColumn11
        '
        Me.GridColumn11.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn11.DataPropertyName = "titelzeile"
        Me.GridColumn11.FillWeight = 50.0!
        Me.GridColumn11.HeaderText = "Titel"
        Me.GridColumn11.Name = "titelzeile"
        '
        'GridColumn12
        '
        Me.GridColumn12.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn12.DataPropertyName = "icdtext"
        Me.GridColumn12.FillWeight = 50.0!
        Me.GridColumn12.HeaderText = "Text"
        Me.GridColumn12.Name = "icdtext"
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "id"
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn13.HeaderText = "Nr."
        Me.GridColumn13.Name = "id"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "IDX"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn14.HeaderText = "IDX"
        Me.GridColumn14.Name = "IDX"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "bemerkung"
        Me.GridColumn15.HeaderText = "bemerkung"
        Me.GridColumn15.Name = "bemerkung"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "heilmittel"
        Me.GridColumn16.HeaderText = "heilmittel"
        Me.GridColumn16.Name = "heilmittel"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "heilmittel_text"
        Me.GridColumn17.HeaderText = "heilmittel_text"
        Me.GridColumn17.Name = "heilmittel_text"
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "schluessel"
        Me.GridColumn18.Name = "schluessel"
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "schluessel2"
        Me.GridColumn19.Name = "schluessel2"
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "titelzeile"
        Me.GridColumn20.Name = "titelzeile"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "icdtext"
        Me.GridColumn21.Name = "icdtext"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "id"
        Me.GridColumn22.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn22.Name = "id"
        '
        'ICD10NBindingNavigator
        '
        Me.ICD10NBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ICD10NBindingNavigator.BindingSource = Me.ICD10NBindingSource
        Me.ICD10NBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ICD10NBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ICD10NBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ICD10NBindingNavigatorSaveItem})
        Me.ICD10NBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ICD10NBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ICD10NBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ICD10NBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ICD10NBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ICD10NBindingNavigator.Name = "ICD10NBindingNavigator"
        Me.ICD10NBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ICD10NBindingNavigator.Size = New System.Drawing.Size(939, 25)
        Me.ICD10NBindingNavigator.TabIndex = 0
        Me.ICD10NBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Neu hinzufügen"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'ICD10NBindingSource
        '
        Me.ICD10NBindingSource.DataMember = "ICD10N"
        Me.ICD10NBindingSource.DataSource = Me.HmkDataSet
        '
        'HmkDataSet
        '
        Me.HmkDataSet.DataSetName = "hmkDataSet"
        Me.HmkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        Me.BindingNavigatorDeleteItem.Visible = False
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
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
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
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ICD10NBindingNavigatorSaveItem
        '
        Me.ICD10NBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ICD10NBindingNavigatorSaveItem.Image = CType(resources.GetObject("ICD10NBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ICD10NBindingNavigatorSaveItem.Name = "ICD10NBindingNavigatorSaveItem"
        Me.ICD10NBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ICD10NBindingNavigatorSaveItem.Text = "Daten speichern"
        Me.ICD10NBindingNavigatorSaveItem.Visible = False
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn23)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn24)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn25)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn26)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn27)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn28)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn29)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn30)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn31)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn32)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn33)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn34)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn35)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn36)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn37)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn38)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn39)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn40)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn41)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn42)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn43)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn44)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn45)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn46)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn47)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn48)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn49)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn50)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn51)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn52)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn53)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.ICD10NBindingSource
        Me.SuperGridControl1.Size = New System.Drawing.Size(939, 204)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Param1"
        Me.GridColumn23.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn23.HeaderText = "Param1"
        Me.GridColumn23.Name = "Param1"
        Me.GridColumn23.Visible = False
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Param2"
        Me.GridColumn24.HeaderText = "Param2"
        Me.GridColumn24.Name = "Param2"
        Me.GridColumn24.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Param3"
        Me.GridColumn25.HeaderText = "Param3"
        Me.GridColumn25.Name = "Param3"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "Param4_Kapitel"
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn26.HeaderText = "Kapitel"
        Me.GridColumn26.Name = "Param4_Kapitel"
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "Param5_Gruppe"
        Me.GridColumn27.HeaderText = "Gruppe"
        Me.GridColumn27.Name = "Param5_Gruppe"
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "Param6"
        Me.GridColumn28.HeaderText = "Param6"
        Me.GridColumn28.Name = "Param6"
        Me.GridColumn28.Visible = False
        '
        'GridColumn29
        '
        Me.GridColumn29.DataPropertyName = "Param7"
        Me.GridColumn29.HeaderText = "ICD-10"
        Me.GridColumn29.Name = "Param7"
        '
        'GridColumn30
        '
        Me.GridColumn30.DataPropertyName = "Param8"
        Me.GridColumn30.HeaderText = "Param8"
        Me.GridColumn30.Name = "Param8"
        Me.GridColumn30.Visible = False
        '
        'GridColumn31
        '
        Me.GridColumn31.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn31.DataPropertyName = "Param9_Titel"
        Me.GridColumn31.FillWeight = 80.0!
        Me.GridColumn31.HeaderText = "Titel"
        Me.GridColumn31.Name = "Param9_Titel"
        '
        'GridColumn32
        '
        Me.GridColumn32.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn32.DataPropertyName = "Param10_Text"
        Me.GridColumn32.FillWeight = 80.0!
        Me.GridColumn32.HeaderText = "Text"
        Me.GridColumn32.Name = "Param10_Text"
        '
        'GridColumn33
        '
        Me.GridColumn33.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn33.DataPropertyName = "Param11_Text"
        Me.GridColumn33.FillWeight = 80.0!
        Me.GridColumn33.HeaderText = "Text"
        Me.GridColumn33.Name = "Param11_Text"
        '
        'GridColumn34
        '
        Me.GridColumn34.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn34.DataPropertyName = "Param12_Text"
        Me.GridColumn34.FillWeight = 80.0!
        Me.GridColumn34.HeaderText = "Text"
        Me.GridColumn34.Name = "Param12_Text"
        '
        'GridColumn35
        '
        Me.GridColumn35.DataPropertyName = "Param13"
        Me.GridColumn35.HeaderText = "Param13"
        Me.GridColumn35.Name = "Param13"
        Me.GridColumn35.Visible = False
        '
        'GridColumn36
        '
        Me.GridColumn36.DataPropertyName = "Param14"
        Me.GridColumn36.HeaderText = "Param14"
        Me.GridColumn36.Name = "Param14"
        Me.GridColumn36.Visible = False
        '
        'GridColumn37
        '
        Me.GridColumn37.DataPropertyName = "Param15"
        Me.GridColumn37.HeaderText = "Param15"
        Me.GridColumn37.Name = "Param15"
        Me.GridColumn37.Visible = False
        '
        'GridColumn38
        '
        Me.GridColumn38.DataPropertyName = "Param16"
        Me.GridColumn38.HeaderText = "Param16"
        Me.GridColumn38.Name = "Param16"
        Me.GridColumn38.Visible = False
        '
        'GridColumn39
        '
        Me.GridColumn39.DataPropertyName = "Param17"
        Me.GridColumn39.HeaderText = "Param17"
        Me.GridColumn39.Name = "Param17"
        Me.GridColumn39.Visible = False
        '
        'GridColumn40
        '
        Me.GridColumn40.DataPropertyName = "Param18"
        Me.GridColumn40.HeaderText = "Param18"
        Me.GridColumn40.Name = "Param18"
        Me.GridColumn40.Visible = False
        '
        'GridColumn41
        '
        Me.GridColumn41.DataPropertyName = "Param19"
        Me.GridColumn41.HeaderText = "Param19"
        Me.GridColumn41.Name = "Param19"
        Me.GridColumn41.Visible = False
        '
        'GridColumn42
        '
        Me.GridColumn42.DataPropertyName = "Param20"
        Me.GridColumn42.HeaderText = "Param20"
        Me.GridColumn42.Name = "Param20"
        Me.GridColumn42.Visible = False
        '
        'GridColumn43
        '
        Me.GridColumn43.DataPropertyName = "Param21"
        Me.GridColumn43.HeaderText = "Param21"
        Me.GridColumn43.Name = "Param21"
        Me.GridColumn43.Visible = False
        '
        'GridColumn44
        '
        Me.GridColumn44.DataPropertyName = "Param22"
        Me.GridColumn44.HeaderText = "Param22"
        Me.GridColumn44.Name = "Param22"
        Me.GridColumn44.Visible = False
        '
        'GridColumn45
        '
        Me.GridColumn45.DataPropertyName = "Param23"
        Me.GridColumn45.HeaderText = "Param23"
        Me.GridColumn45.Name = "Param23"
        Me.GridColumn45.Visible = False
        '
        'GridColumn46
        '
        Me.GridColumn46.DataPropertyName = "Param24"
        Me.GridColumn46.HeaderText = "Param24"
        Me.GridColumn46.Name = "Param24"
        Me.GridColumn46.Visible = False
        '
        'GridColumn47
        '
        Me.GridColumn47.DataPropertyName = "Param25"
        Me.GridColumn47.HeaderText = "Param25"
        Me.GridColumn47.Name = "Param25"
        Me.GridColumn47.Visible = False
        '
        'GridColumn48
        '
        Me.GridColumn48.DataPropertyName = "Param26"
        Me.GridColumn48.HeaderText = "Param26"
        Me.GridColumn48.Name = "Param26"
        Me.GridColumn48.Visible = False
        '
        'GridColumn49
        '
        Me.GridColumn49.DataPropertyName = "Param27"
        Me.GridColumn49.HeaderText = "Param27"
        Me.GridColumn49.Name = "Param27"
        Me.GridColumn49.Visible = False
        '
        'GridColumn50
        '
        Me.GridColumn50.DataPropertyName = "Param28"
        Me.GridColumn50.HeaderText = "Param28"
        Me.GridColumn50.Name = "Param28"
        Me.GridColumn50.Visible = False
        '
        'GridColumn51
        '
        Me.GridColumn51.DataPropertyName = "Param29"
        Me.GridColumn51.HeaderText = "Param29"
        Me.GridColumn51.Name = "Param29"
        Me.GridColumn51.Visible = False
        '
        'GridColumn52
        '
        Me.GridColumn52.DataPropertyName = "Param30"
        Me.GridColumn52.HeaderText = "Param30"
        Me.GridColumn52.Name = "Param30"
        Me.GridColumn52.Visible = False
        '
        'GridColumn53
        '
        Me.GridColumn53.DataPropertyName = "IDX"
        Me.GridColumn53.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn53.HeaderText = "IDX"
        Me.GridColumn53.Name = "IDX"
        Me.GridColumn53.Visible = False
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel2)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ExpandablePanel3)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(939, 585)
        Me.CollapsibleSplitContainer1.SplitterDistance = 204
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 3
        '
        'ExpandablePanel2
        '
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Me.RichTextBox1)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(400, 4)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(530, 153)
        '
        '
        '
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        '
        '
        '
        Me.ExpandablePanel2.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        '
        '
        Me.ExpandablePanel2.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel2.TabIndex = 26
        '
        '
        '
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Right
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel2.TitleStyle.ForeColor.Color = System.Drawing.Color.Coral
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Hinweis:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 35)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(493, 96)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.Param4_KapitelTextBoxX)
        Me.ExpandablePanel1.Controls.Add(Me.Param7TextBoxX)
        Me.ExpandablePanel1.Controls.Add(Param4_KapitelLabel)
        Me.ExpandablePanel1.Controls.Add(Param7Label)
        Me.ExpandablePanel1.Controls.Add(Me.Param6TextBoxX)
        Me.ExpandablePanel1.Controls.Add(Param5_GruppeLabel)
        Me.ExpandablePanel1.Controls.Add(Param6Label)
        Me.ExpandablePanel1.Controls.Add(Me.Param5_GruppeTextBoxX)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(4, 4)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(386, 153)
        '
        '
        '
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        '
        '
        '
        Me.ExpandablePanel1.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        '
        '
        Me.ExpandablePanel1.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel1.TabIndex = 25
        '
        '
        '
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Right
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.CustomFormTextDisabled
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Codes"
        '
        'Param4_KapitelTextBoxX
        '
        Me.Param4_KapitelTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param4_KapitelTextBoxX.Border.Class = "TextBoxBorder"
        Me.Param4_KapitelTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param4_KapitelTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param4_Kapitel", True))
        Me.Param4_KapitelTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param4_KapitelTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param4_KapitelTextBoxX.Location = New System.Drawing.Point(123, 35)
        Me.Param4_KapitelTextBoxX.Name = "Param4_KapitelTextBoxX"
        Me.Param4_KapitelTextBoxX.PreventEnterBeep = True
        Me.Param4_KapitelTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.Param4_KapitelTextBoxX.TabIndex = 7
        '
        'Param7TextBoxX
        '
        Me.Param7TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param7TextBoxX.Border.Class = "TextBoxBorder"
        Me.Param7TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param7TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param7", True))
        Me.Param7TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param7TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param7TextBoxX.Location = New System.Drawing.Point(123, 119)
        Me.Param7TextBoxX.Name = "Param7TextBoxX"
        Me.Param7TextBoxX.PreventEnterBeep = True
        Me.Param7TextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.Param7TextBoxX.TabIndex = 13
        '
        'Param6TextBoxX
        '
        Me.Param6TextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param6TextBoxX.Border.Class = "TextBoxBorder"
        Me.Param6TextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param6TextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param6", True))
        Me.Param6TextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param6TextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param6TextBoxX.Location = New System.Drawing.Point(123, 93)
        Me.Param6TextBoxX.Name = "Param6TextBoxX"
        Me.Param6TextBoxX.PreventEnterBeep = True
        Me.Param6TextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.Param6TextBoxX.TabIndex = 11
        '
        'Param5_GruppeTextBoxX
        '
        Me.Param5_GruppeTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param5_GruppeTextBoxX.Border.Class = "TextBoxBorder"
        Me.Param5_GruppeTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param5_GruppeTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param5_Gruppe", True))
        Me.Param5_GruppeTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param5_GruppeTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param5_GruppeTextBoxX.Location = New System.Drawing.Point(123, 61)
        Me.Param5_GruppeTextBoxX.Name = "Param5_GruppeTextBoxX"
        Me.Param5_GruppeTextBoxX.PreventEnterBeep = True
        Me.Param5_GruppeTextBoxX.Size = New System.Drawing.Size(100, 20)
        Me.Param5_GruppeTextBoxX.TabIndex = 9
        '
        'ExpandablePanel3
        '
        Me.ExpandablePanel3.AutoScroll = True
        Me.ExpandablePanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel3.Controls.Add(Me.Param9_TitelTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Me.Param12_TextTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Param12_TextLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Param11_TextTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Param11_TextLabel)
        Me.ExpandablePanel3.Controls.Add(Me.Param10_TextTextBoxX)
        Me.ExpandablePanel3.Controls.Add(Param10_TextLabel)
        Me.ExpandablePanel3.Controls.Add(Param9_TitelLabel)
        Me.ExpandablePanel3.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel3.ExpandButtonVisible = False
        Me.ExpandablePanel3.HideControlsWhenCollapsed = True
        Me.ExpandablePanel3.Location = New System.Drawing.Point(4, 162)
        Me.ExpandablePanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel3.Name = "ExpandablePanel3"
        Me.ExpandablePanel3.Size = New System.Drawing.Size(926, 181)
        '
        '
        '
        Me.ExpandablePanel3.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel3.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel3.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel3.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel3.Style.GradientAngle = 90
        '
        '
        '
        Me.ExpandablePanel3.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel3.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        '
        '
        Me.ExpandablePanel3.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel3.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel3.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel3.TabIndex = 24
        '
        '
        '
        Me.ExpandablePanel3.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel3.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Right
        Me.ExpandablePanel3.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel3.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel3.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.CustomFormTextDisabled
        Me.ExpandablePanel3.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel3.TitleText = "Texte:"
        '
        'Param9_TitelTextBoxX
        '
        Me.Param9_TitelTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param9_TitelTextBoxX.Border.Class = "TextBoxBorder"
        Me.Param9_TitelTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param9_TitelTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param9_Titel", True))
        Me.Param9_TitelTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param9_TitelTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param9_TitelTextBoxX.Location = New System.Drawing.Point(67, 47)
        Me.Param9_TitelTextBoxX.Name = "Param9_TitelTextBoxX"
        Me.Param9_TitelTextBoxX.PreventEnterBeep = True
        Me.Param9_TitelTextBoxX.Size = New System.Drawing.Size(828, 20)
        Me.Param9_TitelTextBoxX.TabIndex = 17
        '
        'Param12_TextTextBoxX
        '
        Me.Param12_TextTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param12_TextTextBoxX.Border.Class = "TextBoxBorder"
        Me.Param12_TextTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param12_TextTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param12_Text", True))
        Me.Param12_TextTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param12_TextTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param12_TextTextBoxX.Location = New System.Drawing.Point(67, 125)
        Me.Param12_TextTextBoxX.Name = "Param12_TextTextBoxX"
        Me.Param12_TextTextBoxX.PreventEnterBeep = True
        Me.Param12_TextTextBoxX.Size = New System.Drawing.Size(828, 20)
        Me.Param12_TextTextBoxX.TabIndex = 23
        '
        'Param11_TextTextBoxX
        '
        Me.Param11_TextTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param11_TextTextBoxX.Border.Class = "TextBoxBorder"
        Me.Param11_TextTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param11_TextTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param11_Text", True))
        Me.Param11_TextTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param11_TextTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param11_TextTextBoxX.Location = New System.Drawing.Point(67, 99)
        Me.Param11_TextTextBoxX.Name = "Param11_TextTextBoxX"
        Me.Param11_TextTextBoxX.PreventEnterBeep = True
        Me.Param11_TextTextBoxX.Size = New System.Drawing.Size(828, 20)
        Me.Param11_TextTextBoxX.TabIndex = 21
        '
        'Param10_TextTextBoxX
        '
        Me.Param10_TextTextBoxX.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.Param10_TextTextBoxX.Border.Class = "TextBoxBorder"
        Me.Param10_TextTextBoxX.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Param10_TextTextBoxX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ICD10NBindingSource, "Param10_Text", True))
        Me.Param10_TextTextBoxX.DisabledBackColor = System.Drawing.Color.White
        Me.Param10_TextTextBoxX.ForeColor = System.Drawing.Color.Black
        Me.Param10_TextTextBoxX.Location = New System.Drawing.Point(67, 73)
        Me.Param10_TextTextBoxX.Name = "Param10_TextTextBoxX"
        Me.Param10_TextTextBoxX.PreventEnterBeep = True
        Me.Param10_TextTextBoxX.Size = New System.Drawing.Size(828, 20)
        Me.Param10_TextTextBoxX.TabIndex = 19
        '
        'ICD10NTableAdapter
        '
        Me.ICD10NTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.HeilmittelTableAdapter = Nothing
        Me.TableAdapterManager.hmkTableAdapter = Nothing
        Me.TableAdapterManager.ICD10NTableAdapter = Me.ICD10NTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.hmkDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FormICD10Codes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(939, 610)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.ICD10NBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormICD10Codes"
        Me.Text = "ICD-10"
        CType(Me.ICD10NBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ICD10NBindingNavigator.ResumeLayout(False)
        Me.ICD10NBindingNavigator.PerformLayout()
        CType(Me.ICD10NBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HmkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ExpandablePanel3.ResumeLayout(False)
        Me.ExpandablePanel3.PerformLayout()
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
    Friend WithEvents GridColumn13 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn9 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn10 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn11 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn12 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn14 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn15 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn16 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn17 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn18 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn19 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn20 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn21 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn22 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ICD10NBindingSource As BindingSource
    Friend WithEvents TableAdapterManager As hmkDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ICD10NBindingNavigator As BindingNavigator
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
    Friend WithEvents ICD10NBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn23 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn24 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn25 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn26 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn27 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn28 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn29 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn30 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn31 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn32 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn33 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn34 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn35 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn36 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn37 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn38 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn39 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn40 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn41 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn42 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn43 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn44 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn45 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn46 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn47 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn48 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn49 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn50 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn51 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn52 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn53 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents Param4_KapitelTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param5_GruppeTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param6TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param7TextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param9_TitelTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param10_TextTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param11_TextTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Param12_TextTextBoxX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents HmkDataSet As hmkDataSet
    Friend WithEvents ICD10NTableAdapter As hmkDataSetTableAdapters.ICD10NTableAdapter
    Friend WithEvents ExpandablePanel3 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents RichTextBox1 As RichTextBox
End Class
