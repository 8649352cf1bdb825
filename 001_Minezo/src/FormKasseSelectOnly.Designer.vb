<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKasseSelectOnly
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormKasseSelectOnly))
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.AerzteverzeichnisBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn20 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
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
        Me.GridColumn21 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn22 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn23 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn24 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn25 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ToolStripButtonSearchKodat = New System.Windows.Forms.ToolStripButton()
        Me.KrankenkassenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.TableAdapterManager = New Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager()
        Me.KrankenkassenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter()
        CType(Me.AerzteverzeichnisBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AerzteverzeichnisBindingNavigator.SuspendLayout()
        CType(Me.KrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'AerzteverzeichnisBindingNavigator
        '
        Me.AerzteverzeichnisBindingNavigator.AddNewItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.AerzteverzeichnisBindingNavigator.CountItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.DeleteItem = Nothing
        Me.AerzteverzeichnisBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.AerzteverzeichnisBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorSeparator, Me.ToolStripButton1, Me.ToolStripButton3, Me.ToolStripButtonSearchKodat})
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn3)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn20)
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn21)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn22)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn23)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn24)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn25)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.KrankenkassenBindingSource
        Me.SuperGridControl1.PrimaryGrid.MultiSelect = False
        Me.SuperGridControl1.PrimaryGrid.SelectionGranularity = DevComponents.DotNetBar.SuperGrid.SelectionGranularity.Row
        Me.SuperGridControl1.Size = New System.Drawing.Size(863, 477)
        Me.SuperGridControl1.TabIndex = 2
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "Anrede"
        Me.GridColumn1.HeaderText = "Anrede"
        Me.GridColumn1.Name = "Anrede"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Kurzbez"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "Kurzbez"
        Me.GridColumn2.Name = "Kurzbez"
        Me.GridColumn2.ReadOnly = True
        Me.GridColumn2.Visible = False
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Kassennr"
        Me.GridColumn3.HeaderText = "IK Kasse"
        Me.GridColumn3.Name = "Kassennr"
        Me.GridColumn3.ReadOnly = True
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "IKKostentr"
        Me.GridColumn20.HeaderText = "IK Kostenträger"
        Me.GridColumn20.Name = "IKKostentr"
        Me.GridColumn20.ReadOnly = True
        '
        'GridColumn4
        '
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn4.DataPropertyName = "Kassenname"
        Me.GridColumn4.HeaderText = "Kasse"
        Me.GridColumn4.Name = "Kassenname"
        Me.GridColumn4.ReadOnly = True
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "Zuhd"
        Me.GridColumn5.HeaderText = "Zuhd"
        Me.GridColumn5.Name = "Zuhd"
        Me.GridColumn5.ReadOnly = True
        Me.GridColumn5.Visible = False
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Pfplz"
        Me.GridColumn6.HeaderText = "Pfplz"
        Me.GridColumn6.Name = "Pfplz"
        Me.GridColumn6.ReadOnly = True
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Pfnr"
        Me.GridColumn7.HeaderText = "Pfnr"
        Me.GridColumn7.Name = "Pfnr"
        Me.GridColumn7.ReadOnly = True
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Strasse"
        Me.GridColumn8.HeaderText = "Strasse"
        Me.GridColumn8.Name = "Strasse"
        Me.GridColumn8.ReadOnly = True
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Plz"
        Me.GridColumn9.HeaderText = "Plz"
        Me.GridColumn9.Name = "Plz"
        Me.GridColumn9.ReadOnly = True
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Ort"
        Me.GridColumn10.HeaderText = "Ort"
        Me.GridColumn10.Name = "Ort"
        Me.GridColumn10.ReadOnly = True
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Telefon"
        Me.GridColumn11.HeaderText = "Telefon"
        Me.GridColumn11.Name = "Telefon"
        Me.GridColumn11.ReadOnly = True
        Me.GridColumn11.Visible = False
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Fax"
        Me.GridColumn12.HeaderText = "Fax"
        Me.GridColumn12.Name = "Fax"
        Me.GridColumn12.ReadOnly = True
        Me.GridColumn12.Visible = False
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Saetze"
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn13.HeaderText = "Saetze"
        Me.GridColumn13.Name = "Saetze"
        Me.GridColumn13.ReadOnly = True
        Me.GridColumn13.Visible = False
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Formular"
        Me.GridColumn14.HeaderText = "Formular"
        Me.GridColumn14.Name = "Formular"
        Me.GridColumn14.ReadOnly = True
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Textbaustein"
        Me.GridColumn15.HeaderText = "Textbaustein"
        Me.GridColumn15.Name = "Textbaustein"
        Me.GridColumn15.ReadOnly = True
        Me.GridColumn15.Visible = False
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "SelbstSatz"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn16.HeaderText = "SelbstSatz"
        Me.GridColumn16.Name = "SelbstSatz"
        Me.GridColumn16.ReadOnly = True
        Me.GridColumn16.Visible = False
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Datenstelle"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn17.HeaderText = "IK Datenstelle"
        Me.GridColumn17.Name = "Datenstelle"
        Me.GridColumn17.ReadOnly = True
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "SelbstSatz_2"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleInputEditControl)
        Me.GridColumn18.HeaderText = "SelbstSatz_2"
        Me.GridColumn18.Name = "SelbstSatz_2"
        Me.GridColumn18.ReadOnly = True
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "gueltig_ab"
        Me.GridColumn19.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn19.HeaderText = "gueltig_ab"
        Me.GridColumn19.Name = "gueltig_ab"
        Me.GridColumn19.ReadOnly = True
        Me.GridColumn19.Visible = False
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "Tarifbereich"
        Me.GridColumn21.HeaderText = "Tarifbereich"
        Me.GridColumn21.Name = "Tarifbereich"
        Me.GridColumn21.ReadOnly = True
        Me.GridColumn21.Visible = False
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Sondertarif"
        Me.GridColumn22.HeaderText = "Sondertarif"
        Me.GridColumn22.Name = "Sondertarif"
        Me.GridColumn22.ReadOnly = True
        Me.GridColumn22.Visible = False
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "AbrgCode"
        Me.GridColumn23.HeaderText = "AbrgCode"
        Me.GridColumn23.Name = "AbrgCode"
        Me.GridColumn23.ReadOnly = True
        Me.GridColumn23.Visible = False
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "BerOpt"
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn24.HeaderText = "BerOpt"
        Me.GridColumn24.Name = "BerOpt"
        Me.GridColumn24.ReadOnly = True
        Me.GridColumn24.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Papierstelle"
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn25.HeaderText = "IK Papierstelle"
        Me.GridColumn25.Name = "Papierstelle"
        Me.GridColumn25.ReadOnly = True
        Me.GridColumn25.Visible = False
        '
        'ToolStripButtonSearchKodat
        '
        Me.ToolStripButtonSearchKodat.Image = My.Resources.Resources.kodat
        Me.ToolStripButtonSearchKodat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSearchKodat.Name = "ToolStripButtonSearchKodat"
        Me.ToolStripButtonSearchKodat.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripButtonSearchKodat.Text = "Krankenkasse in Kostenträgerdatei suchen"
        '
        'KrankenkassenBindingSource
        '
        Me.KrankenkassenBindingSource.DataMember = "Krankenkassen"
        Me.KrankenkassenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AerzteverzeichnisTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.KrankenkassenTableAdapter = Nothing
        Me.TableAdapterManager.PatientenTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Verguetungssaetze_NeuTableAdapter = Nothing
        Me.TableAdapterManager.VFreiTableAdapter = Nothing
        Me.TableAdapterManager.VRechtskreisTableAdapter = Nothing
        Me.TableAdapterManager.VStatusTableAdapter = Nothing
        '
        'KrankenkassenTableAdapter
        '
        Me.KrankenkassenTableAdapter.ClearBeforeFill = True
        '
        'FormKasseSelectOnly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 502)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.AerzteverzeichnisBindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormKasseSelectOnly"
        Me.Tag = "FormArztSelectOnly"
        Me.Text = "Kasse wählen..."
        CType(Me.AerzteverzeichnisBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AerzteverzeichnisBindingNavigator.ResumeLayout(False)
        Me.AerzteverzeichnisBindingNavigator.PerformLayout()
        CType(Me.KrankenkassenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ERGO32_2014DataSet As Minezo.ERGO32_2014DataSet
    Friend WithEvents TableAdapterManager As Minezo.ERGO32_2014DataSetTableAdapters.TableAdapterManager
    Friend WithEvents KrankenkassenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KrankenkassenTableAdapter As Minezo.ERGO32_2014DataSetTableAdapters.KrankenkassenTableAdapter
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AerzteverzeichnisBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn20 As DevComponents.DotNetBar.SuperGrid.GridColumn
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
    Friend WithEvents GridColumn21 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn22 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn23 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn24 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn25 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ToolStripButtonSearchKodat As System.Windows.Forms.ToolStripButton
End Class
