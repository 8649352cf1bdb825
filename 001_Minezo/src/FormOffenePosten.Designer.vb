<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOffenePosten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOffenePosten))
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
        Me.KasseOffenePostenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.KasseOffenePostenBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn45 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn46 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn47 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn48 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn49 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn50 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn51 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn52 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn53 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn54 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn55 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.KasseOffenePostenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetKasseOffenePosten = New Minezo.DataSetKasseOffenePosten()
        Me.KasseOffenePostenTableAdapter = New Minezo.DataSetKasseOffenePostenTableAdapters.KasseOffenePostenTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSetKasseOffenePostenTableAdapters.TableAdapterManager()
        Me.IDX_Verordnung = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        CType(Me.KasseOffenePostenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KasseOffenePostenBindingNavigator.SuspendLayout()
        CType(Me.KasseOffenePostenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetKasseOffenePosten, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "IDX_User"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "IDX_User"
        Me.GridColumn2.Name = "IDX_User"
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "IDX_Empfaenger_Patient"
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn3.HeaderText = "IDX_Empfaenger_Patient"
        Me.GridColumn3.Name = "IDX_Empfaenger_Patient"
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn4.HeaderText = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn4.Name = "IDX_Empfaenger_Kostentraeger"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "IDX_Rechnungsnummer"
        Me.GridColumn5.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn5.HeaderText = "IDX_Rechnungsnummer"
        Me.GridColumn5.Name = "IDX_Rechnungsnummer"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Bezeichnung"
        Me.GridColumn6.HeaderText = "Bezeichnung"
        Me.GridColumn6.Name = "Bezeichnung"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Betrag"
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn7.HeaderText = "Betrag"
        Me.GridColumn7.Name = "Betrag"
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Gegeben"
        Me.GridColumn8.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn8.HeaderText = "Gegeben"
        Me.GridColumn8.Name = "Gegeben"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Erloeskonto"
        Me.GridColumn9.HeaderText = "Erloeskonto"
        Me.GridColumn9.Name = "Erloeskonto"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Zahlungsdatum"
        Me.GridColumn10.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn10.HeaderText = "Zahlungsdatum"
        Me.GridColumn10.Name = "Zahlungsdatum"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Buchen_Auf"
        Me.GridColumn11.HeaderText = "Buchen_Auf"
        Me.GridColumn11.Name = "Buchen_Auf"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "IDX"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn12.HeaderText = "IDX"
        Me.GridColumn12.Name = "IDX"
        Me.GridColumn12.ReadOnly = True
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "IDX_User"
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn13.HeaderText = "IDX_User"
        Me.GridColumn13.Name = "IDX_User"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "IDX_Empfaenger_Patient"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn14.HeaderText = "IDX_Empfaenger_Patient"
        Me.GridColumn14.Name = "IDX_Empfaenger_Patient"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn15.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn15.HeaderText = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn15.Name = "IDX_Empfaenger_Kostentraeger"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "IDX_Rechnungsnummer"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn16.HeaderText = "IDX_Rechnungsnummer"
        Me.GridColumn16.Name = "IDX_Rechnungsnummer"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Bezeichnung"
        Me.GridColumn17.HeaderText = "Bezeichnung"
        Me.GridColumn17.Name = "Bezeichnung"
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Betrag"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn18.HeaderText = "Betrag"
        Me.GridColumn18.Name = "Betrag"
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Gegeben"
        Me.GridColumn19.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn19.HeaderText = "Gegeben"
        Me.GridColumn19.Name = "Gegeben"
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Erloeskonto"
        Me.GridColumn20.HeaderText = "Erloeskonto"
        Me.GridColumn20.Name = "Erloeskonto"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Zahlungsdatum"
        Me.GridColumn21.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn21.HeaderText = "Zahlungsdatum"
        Me.GridColumn21.Name = "Zahlungsdatum"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Buchen_Auf"
        Me.GridColumn22.HeaderText = "Buchen_Auf"
        Me.GridColumn22.Name = "Buchen_Auf"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "IDX"
        Me.GridColumn23.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn23.HeaderText = "IDX"
        Me.GridColumn23.Name = "IDX"
        Me.GridColumn23.ReadOnly = True
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "IDX_User"
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn24.HeaderText = "IDX_User"
        Me.GridColumn24.Name = "IDX_User"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "IDX_Empfaenger_Patient"
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn25.HeaderText = "IDX_Empfaenger_Patient"
        Me.GridColumn25.Name = "IDX_Empfaenger_Patient"
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn26.HeaderText = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn26.Name = "IDX_Empfaenger_Kostentraeger"
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "IDX_Rechnungsnummer"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn27.HeaderText = "IDX_Rechnungsnummer"
        Me.GridColumn27.Name = "IDX_Rechnungsnummer"
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "Bezeichnung"
        Me.GridColumn28.HeaderText = "Bezeichnung"
        Me.GridColumn28.Name = "Bezeichnung"
        '
        'GridColumn29
        '
        Me.GridColumn29.DataPropertyName = "Betrag"
        Me.GridColumn29.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn29.HeaderText = "Betrag"
        Me.GridColumn29.Name = "Betrag"
        '
        'GridColumn30
        '
        Me.GridColumn30.DataPropertyName = "Gegeben"
        Me.GridColumn30.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn30.HeaderText = "Gegeben"
        Me.GridColumn30.Name = "Gegeben"
        '
        'GridColumn31
        '
        Me.GridColumn31.DataPropertyName = "Erloeskonto"
        Me.GridColumn31.HeaderText = "Erloeskonto"
        Me.GridColumn31.Name = "Erloeskonto"
        '
        'GridColumn32
        '
        Me.GridColumn32.DataPropertyName = "Zahlungsdatum"
        Me.GridColumn32.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn32.HeaderText = "Zahlungsdatum"
        Me.GridColumn32.Name = "Zahlungsdatum"
        '
        'GridColumn33
        '
        Me.GridColumn33.DataPropertyName = "Buchen_Auf"
        Me.GridColumn33.HeaderText = "Buchen_Auf"
        Me.GridColumn33.Name = "Buchen_Auf"
        '
        'GridColumn34
        '
        Me.GridColumn34.DataPropertyName = "IDX"
        Me.GridColumn34.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn34.HeaderText = "IDX"
        Me.GridColumn34.Name = "IDX"
        Me.GridColumn34.ReadOnly = True
        '
        'GridColumn35
        '
        Me.GridColumn35.DataPropertyName = "IDX_User"
        Me.GridColumn35.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn35.HeaderText = "IDX_User"
        Me.GridColumn35.Name = "IDX_User"
        '
        'GridColumn36
        '
        Me.GridColumn36.DataPropertyName = "IDX_Empfaenger_Patient"
        Me.GridColumn36.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn36.HeaderText = "IDX_Empfaenger_Patient"
        Me.GridColumn36.Name = "IDX_Empfaenger_Patient"
        '
        'GridColumn37
        '
        Me.GridColumn37.DataPropertyName = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn37.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn37.HeaderText = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn37.Name = "IDX_Empfaenger_Kostentraeger"
        '
        'GridColumn38
        '
        Me.GridColumn38.DataPropertyName = "IDX_Rechnungsnummer"
        Me.GridColumn38.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn38.HeaderText = "IDX_Rechnungsnummer"
        Me.GridColumn38.Name = "IDX_Rechnungsnummer"
        '
        'GridColumn39
        '
        Me.GridColumn39.DataPropertyName = "Bezeichnung"
        Me.GridColumn39.HeaderText = "Bezeichnung"
        Me.GridColumn39.Name = "Bezeichnung"
        '
        'GridColumn40
        '
        Me.GridColumn40.DataPropertyName = "Betrag"
        Me.GridColumn40.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn40.HeaderText = "Betrag"
        Me.GridColumn40.Name = "Betrag"
        '
        'GridColumn41
        '
        Me.GridColumn41.DataPropertyName = "Gegeben"
        Me.GridColumn41.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn41.HeaderText = "Gegeben"
        Me.GridColumn41.Name = "Gegeben"
        '
        'GridColumn42
        '
        Me.GridColumn42.DataPropertyName = "Erloeskonto"
        Me.GridColumn42.HeaderText = "Erloeskonto"
        Me.GridColumn42.Name = "Erloeskonto"
        '
        'GridColumn43
        '
        Me.GridColumn43.DataPropertyName = "Zahlungsdatum"
        Me.GridColumn43.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn43.HeaderText = "Zahlungsdatum"
        Me.GridColumn43.Name = "Zahlungsdatum"
        '
        'GridColumn44
        '
        Me.GridColumn44.DataPropertyName = "Buchen_Auf"
        Me.GridColumn44.HeaderText = "Buchen_Auf"
        Me.GridColumn44.Name = "Buchen_Auf"
        '
        'KasseOffenePostenBindingNavigator
        '
        Me.KasseOffenePostenBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.KasseOffenePostenBindingNavigator.BindingSource = Me.KasseOffenePostenBindingSource
        Me.KasseOffenePostenBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.KasseOffenePostenBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.KasseOffenePostenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.KasseOffenePostenBindingNavigatorSaveItem})
        Me.KasseOffenePostenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.KasseOffenePostenBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.KasseOffenePostenBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.KasseOffenePostenBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.KasseOffenePostenBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.KasseOffenePostenBindingNavigator.Name = "KasseOffenePostenBindingNavigator"
        Me.KasseOffenePostenBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.KasseOffenePostenBindingNavigator.Size = New System.Drawing.Size(988, 25)
        Me.KasseOffenePostenBindingNavigator.TabIndex = 0
        Me.KasseOffenePostenBindingNavigator.Text = "BindingNavigator1"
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
        'KasseOffenePostenBindingNavigatorSaveItem
        '
        Me.KasseOffenePostenBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.KasseOffenePostenBindingNavigatorSaveItem.Image = CType(resources.GetObject("KasseOffenePostenBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.KasseOffenePostenBindingNavigatorSaveItem.Name = "KasseOffenePostenBindingNavigatorSaveItem"
        Me.KasseOffenePostenBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.KasseOffenePostenBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "LICENSE-KEY-PLACEHOLDER"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 25)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn45)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn46)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn47)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn48)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn49)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn50)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn51)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn52)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn53)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn54)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn55)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.IDX_Verordnung)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.KasseOffenePostenBindingSource
        Me.SuperGridControl1.Size = New System.Drawing.Size(988, 488)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn45
        '
        Me.GridColumn45.DataPropertyName = "IDX"
        Me.GridColumn45.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn45.HeaderText = "IDX"
        Me.GridColumn45.Name = "IDX"
        Me.GridColumn45.ReadOnly = True
        '
        'GridColumn46
        '
        Me.GridColumn46.DataPropertyName = "IDX_User"
        Me.GridColumn46.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn46.HeaderText = "IDX_User"
        Me.GridColumn46.Name = "IDX_User"
        '
        'GridColumn47
        '
        Me.GridColumn47.DataPropertyName = "IDX_Empfaenger_Patient"
        Me.GridColumn47.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn47.HeaderText = "IDX_Empfaenger_Patient"
        Me.GridColumn47.Name = "IDX_Empfaenger_Patient"
        '
        'GridColumn48
        '
        Me.GridColumn48.DataPropertyName = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn48.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn48.HeaderText = "IDX_Empfaenger_Kostentraeger"
        Me.GridColumn48.Name = "IDX_Empfaenger_Kostentraeger"
        '
        'GridColumn49
        '
        Me.GridColumn49.DataPropertyName = "IDX_Rechnungsnummer"
        Me.GridColumn49.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn49.HeaderText = "IDX_Rechnungsnummer"
        Me.GridColumn49.Name = "IDX_Rechnungsnummer"
        '
        'GridColumn50
        '
        Me.GridColumn50.DataPropertyName = "Bezeichnung"
        Me.GridColumn50.HeaderText = "Bezeichnung"
        Me.GridColumn50.Name = "Bezeichnung"
        '
        'GridColumn51
        '
        Me.GridColumn51.DataPropertyName = "Betrag"
        Me.GridColumn51.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn51.HeaderText = "Betrag"
        Me.GridColumn51.Name = "Betrag"
        '
        'GridColumn52
        '
        Me.GridColumn52.DataPropertyName = "Gegeben"
        Me.GridColumn52.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn52.HeaderText = "Gegeben"
        Me.GridColumn52.Name = "Gegeben"
        '
        'GridColumn53
        '
        Me.GridColumn53.DataPropertyName = "Erloeskonto"
        Me.GridColumn53.HeaderText = "Erloeskonto"
        Me.GridColumn53.Name = "Erloeskonto"
        '
        'GridColumn54
        '
        Me.GridColumn54.DataPropertyName = "Zahlungsdatum"
        Me.GridColumn54.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn54.HeaderText = "Zahlungsdatum"
        Me.GridColumn54.Name = "Zahlungsdatum"
        '
        'GridColumn55
        '
        Me.GridColumn55.DataPropertyName = "Buchen_Auf"
        Me.GridColumn55.HeaderText = "Buchen_Auf"
        Me.GridColumn55.Name = "Buchen_Auf"
        '
        'KasseOffenePostenBindingSource
        '
        Me.KasseOffenePostenBindingSource.DataMember = "KasseOffenePosten"
        Me.KasseOffenePostenBindingSource.DataSource = Me.DataSetKasseOffenePosten
        '
        'DataSetKasseOffenePosten
        '
        Me.DataSetKasseOffenePosten.DataSetName = "DataSetKasseOffenePosten"
        Me.DataSetKasseOffenePosten.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KasseOffenePostenTableAdapter
        '
        Me.KasseOffenePostenTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.KasseOffenePostenTableAdapter = Me.KasseOffenePostenTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSetKasseOffenePostenTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IDX_Verordnung
        '
        Me.IDX_Verordnung.DataPropertyName = "IDX_Verordnung"
        Me.IDX_Verordnung.HeaderText = "Verordnung"
        Me.IDX_Verordnung.Name = "IDX_Verordnung"
        '
        'FormOffenePosten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 513)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.KasseOffenePostenBindingNavigator)
        Me.DoubleBuffered = True
        Me.Name = "FormOffenePosten"
        Me.Tag = "FormOffenePosten"
        Me.Text = "Kasse - Offene Posten"
        CType(Me.KasseOffenePostenBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KasseOffenePostenBindingNavigator.ResumeLayout(False)
        Me.KasseOffenePostenBindingNavigator.PerformLayout()
        CType(Me.KasseOffenePostenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetKasseOffenePosten, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DataSetKasseOffenePosten As Minezo.DataSetKasseOffenePosten
    Friend WithEvents KasseOffenePostenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KasseOffenePostenTableAdapter As Minezo.DataSetKasseOffenePostenTableAdapters.KasseOffenePostenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.DataSetKasseOffenePostenTableAdapters.TableAdapterManager
    Friend WithEvents KasseOffenePostenBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents KasseOffenePostenBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn45 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn46 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn47 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn48 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn49 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn50 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn51 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn52 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn53 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn54 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn55 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents IDX_Verordnung As DevComponents.DotNetBar.SuperGrid.GridColumn
End Class
