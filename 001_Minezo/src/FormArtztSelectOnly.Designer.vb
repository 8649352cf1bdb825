<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormArtztSelectOnly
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormArtztSelectOnly))
        Me.AerzteverzeichnisBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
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
        Me.SuperTooltipHilfe = New DevComponents.DotNetBar.SuperTooltip()
        Me.AerzteverzeichnisBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.AerzteverzeichnisTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        CType(Me.AerzteverzeichnisBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AerzteverzeichnisBindingNavigator.SuspendLayout()
        CType(Me.AerzteverzeichnisBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AerzteverzeichnisBindingNavigator
        '
        Me.AerzteverzeichnisBindingNavigator.AddNewItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.AerzteverzeichnisBindingNavigator.BindingSource = Me.AerzteverzeichnisBindingSource
        Me.AerzteverzeichnisBindingNavigator.CountItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.DeleteItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.AerzteverzeichnisBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator, Me.ToolStripButton1, Me.ToolStripButton3})
        Me.AerzteverzeichnisBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AerzteverzeichnisBindingNavigator.MoveFirstItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.MoveLastItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.MoveNextItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.MovePreviousItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.Name = "AerzteverzeichnisBindingNavigator"
        Me.AerzteverzeichnisBindingNavigator.PositionItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.Size = New System.Drawing.Size(863, 25)
        Me.AerzteverzeichnisBindingNavigator.TabIndex = 0
        Me.AerzteverzeichnisBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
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
        '
        '
        '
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
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.AerzteverzeichnisBindingSource
        Me.SuperGridControl1.PrimaryGrid.MultiSelect = False
        Me.SuperGridControl1.PrimaryGrid.SelectionGranularity = DevComponents.DotNetBar.SuperGrid.SelectionGranularity.Row
        Me.SuperGridControl1.Size = New System.Drawing.Size(863, 477)
        Me.SuperTooltipHilfe.SetSuperTooltip(Me.SuperGridControl1, New DevComponents.DotNetBar.SuperTooltipInfo("Wählen Sie einen Arzt aus", "", resources.GetString("SuperGridControl1.SuperTooltip"), My.Resources.Resources.aerzte, Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "Anrede"
        Me.GridColumn1.HeaderText = "Anrede"
        Me.GridColumn1.Name = "Anrede"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Titel"
        Me.GridColumn2.HeaderText = "Titel"
        Me.GridColumn2.Name = "Titel"
        Me.GridColumn2.ReadOnly = True
        '
        'GridColumn3
        '
        Me.GridColumn3.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn3.DataPropertyName = "Nachname"
        Me.GridColumn3.FillWeight = 33
        Me.GridColumn3.HeaderText = "Nachname"
        Me.GridColumn3.Name = "Nachname"
        Me.GridColumn3.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn4.DataPropertyName = "Vorname"
        Me.GridColumn4.FillWeight = 33
        Me.GridColumn4.HeaderText = "Vorname"
        Me.GridColumn4.Name = "Vorname"
        Me.GridColumn4.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "IKArzt"
        Me.GridColumn5.HeaderText = "IKArzt"
        Me.GridColumn5.Name = "IKArzt"
        Me.GridColumn5.ReadOnly = True
        Me.GridColumn5.Visible = False
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Strasse"
        Me.GridColumn6.HeaderText = "Strasse"
        Me.GridColumn6.Name = "Strasse"
        Me.GridColumn6.ReadOnly = True
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "PLZ"
        Me.GridColumn7.HeaderText = "PLZ"
        Me.GridColumn7.Name = "PLZ"
        Me.GridColumn7.ReadOnly = True
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn8.DataPropertyName = "Ort"
        Me.GridColumn8.FillWeight = 33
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
        Me.GridColumn10.DataPropertyName = "Fax"
        Me.GridColumn10.HeaderText = "Fax"
        Me.GridColumn10.Name = "Fax"
        Me.GridColumn10.ReadOnly = True
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Fachrichtung"
        Me.GridColumn11.HeaderText = "Fachrichtung"
        Me.GridColumn11.Name = "Fachrichtung"
        Me.GridColumn11.ReadOnly = True
        Me.GridColumn11.Visible = False
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "satzzaehler"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn12.HeaderText = "satzzaehler"
        Me.GridColumn12.Name = "satzzaehler"
        Me.GridColumn12.ReadOnly = True
        Me.GridColumn12.Visible = False
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "BetrNr"
        Me.GridColumn13.HeaderText = "BetrNr"
        Me.GridColumn13.Name = "BetrNr"
        Me.GridColumn13.ReadOnly = True
        Me.GridColumn13.Visible = False
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Zahnartzt"
        Me.GridColumn14.DefaultNewRowCellValue = False
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn14.HeaderText = "Zahnartzt"
        Me.GridColumn14.Name = "Zahnartzt"
        Me.GridColumn14.ReadOnly = True
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Land"
        Me.GridColumn15.HeaderText = "Land"
        Me.GridColumn15.Name = "Land"
        Me.GridColumn15.ReadOnly = True
        Me.GridColumn15.Visible = False
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Geschlecht"
        Me.GridColumn16.HeaderText = "Geschlecht"
        Me.GridColumn16.Name = "Geschlecht"
        Me.GridColumn16.ReadOnly = True
        Me.GridColumn16.Visible = False
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Anrede_Brief"
        Me.GridColumn17.HeaderText = "Anrede_Brief"
        Me.GridColumn17.Name = "Anrede_Brief"
        Me.GridColumn17.ReadOnly = True
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Geburtsdatum"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn18.HeaderText = "Geburtsdatum"
        Me.GridColumn18.Name = "Geburtsdatum"
        Me.GridColumn18.ReadOnly = True
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Telefon_gesch"
        Me.GridColumn19.HeaderText = "Telefon_gesch"
        Me.GridColumn19.Name = "Telefon_gesch"
        Me.GridColumn19.ReadOnly = True
        Me.GridColumn19.Visible = False
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Telefon_priv"
        Me.GridColumn20.HeaderText = "Telefon_priv"
        Me.GridColumn20.Name = "Telefon_priv"
        Me.GridColumn20.ReadOnly = True
        Me.GridColumn20.Visible = False
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Mobil_gesch"
        Me.GridColumn21.HeaderText = "Mobil_gesch"
        Me.GridColumn21.Name = "Mobil_gesch"
        Me.GridColumn21.ReadOnly = True
        Me.GridColumn21.Visible = False
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Mobil_priv"
        Me.GridColumn22.HeaderText = "Mobil_priv"
        Me.GridColumn22.Name = "Mobil_priv"
        Me.GridColumn22.ReadOnly = True
        Me.GridColumn22.Visible = False
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Fax_gesch"
        Me.GridColumn23.HeaderText = "Fax_gesch"
        Me.GridColumn23.Name = "Fax_gesch"
        Me.GridColumn23.ReadOnly = True
        Me.GridColumn23.Visible = False
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Fax_priv"
        Me.GridColumn24.HeaderText = "Fax_priv"
        Me.GridColumn24.Name = "Fax_priv"
        Me.GridColumn24.ReadOnly = True
        Me.GridColumn24.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Email_gesch"
        Me.GridColumn25.HeaderText = "Email_gesch"
        Me.GridColumn25.Name = "Email_gesch"
        Me.GridColumn25.ReadOnly = True
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "Email_priv"
        Me.GridColumn26.HeaderText = "Email_priv"
        Me.GridColumn26.Name = "Email_priv"
        Me.GridColumn26.ReadOnly = True
        Me.GridColumn26.Visible = False
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "Web"
        Me.GridColumn27.HeaderText = "Web"
        Me.GridColumn27.Name = "Web"
        Me.GridColumn27.ReadOnly = True
        Me.GridColumn27.Visible = False
        '
        'SuperTooltipHilfe
        '
        Me.SuperTooltipHilfe.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, DevComponents.DotNetBar.eTooltipColor.Lemon)
        Me.SuperTooltipHilfe.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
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
        'FormArtztSelectOnly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 502)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.AerzteverzeichnisBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormArtztSelectOnly"
        Me.Tag = "FormArztSelectOnly"
        Me.Text = "Arzt wählen..."
        CType(Me.AerzteverzeichnisBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AerzteverzeichnisBindingNavigator.ResumeLayout(False)
        Me.AerzteverzeichnisBindingNavigator.PerformLayout()
        CType(Me.AerzteverzeichnisBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ERGO32_2014DataSet As ERGO32_2014DataSet
    Friend WithEvents AerzteverzeichnisBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AerzteverzeichnisTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.AerzteverzeichnisTableAdapter
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents AerzteverzeichnisBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents SuperTooltipHilfe As DevComponents.DotNetBar.SuperTooltip
End Class
