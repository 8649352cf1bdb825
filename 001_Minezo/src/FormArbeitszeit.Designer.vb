<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormArbeitszeit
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
        Dim GroupHeader1 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
        Dim GroupHeader2 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
        Dim GroupHeader3 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
        Dim GroupHeader4 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
        Dim GroupHeader5 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
        Dim GroupHeader6 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
        Dim GroupHeader7 As DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader = New DevComponents.DotNetBar.SuperGrid.ColumnGroupHeader()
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripComboBoxMonat = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripComboBoxJahr = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ComboBoxExTherapeut = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jalnevan32DataSet = New Minezo.Jalnevan32DataSet()
        Me.BenutzerTableAdapter = New Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 28)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        GroupHeader1.EndDisplayIndex = 1
        GroupHeader1.HeaderText = "Montag"
        GroupHeader1.Name = "GroupHeader1"
        GroupHeader1.StartDisplayIndex = 0
        GroupHeader2.EndDisplayIndex = 3
        GroupHeader2.HeaderText = "Dienstag"
        GroupHeader2.Name = "GroupHeader2"
        GroupHeader2.StartDisplayIndex = 2
        GroupHeader3.EndDisplayIndex = 5
        GroupHeader3.HeaderText = "Mittwoch"
        GroupHeader3.Name = "GroupHeader3"
        GroupHeader3.StartDisplayIndex = 4
        GroupHeader4.EndDisplayIndex = 7
        GroupHeader4.HeaderText = "Donnerstag"
        GroupHeader4.Name = "GroupHeader4"
        GroupHeader4.StartDisplayIndex = 6
        GroupHeader5.EndDisplayIndex = 9
        GroupHeader5.HeaderText = "Freitag"
        GroupHeader5.Name = "GroupHeader5"
        GroupHeader5.StartDisplayIndex = 8
        GroupHeader6.EndDisplayIndex = 11
        GroupHeader6.HeaderText = "Samstag"
        GroupHeader6.Name = "GroupHeader6"
        GroupHeader6.StartDisplayIndex = 10
        GroupHeader7.EndDisplayIndex = 13
        GroupHeader7.HeaderText = "Sonntag"
        GroupHeader7.Name = "GroupHeader7"
        GroupHeader7.StartDisplayIndex = 12
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader1)
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader2)
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader3)
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader4)
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader5)
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader6)
        Me.SuperGridControl1.PrimaryGrid.ColumnHeader.GroupHeaders.Add(GroupHeader7)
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
        Me.SuperGridControl1.PrimaryGrid.Header.Text = ""
        Me.SuperGridControl1.Size = New System.Drawing.Size(1203, 558)
        Me.SuperGridControl1.TabIndex = 0
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.HeaderText = "Patient"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.HeaderText = "Dauer"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn3
        '
        Me.GridColumn3.HeaderText = "Patient"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.HeaderText = "Dauer"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.GridColumn5.HeaderText = "Patient"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'GridColumn6
        '
        Me.GridColumn6.HeaderText = "Dauer"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.HeaderText = "Patient"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.HeaderText = "Dauer"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.HeaderText = "Patient"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.HeaderText = "Dauer"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'GridColumn11
        '
        Me.GridColumn11.HeaderText = "Patient"
        Me.GridColumn11.Name = "GridColumn11"
        '
        'GridColumn12
        '
        Me.GridColumn12.HeaderText = "Dauer"
        Me.GridColumn12.Name = "GridColumn12"
        '
        'GridColumn13
        '
        Me.GridColumn13.HeaderText = "Patient"
        Me.GridColumn13.Name = "GridColumn13"
        '
        'GridColumn14
        '
        Me.GridColumn14.HeaderText = "Dauer"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 589)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1203, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBoxMonat, Me.ToolStripComboBoxJahr, Me.ToolStripLabel1, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1203, 25)
        Me.ToolStrip1.TabIndex = 63
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripComboBoxMonat
        '
        Me.ToolStripComboBoxMonat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBoxMonat.Items.AddRange(New Object() {"Januar", "Februar", "März", "April", "Mai", "Juni", "Juli", "August", "September", "Oktober", "November", "Dezember"})
        Me.ToolStripComboBoxMonat.Name = "ToolStripComboBoxMonat"
        Me.ToolStripComboBoxMonat.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBoxMonat.Text = My.MySettings.Default.FormArbeitszeitMonat
        '
        'ToolStripComboBoxJahr
        '
        Me.ToolStripComboBoxJahr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ToolStripComboBoxJahr.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023"})
        Me.ToolStripComboBoxJahr.Name = "ToolStripComboBoxJahr"
        Me.ToolStripComboBoxJahr.Size = New System.Drawing.Size(121, 25)
        Me.ToolStripComboBoxJahr.Text = My.MySettings.Default.FormArbeitszeitJahr
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(81, 22)
        Me.ToolStripLabel1.Text = "Aktualisieren: "
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ComboBoxExTherapeut
        '
        Me.ComboBoxExTherapeut.DataSource = Me.BenutzerBindingSource
        Me.ComboBoxExTherapeut.DisplayMember = "Vorname"
        Me.ComboBoxExTherapeut.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExTherapeut.DropDownColumns = "lfdnr,Vorname"
        Me.ComboBoxExTherapeut.DropDownColumnsHeaders = "IK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mandant"
        Me.ComboBoxExTherapeut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExTherapeut.FormattingEnabled = True
        Me.ComboBoxExTherapeut.ItemHeight = 14
        Me.ComboBoxExTherapeut.Location = New System.Drawing.Point(370, 2)
        Me.ComboBoxExTherapeut.Name = "ComboBoxExTherapeut"
        Me.ComboBoxExTherapeut.Size = New System.Drawing.Size(247, 20)
        Me.ComboBoxExTherapeut.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.ComboBoxExTherapeut.TabIndex = 64
        Me.ComboBoxExTherapeut.ValueMember = "lfdnr"
        Me.ComboBoxExTherapeut.WatermarkText = "Bitte den auszuwertenden Mitarbeiter wählen"
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.Jalnevan32DataSet
        '
        'Jalnevan32DataSet
        '
        Me.Jalnevan32DataSet.DataSetName = "Jalnevan32DataSet"
        Me.Jalnevan32DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BenutzerTableAdapter
        '
        Me.BenutzerTableAdapter.ClearBeforeFill = True
        '
        'FormArbeitszeit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1203, 611)
        Me.Controls.Add(Me.ComboBoxExTherapeut)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.DoubleBuffered = True
        Me.Name = "FormArbeitszeit"
        Me.Text = "Arbeitszeitauswertung/Mitarbeiter"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jalnevan32DataSet, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripComboBoxMonat As ToolStripComboBox
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents ToolStripComboBoxJahr As ToolStripComboBox
    Friend WithEvents ComboBoxExTherapeut As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Jalnevan32DataSet As Minezo.Jalnevan32DataSet
    Friend WithEvents BenutzerBindingSource As BindingSource
    Friend WithEvents BenutzerTableAdapter As Minezo.Jalnevan32DataSetTableAdapters.BenutzerTableAdapter
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
End Class
