<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPatientSelectOnly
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPatientSelectOnly))
        Dim Background1 As DevComponents.DotNetBar.SuperGrid.Style.Background = New DevComponents.DotNetBar.SuperGrid.Style.Background()
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.PatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PatientenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.PatientenBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonMehrfach = New System.Windows.Forms.ToolStripButton()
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
        Me.SuperTooltipHelp = New DevComponents.DotNetBar.SuperTooltip()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientenBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PatientenBindingNavigator.SuspendLayout()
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
        Me.PatientenBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButtonMehrfach})
        Me.PatientenBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PatientenBindingNavigator.MoveFirstItem = Nothing
        Me.PatientenBindingNavigator.MoveLastItem = Nothing
        Me.PatientenBindingNavigator.MoveNextItem = Nothing
        Me.PatientenBindingNavigator.MovePreviousItem = Nothing
        Me.PatientenBindingNavigator.Name = "PatientenBindingNavigator"
        Me.PatientenBindingNavigator.PositionItem = Nothing
        Me.PatientenBindingNavigator.Size = New System.Drawing.Size(943, 25)
        Me.PatientenBindingNavigator.TabIndex = 0
        Me.PatientenBindingNavigator.Text = "BindingNavigator1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.questions1
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(52, 22)
        Me.ToolStripButton1.Text = "Hilfe"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton3.Image = My.Resources.Resources.exit13
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripButton3.Text = "Verlassen"
        '
        'ToolStripButtonMehrfach
        '
        Me.ToolStripButtonMehrfach.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonMehrfach.Image = CType(resources.GetObject("ToolStripButtonMehrfach.Image"), System.Drawing.Image)
        Me.ToolStripButtonMehrfach.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonMehrfach.Name = "ToolStripButtonMehrfach"
        Me.ToolStripButtonMehrfach.Size = New System.Drawing.Size(176, 22)
        Me.ToolStripButtonMehrfach.Text = "Mehrfachauswahl übernehmen"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "YOUR-LICENSE-KEY"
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn20)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn21)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn22)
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
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.PatientenBindingSource
        Background1.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Background1.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.RowStyles.Selected.Background = Background1
        Me.SuperGridControl1.PrimaryGrid.MultiSelect = False
        Me.SuperGridControl1.PrimaryGrid.SelectionGranularity = DevComponents.DotNetBar.SuperGrid.SelectionGranularity.Row
        Me.SuperGridControl1.Size = New System.Drawing.Size(943, 468)
        Me.SuperTooltipHelp.SetSuperTooltip(Me.SuperGridControl1, New DevComponents.DotNetBar.SuperTooltipInfo("Wählen Sie einen Patienten/eine Patientin aus...", "", resources.GetString("SuperGridControl1.SuperTooltip"), My.Resources.Resources.patienten, Nothing, DevComponents.DotNetBar.eTooltipColor.Cream))
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "Satz_Nr"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "Satz_Nr"
        Me.GridColumn1.Name = "Satz_Nr"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Anrede"
        Me.GridColumn2.HeaderText = "Anrede"
        Me.GridColumn2.Name = "Anrede"
        Me.GridColumn2.ReadOnly = True
        '
        'GridColumn3
        '
        Me.GridColumn3.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn3.DataPropertyName = "Nachname"
        Me.GridColumn3.FillWeight = 50
        Me.GridColumn3.HeaderText = "Nachname"
        Me.GridColumn3.Name = "Nachname"
        Me.GridColumn3.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn4.DataPropertyName = "Vorname"
        Me.GridColumn4.FillWeight = 50
        Me.GridColumn4.HeaderText = "Vorname"
        Me.GridColumn4.Name = "Vorname"
        Me.GridColumn4.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "geboren"
        Me.GridColumn5.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn5.HeaderText = "geboren"
        Me.GridColumn5.Name = "geboren"
        Me.GridColumn5.ReadOnly = True
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Strasse"
        Me.GridColumn6.HeaderText = "Strasse"
        Me.GridColumn6.Name = "Strasse"
        Me.GridColumn6.ReadOnly = True
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "PLZ"
        Me.GridColumn7.HeaderText = "PLZ"
        Me.GridColumn7.Name = "PLZ"
        Me.GridColumn7.ReadOnly = True
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Ort"
        Me.GridColumn8.HeaderText = "Ort"
        Me.GridColumn8.Name = "Ort"
        Me.GridColumn8.ReadOnly = True
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Telefon"
        Me.GridColumn9.HeaderText = "Telefon"
        Me.GridColumn9.Name = "Telefon"
        Me.GridColumn9.ReadOnly = True
        Me.GridColumn9.Visible = False
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Handy"
        Me.GridColumn10.HeaderText = "Handy"
        Me.GridColumn10.Name = "Handy"
        Me.GridColumn10.ReadOnly = True
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Status"
        Me.GridColumn11.HeaderText = "Status"
        Me.GridColumn11.Name = "Status"
        Me.GridColumn11.ReadOnly = True
        Me.GridColumn11.Visible = False
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Frei"
        Me.GridColumn12.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn12.HeaderText = "Frei"
        Me.GridColumn12.Name = "Frei"
        Me.GridColumn12.ReadOnly = True
        Me.GridColumn12.Visible = False
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Kasse"
        Me.GridColumn13.HeaderText = "Kasse"
        Me.GridColumn13.Name = "Kasse"
        Me.GridColumn13.ReadOnly = True
        Me.GridColumn13.Visible = False
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Bemerkung"
        Me.GridColumn14.HeaderText = "Bemerkung"
        Me.GridColumn14.Name = "Bemerkung"
        Me.GridColumn14.ReadOnly = True
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Mitgliedsnr"
        Me.GridColumn15.HeaderText = "Mitgliedsnr"
        Me.GridColumn15.Name = "Mitgliedsnr"
        Me.GridColumn15.ReadOnly = True
        Me.GridColumn15.Visible = False
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Therapeut"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn16.HeaderText = "Therapeut"
        Me.GridColumn16.Name = "Therapeut"
        Me.GridColumn16.ReadOnly = True
        Me.GridColumn16.Visible = False
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Rg_Empf"
        Me.GridColumn17.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn17.HeaderText = "Rg_Empf"
        Me.GridColumn17.Name = "Rg_Empf"
        Me.GridColumn17.ReadOnly = True
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Anrede_2"
        Me.GridColumn18.HeaderText = "Anrede_2"
        Me.GridColumn18.Name = "Anrede_2"
        Me.GridColumn18.ReadOnly = True
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Nachname_2"
        Me.GridColumn19.HeaderText = "Nachname_2"
        Me.GridColumn19.Name = "Nachname_2"
        Me.GridColumn19.ReadOnly = True
        Me.GridColumn19.Visible = False
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Vorname_2"
        Me.GridColumn20.HeaderText = "Vorname_2"
        Me.GridColumn20.Name = "Vorname_2"
        Me.GridColumn20.ReadOnly = True
        Me.GridColumn20.Visible = False
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Strasse_2"
        Me.GridColumn21.HeaderText = "Strasse_2"
        Me.GridColumn21.Name = "Strasse_2"
        Me.GridColumn21.ReadOnly = True
        Me.GridColumn21.Visible = False
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "PLZ_2"
        Me.GridColumn22.HeaderText = "PLZ_2"
        Me.GridColumn22.Name = "PLZ_2"
        Me.GridColumn22.ReadOnly = True
        Me.GridColumn22.Visible = False
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Ort_2"
        Me.GridColumn23.HeaderText = "Ort_2"
        Me.GridColumn23.Name = "Ort_2"
        Me.GridColumn23.ReadOnly = True
        Me.GridColumn23.Visible = False
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Angehoer"
        Me.GridColumn24.HeaderText = "Angehoer"
        Me.GridColumn24.Name = "Angehoer"
        Me.GridColumn24.ReadOnly = True
        Me.GridColumn24.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Ost_West"
        Me.GridColumn25.HeaderText = "Ost_West"
        Me.GridColumn25.Name = "Ost_West"
        Me.GridColumn25.ReadOnly = True
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "IKKostentr"
        Me.GridColumn26.HeaderText = "IKKostentr"
        Me.GridColumn26.Name = "IKKostentr"
        Me.GridColumn26.ReadOnly = True
        Me.GridColumn26.Visible = False
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "befreit_ab"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn27.HeaderText = "befreit_ab"
        Me.GridColumn27.Name = "befreit_ab"
        Me.GridColumn27.ReadOnly = True
        Me.GridColumn27.Visible = False
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "befreit_lfd"
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn28.HeaderText = "befreit_lfd"
        Me.GridColumn28.Name = "befreit_lfd"
        Me.GridColumn28.ReadOnly = True
        Me.GridColumn28.Visible = False
        '
        'GridColumn29
        '
        Me.GridColumn29.DataPropertyName = "Indikation"
        Me.GridColumn29.HeaderText = "Indikation"
        Me.GridColumn29.Name = "Indikation"
        Me.GridColumn29.ReadOnly = True
        Me.GridColumn29.Visible = False
        '
        'GridColumn30
        '
        Me.GridColumn30.DataPropertyName = "DiagSchl"
        Me.GridColumn30.HeaderText = "DiagSchl"
        Me.GridColumn30.Name = "DiagSchl"
        Me.GridColumn30.ReadOnly = True
        Me.GridColumn30.Visible = False
        '
        'GridColumn31
        '
        Me.GridColumn31.DataPropertyName = "Geschlecht"
        Me.GridColumn31.HeaderText = "Geschlecht"
        Me.GridColumn31.Name = "Geschlecht"
        Me.GridColumn31.ReadOnly = True
        Me.GridColumn31.Visible = False
        '
        'GridColumn32
        '
        Me.GridColumn32.DataPropertyName = "Anschreiben"
        Me.GridColumn32.HeaderText = "Anschreiben"
        Me.GridColumn32.Name = "Anschreiben"
        Me.GridColumn32.ReadOnly = True
        Me.GridColumn32.Visible = False
        '
        'GridColumn33
        '
        Me.GridColumn33.DataPropertyName = "Anschreiben_2"
        Me.GridColumn33.HeaderText = "Anschreiben_2"
        Me.GridColumn33.Name = "Anschreiben_2"
        Me.GridColumn33.ReadOnly = True
        Me.GridColumn33.Visible = False
        '
        'GridColumn34
        '
        Me.GridColumn34.DataPropertyName = "Telefon_2"
        Me.GridColumn34.HeaderText = "Telefon_2"
        Me.GridColumn34.Name = "Telefon_2"
        Me.GridColumn34.ReadOnly = True
        Me.GridColumn34.Visible = False
        '
        'GridColumn35
        '
        Me.GridColumn35.DataPropertyName = "Handy_2"
        Me.GridColumn35.HeaderText = "Handy_2"
        Me.GridColumn35.Name = "Handy_2"
        Me.GridColumn35.ReadOnly = True
        Me.GridColumn35.Visible = False
        '
        'GridColumn36
        '
        Me.GridColumn36.DataPropertyName = "EMail"
        Me.GridColumn36.HeaderText = "EMail"
        Me.GridColumn36.Name = "EMail"
        Me.GridColumn36.ReadOnly = True
        Me.GridColumn36.Visible = False
        '
        'GridColumn37
        '
        Me.GridColumn37.DataPropertyName = "EMail_2"
        Me.GridColumn37.HeaderText = "EMail_2"
        Me.GridColumn37.Name = "EMail_2"
        Me.GridColumn37.ReadOnly = True
        Me.GridColumn37.Visible = False
        '
        'GridColumn38
        '
        Me.GridColumn38.DataPropertyName = "Privatpatient"
        Me.GridColumn38.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn38.HeaderText = "Privatpatient"
        Me.GridColumn38.Name = "Privatpatient"
        Me.GridColumn38.ReadOnly = True
        '
        'SuperTooltipHelp
        '
        Me.SuperTooltipHelp.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Blue)
        Me.SuperTooltipHelp.LicenseKey = "YOUR-LICENSE-KEY"
        '
        'FormPatientSelectOnly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(943, 493)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.PatientenBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    Friend WithEvents PatientenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PatientenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents PatientenBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents SuperTooltipHelp As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents ToolStripButtonMehrfach As System.Windows.Forms.ToolStripButton
End Class
