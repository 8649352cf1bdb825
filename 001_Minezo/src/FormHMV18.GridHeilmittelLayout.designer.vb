Partial Class FormHMV18
    Inherits System.Windows.Forms.Form

#Region "Vom Windows Form-Designer generierter Code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim BorderColor1 As DevComponents.DotNetBar.SuperGrid.Style.BorderColor = New DevComponents.DotNetBar.SuperGrid.Style.BorderColor
        Dim GruppentherapieLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim BehandlungsbeginLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        Dim AuserhalbRegelfallLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label
        '
        'GruppentherapieLabel
        '
        GruppentherapieLabel.AutoSize = True
        GruppentherapieLabel.ForeColor = System.Drawing.Color.Red
        GruppentherapieLabel.Location = New System.Drawing.Point(12, 67)
        GruppentherapieLabel.Name = "GruppentherapieLabel"
        GruppentherapieLabel.Size = New System.Drawing.Size(89, 13)
        GruppentherapieLabel.TabIndex = 48
        GruppentherapieLabel.Text = "Gruppentherapie:"
        '
        'BehandlungsbeginLabel
        '
        BehandlungsbeginLabel.AutoSize = True
        BehandlungsbeginLabel.ForeColor = System.Drawing.Color.Red
        BehandlungsbeginLabel.Location = New System.Drawing.Point(175, 22)
        BehandlungsbeginLabel.Name = "BehandlungsbeginLabel"
        BehandlungsbeginLabel.Size = New System.Drawing.Size(95, 13)
        BehandlungsbeginLabel.TabIndex = 47
        BehandlungsbeginLabel.Text = "Behandlungsbegin"
        '
        'AuserhalbRegelfallLabel
        '
        AuserhalbRegelfallLabel.AutoSize = True
        AuserhalbRegelfallLabel.ForeColor = System.Drawing.Color.Red
        AuserhalbRegelfallLabel.Location = New System.Drawing.Point(12, 87)
        AuserhalbRegelfallLabel.Name = "AuserhalbRegelfallLabel"
        AuserhalbRegelfallLabel.Size = New System.Drawing.Size(100, 13)
        AuserhalbRegelfallLabel.TabIndex = 46
        AuserhalbRegelfallLabel.Text = "auserhalb Regelfall:"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CollapsibleSplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SplitterHMV18", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 28)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.SuperGridControl1)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.AutoScroll = True
        Me.CollapsibleSplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.UcPatientSelector1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.UcArztSelector1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ButtonXGenehmigung)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.SuperGridControlTermine)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label58)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ComboBoxExEigentuemer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.PictureBoxBarCode)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.CheckBoxselbstzahler)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.CheckBoxabgerechnet)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.CheckBoxFreigeben)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LabelVerordnungNr)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.ButtonArztberichtAnlegen)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.LabelArztbericht)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxArztbericht)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label31)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupPanelHeilmittel)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupPanelDiagnose)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label39)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label56)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXfaktorHausbesuch2)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label55)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label54)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label53)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label52)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label51)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label50)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label49)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label48)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label47)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label46)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label45)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label43)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label42)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label41)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label40)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXBelegnummer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXRechnungsnummer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXHausbesuch1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxGesZuzahlg)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXGesBrutto)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxHeilmittelPos1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxHeilmittelPos2)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXWegegeld)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxFaktorH1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxFaktorH2)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXFaktorWegegeld)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXKm)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxHeilmittelPos3)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXFaktorHausbesuch1)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXHausbesuch2)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.TextBoxXIKLeistungserbringer)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupPanelVerordnung)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.GroupBoxPatientArzt)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label36)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label33)
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.Label3)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1584, 1017)
        Me.CollapsibleSplitContainer1.SplitterDistance = My.MySettings.Default.SplitterHMV18
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 0
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.FilterUseExtendedCustomDialog = True
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        '
        '
        '
        Me.SuperGridControl1.PrimaryGrid.ActiveRowIndicatorStyle = DevComponents.DotNetBar.SuperGrid.ActiveRowIndicatorStyle.Both
        Me.SuperGridControl1.PrimaryGrid.AllowEdit = False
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
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.Bemerkung)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn34)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.CaptionStyles.Default.RowHeaderStyle.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.RowHeaderStyle.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[False]
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.HeaderStyles.Default.RowHeaderStyle.TextAlignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.PrimaryGrid.EnableColumnFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableFiltering = True
        Me.SuperGridControl1.PrimaryGrid.EnableRowFiltering = True
        Me.SuperGridControl1.PrimaryGrid.Filter.Visible = True
        Me.SuperGridControl1.Size = New System.Drawing.Size(1584, 65)
        Me.SuperGridControl1.TabIndex = 1
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.HeaderText = "Nr."
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "Patient"
        Me.GridColumn2.HeaderText = "Patient"
        Me.GridColumn2.Name = "Patient"
        Me.GridColumn2.Visible = False
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Arzt"
        Me.GridColumn3.HeaderText = "Arzt"
        Me.GridColumn3.Name = "Arzt"
        Me.GridColumn3.Visible = False
        '
        'GridColumn4
        '
        Me.GridColumn4.DataPropertyName = "Rezept_Datum"
        Me.GridColumn4.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn4.HeaderText = "Datum"
        Me.GridColumn4.Name = "Rezept_Datum"
        '
        'GridColumn5
        '
        Me.GridColumn5.DataPropertyName = "Rezept_Link"
        Me.GridColumn5.HeaderText = "Rezept"
        Me.GridColumn5.Name = "Rezept_Link"
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "Soziale_Einrichtung"
        Me.GridColumn6.DefaultNewRowCellValue = False
        Me.GridColumn6.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn6.HeaderText = "Soziale_Einrichtung"
        Me.GridColumn6.Name = "Soziale_Einrichtung"
        Me.GridColumn6.Visible = False
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Arztbericht"
        Me.GridColumn7.DefaultNewRowCellValue = False
        Me.GridColumn7.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn7.HeaderText = "Arztbericht"
        Me.GridColumn7.Name = "Arztbericht"
        Me.GridColumn7.Visible = False
        '
        'GridColumn8
        '
        Me.GridColumn8.DataPropertyName = "Arztbericht_Link"
        Me.GridColumn8.HeaderText = "Arztbericht"
        Me.GridColumn8.Name = "Arztbericht_Link"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Indikationsschluessel"
        Me.GridColumn9.HeaderText = "Indikationsschluessel"
        Me.GridColumn9.Name = "Indikationsschluessel"
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "ICD"
        Me.GridColumn10.HeaderText = "ICD10"
        Me.GridColumn10.Name = "ICD"
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Diagnose"
        Me.GridColumn11.HeaderText = "Diagnose"
        Me.GridColumn11.Name = "Diagnose"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Anzahl"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn12.HeaderText = "Anzahl"
        Me.GridColumn12.Name = "Anzahl"
        Me.GridColumn12.Visible = False
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "Hausbesuch"
        Me.GridColumn13.DefaultNewRowCellValue = False
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn13.HeaderText = "Hausbesuch"
        Me.GridColumn13.Name = "Hausbesuch"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Entfernung"
        Me.GridColumn14.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn14.HeaderText = "Entfernung"
        Me.GridColumn14.Name = "Entfernung"
        Me.GridColumn14.Visible = False
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Erstverordnung"
        Me.GridColumn15.HeaderText = "Erstverordnung"
        Me.GridColumn15.Name = "Erstverordnung"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "Befund"
        Me.GridColumn16.HeaderText = "Befund"
        Me.GridColumn16.Name = "Befund"
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "Behandl_1_Schl"
        Me.GridColumn17.HeaderText = "Behandl_1_Schl"
        Me.GridColumn17.Name = "Behandl_1_Schl"
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Behandl_2_Schl"
        Me.GridColumn18.HeaderText = "Behandl_2_Schl"
        Me.GridColumn18.Name = "Behandl_2_Schl"
        Me.GridColumn18.Visible = False
        '
        'GridColumn19
        '
        Me.GridColumn19.DataPropertyName = "Hausbesuch_Schl"
        Me.GridColumn19.HeaderText = "Hausbesuch_Schl"
        Me.GridColumn19.Name = "Hausbesuch_Schl"
        Me.GridColumn19.Visible = False
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "freigegeben"
        Me.GridColumn20.DefaultNewRowCellValue = False
        Me.GridColumn20.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn20.HeaderText = "freigegeben"
        Me.GridColumn20.Name = "freigegeben"
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "abgerechnet"
        Me.GridColumn21.DefaultNewRowCellValue = False
        Me.GridColumn21.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn21.HeaderText = "abgerechnet"
        Me.GridColumn21.Name = "abgerechnet"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "selbstzahler"
        Me.GridColumn22.DefaultNewRowCellValue = False
        Me.GridColumn22.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn22.HeaderText = "selbstzahler"
        Me.GridColumn22.Name = "selbstzahler"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "auserhalbRegelfall"
        Me.GridColumn23.DefaultNewRowCellValue = False
        Me.GridColumn23.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn23.HeaderText = "auserhalb Regelfall"
        Me.GridColumn23.Name = "auserhalbRegelfall"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Gruppentherapie"
        Me.GridColumn24.DefaultNewRowCellValue = False
        Me.GridColumn24.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn24.HeaderText = "Gruppentherapie"
        Me.GridColumn24.Name = "Gruppentherapie"
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Unfall"
        Me.GridColumn25.DefaultNewRowCellValue = False
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn25.HeaderText = "Unfall"
        Me.GridColumn25.Name = "Unfall"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "BVG"
        Me.GridColumn26.DefaultNewRowCellValue = False
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn26.HeaderText = "BVG"
        Me.GridColumn26.Name = "BVG"
        Me.GridColumn26.Visible = False
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "Behandlungsbegin"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn27.HeaderText = "Behandlungsbegin"
        Me.GridColumn27.Name = "Behandlungsbegin"
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "HMVTyp"
        Me.GridColumn28.DefaultNewRowCellValue = Me.__iHMVTyp
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn28.HeaderText = "HMVTyp"
        Me.GridColumn28.Name = "HMVTyp"
        Me.GridColumn28.Visible = False
        '
        'GridColumn29
        '
        Me.GridColumn29.DisplayIndex = 2
        Me.GridColumn29.HeaderText = "Vorname"
        Me.GridColumn29.Name = "Patient_Vorname"
        '
        'GridColumn30
        '
        Me.GridColumn30.DisplayIndex = 3
        Me.GridColumn30.HeaderText = "Name"
        Me.GridColumn30.Name = "Patient_Nachname"
        '
        'GridColumn31
        '
        Me.GridColumn31.DisplayIndex = 4
        Me.GridColumn31.HeaderText = "Mittarbeiter"
        Me.GridColumn31.Name = "Therapeut"
        '
        'GridColumn32
        '
        Me.GridColumn32.HeaderText = "Eigentuemer"
        Me.GridColumn32.Name = "Eigentuemer"
        Me.GridColumn32.Visible = False
        '
        'GridColumn33
        '
        Me.GridColumn33.Name = "Zuzahlungsbefreit"
        '
        'Bemerkung
        '
        Me.Bemerkung.DataPropertyName = "Bemerkung"
        Me.Bemerkung.Name = "IKUnfallversicherung"
        Me.Bemerkung.Visible = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Name = "Bemerkung"
        '
        'UcPatientSelector1
        '
        Me.UcPatientSelector1.BackColor = System.Drawing.SystemColors.Window
        Me.UcPatientSelector1.Location = New System.Drawing.Point(97, 86)
        Me.UcPatientSelector1.Nachname = Nothing
        Me.UcPatientSelector1.Name = "UcPatientSelector1"
        Me.UcPatientSelector1.Size = New System.Drawing.Size(323, 32)
        Me.UcPatientSelector1.TabIndex = 149
        Me.UcPatientSelector1.Vorname = Nothing
        '
        'UcArztSelector1
        '
        Me.UcArztSelector1.BackColor = System.Drawing.SystemColors.Window
        Me.UcArztSelector1.BetrstaettenNr = Nothing
        Me.UcArztSelector1.Location = New System.Drawing.Point(98, 211)
        Me.UcArztSelector1.Nachname = Nothing
        Me.UcArztSelector1.Name = "UcArztSelector1"
        Me.UcArztSelector1.Size = New System.Drawing.Size(224, 24)
        Me.UcArztSelector1.TabIndex = 149
        '
        'ButtonXGenehmigung
        '
        Me.ButtonXGenehmigung.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXGenehmigung.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXGenehmigung.Location = New System.Drawing.Point(827, 384)
        Me.ButtonXGenehmigung.Name = "ButtonXGenehmigung"
        Me.ButtonXGenehmigung.Size = New System.Drawing.Size(313, 23)
        Me.ButtonXGenehmigung.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonXGenehmigung.TabIndex = 148
        Me.ButtonXGenehmigung.Text = "Genehmigung"
        '
        'SuperGridControlTermine
        '
        Me.SuperGridControlTermine.BackColor = System.Drawing.Color.White
        Me.SuperGridControlTermine.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        BorderColor1.Bottom = System.Drawing.Color.Red
        BorderColor1.Left = System.Drawing.Color.Red
        BorderColor1.Right = System.Drawing.Color.Red
        BorderColor1.Top = System.Drawing.Color.Red
        Me.SuperGridControlTermine.DefaultVisualStyles.GridPanelStyle.BorderColor = BorderColor1
        Me.SuperGridControlTermine.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControlTermine.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControlTermine.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControlTermine.Location = New System.Drawing.Point(827, 453)
        Me.SuperGridControlTermine.Name = "SuperGridControlTermine"
        '
        '
        '
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.IDX)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Termin)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Mittarbeiter)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Status)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Zuzahlung)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.Button)
        Me.SuperGridControlTermine.PrimaryGrid.Columns.Add(Me.wahrgenommen)
        Me.SuperGridControlTermine.PrimaryGrid.GridLines = DevComponents.DotNetBar.SuperGrid.GridLines.None
        Me.SuperGridControlTermine.PrimaryGrid.RowHeaderIndexOffset = 1
        Me.SuperGridControlTermine.PrimaryGrid.ShowRowDirtyMarker = False
        Me.SuperGridControlTermine.Size = New System.Drawing.Size(618, 321)
        Me.SuperGridControlTermine.TabIndex = 147
        Me.SuperGridControlTermine.Text = "SuperGridControl2"
        '
        'IDX
        '
        Me.IDX.AllowEdit = False
        Me.IDX.HeaderText = "IDX"
        Me.IDX.Name = "IDX"
        Me.IDX.Visible = False
        '
        'Termin
        '
        Me.Termin.AllowEdit = False
        Me.Termin.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.ColumnHeader
        Me.Termin.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.Termin.HeaderText = "Termin"
        Me.Termin.Name = "Termin"
        Me.Termin.SortCycle = DevComponents.DotNetBar.SuperGrid.SortCycle.AscDesc
        '
        'Mittarbeiter
        '
        Me.Mittarbeiter.AllowEdit = False
        Me.Mittarbeiter.HeaderText = "Mittarbeiter"
        Me.Mittarbeiter.Name = "Mittarbeiter"
        '
        'Status
        '
        Me.Status.AllowEdit = False
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        '
        'Zuzahlung
        '
        Me.Zuzahlung.AllowEdit = False
        Me.Zuzahlung.HeaderText = "Zuzahlung"
        Me.Zuzahlung.Name = "Zuzahlung"
        '
        'Button
        '
        Me.Button.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.Button.HeaderText = "festlegen"
        Me.Button.Name = "Button"
        '
        'wahrgenommen
        '
        Me.wahrgenommen.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)
        Me.wahrgenommen.HeaderText = "W"
        Me.wahrgenommen.Name = "wahrgenommen"
        Me.wahrgenommen.Width = 40
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Red
        Me.Label58.Location = New System.Drawing.Point(824, 246)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(260, 13)
        Me.Label58.TabIndex = 146
        Me.Label58.Text = "Eigentümer (Abrechnender Mandant ) der Verordnung"
        '
        'ComboBoxExEigentuemer
        '
        Me.ComboBoxExEigentuemer.DataSource = Me.BenutzerBindingSource
        Me.ComboBoxExEigentuemer.DisplayMember = "Vorname"
        Me.ComboBoxExEigentuemer.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxExEigentuemer.DropDownColumns = "BerIK,Vorname"
        Me.ComboBoxExEigentuemer.DropDownColumnsHeaders = "IK" & ChrW(13) & ChrW(10) & "Mandant"
        Me.ComboBoxExEigentuemer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxExEigentuemer.FormattingEnabled = True
        Me.ComboBoxExEigentuemer.ItemHeight = 14
        Me.ComboBoxExEigentuemer.Location = New System.Drawing.Point(827, 262)
        Me.ComboBoxExEigentuemer.Name = "ComboBoxExEigentuemer"
        Me.ComboBoxExEigentuemer.Size = New System.Drawing.Size(313, 20)
        Me.ComboBoxExEigentuemer.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ComboBoxExEigentuemer.TabIndex = 0
        Me.SuperValidatorSave.SetValidator1(Me.ComboBoxExEigentuemer, Me.RequiredFieldValidator16)
        Me.ComboBoxExEigentuemer.ValueMember = "lfdnr"
        '
        'BenutzerBindingSource
        '
        Me.BenutzerBindingSource.DataMember = "Benutzer"
        Me.BenutzerBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBoxBarCode
        '
        Me.PictureBoxBarCode.Location = New System.Drawing.Point(827, 80)
        Me.PictureBoxBarCode.Name = "PictureBoxBarCode"
        Me.PictureBoxBarCode.Size = New System.Drawing.Size(288, 61)
        Me.PictureBoxBarCode.TabIndex = 142
        Me.PictureBoxBarCode.TabStop = False
        '
        'CheckBoxselbstzahler
        '
        Me.CheckBoxselbstzahler.AutoSize = True
        Me.CheckBoxselbstzahler.Location = New System.Drawing.Point(827, 194)
        Me.CheckBoxselbstzahler.Name = "CheckBoxselbstzahler"
        Me.CheckBoxselbstzahler.Size = New System.Drawing.Size(83, 17)
        Me.CheckBoxselbstzahler.TabIndex = 140
        Me.CheckBoxselbstzahler.Text = "Selbstzahler"
        Me.CheckBoxselbstzahler.UseVisualStyleBackColor = True
        '
        'CheckBoxabgerechnet
        '
        Me.CheckBoxabgerechnet.AutoSize = True
        Me.CheckBoxabgerechnet.Location = New System.Drawing.Point(827, 170)
        Me.CheckBoxabgerechnet.Name = "CheckBoxabgerechnet"
        Me.CheckBoxabgerechnet.Size = New System.Drawing.Size(120, 17)
        Me.CheckBoxabgerechnet.TabIndex = 139
        Me.CheckBoxabgerechnet.Text = "bereits abgerechnet"
        Me.CheckBoxabgerechnet.UseVisualStyleBackColor = True
        '
        'CheckBoxFreigeben
        '
        Me.CheckBoxFreigeben.AutoSize = True
        Me.CheckBoxFreigeben.Location = New System.Drawing.Point(827, 147)
        Me.CheckBoxFreigeben.Name = "CheckBoxFreigeben"
        Me.CheckBoxFreigeben.Size = New System.Drawing.Size(148, 17)
        Me.CheckBoxFreigeben.TabIndex = 138
        Me.CheckBoxFreigeben.Text = "zur Abrechnung freigeben"
        Me.CheckBoxFreigeben.UseVisualStyleBackColor = True
        '
        'LabelVerordnungNr
        '
        Me.LabelVerordnungNr.AutoSize = True
        Me.LabelVerordnungNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVerordnungNr.Location = New System.Drawing.Point(823, 20)
        Me.LabelVerordnungNr.Name = "LabelVerordnungNr"
        Me.LabelVerordnungNr.Size = New System.Drawing.Size(0, 24)
        Me.LabelVerordnungNr.TabIndex = 136
        '
        'ButtonArztberichtAnlegen
        '
        Me.ButtonArztberichtAnlegen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonArztberichtAnlegen.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonArztberichtAnlegen.Location = New System.Drawing.Point(827, 333)
        Me.ButtonArztberichtAnlegen.Name = "ButtonArztberichtAnlegen"
        Me.ButtonArztberichtAnlegen.Size = New System.Drawing.Size(313, 23)
        Me.ButtonArztberichtAnlegen.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.ButtonArztberichtAnlegen.TabIndex = 134
        Me.ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
        '
        'LabelArztbericht
        '
        Me.LabelArztbericht.AutoSize = True
        Me.LabelArztbericht.ForeColor = System.Drawing.Color.Red
        Me.LabelArztbericht.Location = New System.Drawing.Point(824, 291)
        Me.LabelArztbericht.Name = "LabelArztbericht"
        Me.LabelArztbericht.Size = New System.Drawing.Size(81, 13)
        Me.LabelArztbericht.TabIndex = 133
        Me.LabelArztbericht.Text = "Therapiebericht"
        '
        'TextBoxArztbericht
        '
        Me.TextBoxArztbericht.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxArztbericht.Border.Class = "TextBoxBorder"
        Me.TextBoxArztbericht.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxArztbericht.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxArztbericht.Enabled = False
        Me.TextBoxArztbericht.ForeColor = System.Drawing.Color.Black
        Me.TextBoxArztbericht.Location = New System.Drawing.Point(827, 307)
        Me.TextBoxArztbericht.Name = "TextBoxArztbericht"
        Me.TextBoxArztbericht.PreventEnterBeep = True
        Me.TextBoxArztbericht.Size = New System.Drawing.Size(313, 20)
        Me.TextBoxArztbericht.TabIndex = 132
        Me.TextBoxArztbericht.WatermarkText = "Therapiebericht"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(824, 437)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(103, 13)
        Me.Label31.TabIndex = 130
        Me.Label31.Text = "Behandlungstermine"
        '
        'GroupPanelHeilmittel
        '
        Me.GroupPanelHeilmittel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanelHeilmittel.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanelHeilmittel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreis1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete5)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete4)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete3)
        Me.GroupPanelHeilmittel.Controls.Add(Me.PictureBoxHMDelete2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxZuzahlgVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreisVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreisVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxBeschrVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungVerwaltung)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label35)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxZuzahlHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreisHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreisHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxBeschrHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungHausbesuch2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxZuzahlHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreisHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreisHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxMengeHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxBeschrHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistungHausbesuch)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label32)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label30)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label29)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label28)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxZuzahlg2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreis2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxEPreis2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxZuzahlg1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxGPreis1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label27)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label26)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label25)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistung2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxLeistung1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelBeschreibung2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelMenge2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelAnzahlWoche2)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelBeschreibung1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label7)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label11)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelMenge1)
        Me.GroupPanelHeilmittel.Controls.Add(Me.Label13)
        Me.GroupPanelHeilmittel.Controls.Add(Me.TextBoxHeilmittelAnzahlWoche1)
        Me.GroupPanelHeilmittel.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanelHeilmittel.Location = New System.Drawing.Point(12, 453)
        Me.GroupPanelHeilmittel.Name = "GroupPanelHeilmittel"
        Me.GroupPanelHeilmittel.Size = New System.Drawing.Size(749, 204)
        '
        '
        '
        Me.GroupPanelHeilmittel.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelHeilmittel.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelHeilmittel.Style.BackColorGradientAngle = 90
        Me.GroupPanelHeilmittel.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
        Me.GroupPanelHeilmittel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderBottomWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderColor = System.Drawing.Color.Red
        Me.GroupPanelHeilmittel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderLeftWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderRightWidth = 1
        Me.GroupPanelHeilmittel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelHeilmittel.Style.BorderTopWidth = 1
        Me.GroupPanelHeilmittel.Style.CornerDiameter = 4
        Me.GroupPanelHeilmittel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelHeilmittel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanelHeilmittel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanelHeilmittel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanelHeilmittel.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanelHeilmittel.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelHeilmittel.TabIndex = 128
        '
        'TextBoxEPreis1
        '
        '
        '
        '
        Me.TextBoxEPreis1.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxEPreis1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis1.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis1.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreis1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreis1.Increment = 1.0R
        Me.TextBoxEPreis1.Location = New System.Drawing.Point(464, 40)
        Me.TextBoxEPreis1.Name = "TextBoxEPreis1"
        Me.TextBoxEPreis1.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreis1.TabIndex = 148
        '
        'PictureBoxHMDelete5
        '
        Me.PictureBoxHMDelete5.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete5.Location = New System.Drawing.Point(655, 172)
        Me.PictureBoxHMDelete5.Name = "PictureBoxHMDelete5"
        Me.PictureBoxHMDelete5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete5.TabIndex = 147
        Me.PictureBoxHMDelete5.TabStop = False
        Me.PictureBoxHMDelete5.Tag = "4"
        '
        'PictureBoxHMDelete4
        '
        Me.PictureBoxHMDelete4.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete4.Location = New System.Drawing.Point(655, 133)
        Me.PictureBoxHMDelete4.Name = "PictureBoxHMDelete4"
        Me.PictureBoxHMDelete4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete4.TabIndex = 146
        Me.PictureBoxHMDelete4.TabStop = False
        Me.PictureBoxHMDelete4.Tag = "3"
        '
        'PictureBoxHMDelete3
        '
        Me.PictureBoxHMDelete3.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete3.Location = New System.Drawing.Point(655, 106)
        Me.PictureBoxHMDelete3.Name = "PictureBoxHMDelete3"
        Me.PictureBoxHMDelete3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete3.TabIndex = 145
        Me.PictureBoxHMDelete3.TabStop = False
        Me.PictureBoxHMDelete3.Tag = "2"
        '
        'PictureBoxHMDelete2
        '
        Me.PictureBoxHMDelete2.Image = My.Resources.Resources.cross
        Me.PictureBoxHMDelete2.Location = New System.Drawing.Point(720, 67)
        Me.PictureBoxHMDelete2.Name = "PictureBoxHMDelete2"
        Me.PictureBoxHMDelete2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBoxHMDelete2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxHMDelete2.TabIndex = 144
        Me.PictureBoxHMDelete2.TabStop = False
        Me.PictureBoxHMDelete2.Tag = "1"
        '
        'TextBoxZuzahlgVerwaltung
        '
        '
        '
        '
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlgVerwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlgVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlgVerwaltung.Increment = 1.0R
        Me.TextBoxZuzahlgVerwaltung.Location = New System.Drawing.Point(591, 170)
        Me.TextBoxZuzahlgVerwaltung.Name = "TextBoxZuzahlgVerwaltung"
        Me.TextBoxZuzahlgVerwaltung.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlgVerwaltung.TabIndex = 85
        '
        'TextBoxGPreisVerwaltung
        '
        '
        '
        '
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreisVerwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreisVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreisVerwaltung.Increment = 1.0R
        Me.TextBoxGPreisVerwaltung.Location = New System.Drawing.Point(527, 170)
        Me.TextBoxGPreisVerwaltung.Name = "TextBoxGPreisVerwaltung"
        Me.TextBoxGPreisVerwaltung.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreisVerwaltung.TabIndex = 84
        '
        'TextBoxEPreisVerwaltung
        '
        '
        '
        '
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreisVerwaltung.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreisVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreisVerwaltung.Increment = 1.0R
        Me.TextBoxEPreisVerwaltung.Location = New System.Drawing.Point(463, 170)
        Me.TextBoxEPreisVerwaltung.Name = "TextBoxEPreisVerwaltung"
        Me.TextBoxEPreisVerwaltung.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreisVerwaltung.TabIndex = 83
        '
        'TextBoxMengeVerwaltung
        '
        Me.TextBoxMengeVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeVerwaltung.Location = New System.Drawing.Point(7, 169)
        Me.TextBoxMengeVerwaltung.Name = "TextBoxMengeVerwaltung"
        Me.TextBoxMengeVerwaltung.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxMengeVerwaltung.TabIndex = 12
        Me.TextBoxMengeVerwaltung.Tag = "4"
        Me.SuperValidatorVerwAufwand.SetValidator1(Me.TextBoxMengeVerwaltung, Me.RequiredFieldValidator22)
        '
        'TextBoxBeschrVerwaltung
        '
        Me.TextBoxBeschrVerwaltung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrVerwaltung.Location = New System.Drawing.Point(145, 169)
        Me.TextBoxBeschrVerwaltung.Name = "TextBoxBeschrVerwaltung"
        Me.TextBoxBeschrVerwaltung.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxBeschrVerwaltung.TabIndex = 81
        '
        'TextBoxLeistungVerwaltung
        '
        Me.TextBoxLeistungVerwaltung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistungVerwaltung.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungVerwaltung.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungVerwaltung.ButtonCustom.Visible = True
        Me.TextBoxLeistungVerwaltung.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungVerwaltung.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungVerwaltung.Location = New System.Drawing.Point(52, 169)
        Me.TextBoxLeistungVerwaltung.Name = "TextBoxLeistungVerwaltung"
        Me.TextBoxLeistungVerwaltung.PreventEnterBeep = True
        Me.TextBoxLeistungVerwaltung.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistungVerwaltung.TabIndex = 13
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.Red
        Me.Label35.Location = New System.Drawing.Point(49, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 13)
        Me.Label35.TabIndex = 79
        Me.Label35.Text = "Verw. Aufwand"
        '
        'TextBoxZuzahlHausbesuch2
        '
        '
        '
        '
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlHausbesuch2.Increment = 1.0R
        Me.TextBoxZuzahlHausbesuch2.Location = New System.Drawing.Point(591, 132)
        Me.TextBoxZuzahlHausbesuch2.Name = "TextBoxZuzahlHausbesuch2"
        Me.TextBoxZuzahlHausbesuch2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlHausbesuch2.TabIndex = 78
        '
        'TextBoxGPreisHausbesuch2
        '
        '
        '
        '
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreisHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreisHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreisHausbesuch2.Increment = 1.0R
        Me.TextBoxGPreisHausbesuch2.Location = New System.Drawing.Point(527, 132)
        Me.TextBoxGPreisHausbesuch2.Name = "TextBoxGPreisHausbesuch2"
        Me.TextBoxGPreisHausbesuch2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreisHausbesuch2.TabIndex = 77
        '
        'TextBoxEPreisHausbesuch2
        '
        '
        '
        '
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreisHausbesuch2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreisHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreisHausbesuch2.Increment = 1.0R
        Me.TextBoxEPreisHausbesuch2.Location = New System.Drawing.Point(463, 132)
        Me.TextBoxEPreisHausbesuch2.Name = "TextBoxEPreisHausbesuch2"
        Me.TextBoxEPreisHausbesuch2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreisHausbesuch2.TabIndex = 76
        '
        'TextBoxMengeHausbesuch2
        '
        Me.TextBoxMengeHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeHausbesuch2.Location = New System.Drawing.Point(7, 131)
        Me.TextBoxMengeHausbesuch2.Name = "TextBoxMengeHausbesuch2"
        Me.TextBoxMengeHausbesuch2.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxMengeHausbesuch2.TabIndex = 10
        Me.TextBoxMengeHausbesuch2.Tag = "3"
        Me.SuperValidatorCheckMengeHausbesuch2.SetValidator1(Me.TextBoxMengeHausbesuch2, Me.RequiredFieldValidator8)
        '
        'TextBoxBeschrHausbesuch2
        '
        Me.TextBoxBeschrHausbesuch2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrHausbesuch2.Location = New System.Drawing.Point(145, 131)
        Me.TextBoxBeschrHausbesuch2.Name = "TextBoxBeschrHausbesuch2"
        Me.TextBoxBeschrHausbesuch2.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxBeschrHausbesuch2.TabIndex = 74
        '
        'TextBoxLeistungHausbesuch2
        '
        Me.TextBoxLeistungHausbesuch2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistungHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungHausbesuch2.ButtonCustom.Visible = True
        Me.TextBoxLeistungHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungHausbesuch2.Location = New System.Drawing.Point(52, 131)
        Me.TextBoxLeistungHausbesuch2.Name = "TextBoxLeistungHausbesuch2"
        Me.TextBoxLeistungHausbesuch2.PreventEnterBeep = True
        Me.TextBoxLeistungHausbesuch2.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistungHausbesuch2.TabIndex = 11
        '
        'TextBoxZuzahlHausbesuch
        '
        '
        '
        '
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlHausbesuch.Increment = 1.0R
        Me.TextBoxZuzahlHausbesuch.Location = New System.Drawing.Point(591, 105)
        Me.TextBoxZuzahlHausbesuch.Name = "TextBoxZuzahlHausbesuch"
        Me.TextBoxZuzahlHausbesuch.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlHausbesuch.TabIndex = 72
        '
        'TextBoxGPreisHausbesuch
        '
        '
        '
        '
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreisHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreisHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreisHausbesuch.Increment = 1.0R
        Me.TextBoxGPreisHausbesuch.Location = New System.Drawing.Point(527, 105)
        Me.TextBoxGPreisHausbesuch.Name = "TextBoxGPreisHausbesuch"
        Me.TextBoxGPreisHausbesuch.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreisHausbesuch.TabIndex = 71
        '
        'TextBoxEPreisHausbesuch
        '
        '
        '
        '
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreisHausbesuch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreisHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreisHausbesuch.Increment = 1.0R
        Me.TextBoxEPreisHausbesuch.Location = New System.Drawing.Point(463, 105)
        Me.TextBoxEPreisHausbesuch.Name = "TextBoxEPreisHausbesuch"
        Me.TextBoxEPreisHausbesuch.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreisHausbesuch.TabIndex = 70
        '
        'TextBoxMengeHausbesuch
        '
        Me.TextBoxMengeHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMengeHausbesuch.Location = New System.Drawing.Point(7, 105)
        Me.TextBoxMengeHausbesuch.Name = "TextBoxMengeHausbesuch"
        Me.TextBoxMengeHausbesuch.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxMengeHausbesuch.TabIndex = 8
        Me.TextBoxMengeHausbesuch.Tag = "2"
        Me.SuperValidatorCheckMengeHausbesuch.SetValidator1(Me.TextBoxMengeHausbesuch, Me.RequiredFieldValidator9)
        '
        'TextBoxBeschrHausbesuch
        '
        Me.TextBoxBeschrHausbesuch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBeschrHausbesuch.Location = New System.Drawing.Point(145, 105)
        Me.TextBoxBeschrHausbesuch.Name = "TextBoxBeschrHausbesuch"
        Me.TextBoxBeschrHausbesuch.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxBeschrHausbesuch.TabIndex = 66
        '
        'TextBoxLeistungHausbesuch
        '
        Me.TextBoxLeistungHausbesuch.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistungHausbesuch.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistungHausbesuch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistungHausbesuch.ButtonCustom.Visible = True
        Me.TextBoxLeistungHausbesuch.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistungHausbesuch.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistungHausbesuch.Location = New System.Drawing.Point(52, 105)
        Me.TextBoxLeistungHausbesuch.Name = "TextBoxLeistungHausbesuch"
        Me.TextBoxLeistungHausbesuch.PreventEnterBeep = True
        Me.TextBoxLeistungHausbesuch.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistungHausbesuch.TabIndex = 9
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(49, 89)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 13)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "Hausbesuch"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(592, 17)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 63
        Me.Label30.Text = "Zuzahlg."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(524, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(65, 13)
        Me.Label29.TabIndex = 62
        Me.Label29.Text = "Gesamtpreis"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(460, 17)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(57, 13)
        Me.Label28.TabIndex = 61
        Me.Label28.Text = "Einzelpreis"
        '
        'TextBoxZuzahlg2
        '
        '
        '
        '
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlg2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlg2.Increment = 1.0R
        Me.TextBoxZuzahlg2.Location = New System.Drawing.Point(591, 66)
        Me.TextBoxZuzahlg2.Name = "TextBoxZuzahlg2"
        Me.TextBoxZuzahlg2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlg2.TabIndex = 60
        '
        'TextBoxGPreis2
        '
        '
        '
        '
        Me.TextBoxGPreis2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreis2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreis2.Increment = 1.0R
        Me.TextBoxGPreis2.Location = New System.Drawing.Point(527, 66)
        Me.TextBoxGPreis2.Name = "TextBoxGPreis2"
        Me.TextBoxGPreis2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreis2.TabIndex = 59
        '
        'TextBoxEPreis2
        '
        '
        '
        '
        Me.TextBoxEPreis2.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis2.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxEPreis2.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxEPreis2.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxEPreis2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxEPreis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxEPreis2.Increment = 1.0R
        Me.TextBoxEPreis2.Location = New System.Drawing.Point(463, 66)
        Me.TextBoxEPreis2.Name = "TextBoxEPreis2"
        Me.TextBoxEPreis2.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxEPreis2.TabIndex = 58
        '
        'TextBoxZuzahlg1
        '
        '
        '
        '
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxZuzahlg1.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxZuzahlg1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxZuzahlg1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxZuzahlg1.Increment = 1.0R
        Me.TextBoxZuzahlg1.Location = New System.Drawing.Point(591, 40)
        Me.TextBoxZuzahlg1.Name = "TextBoxZuzahlg1"
        Me.TextBoxZuzahlg1.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxZuzahlg1.TabIndex = 57
        '
        'TextBoxGPreis1
        '
        '
        '
        '
        Me.TextBoxGPreis1.BackgroundStyle.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderBottomWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis1.BackgroundStyle.BorderColor2 = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxGPreis1.BackgroundStyle.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderLeftWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderRightWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxGPreis1.BackgroundStyle.BorderTopWidth = 1
        Me.TextBoxGPreis1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGPreis1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGPreis1.Increment = 1.0R
        Me.TextBoxGPreis1.Location = New System.Drawing.Point(527, 40)
        Me.TextBoxGPreis1.Name = "TextBoxGPreis1"
        Me.TextBoxGPreis1.Size = New System.Drawing.Size(58, 20)
        Me.TextBoxGPreis1.TabIndex = 56
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(652, 17)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(60, 13)
        Me.Label27.TabIndex = 54
        Me.Label27.Text = "pro Woche"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(142, 24)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 13)
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "Beschreibung"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(49, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(47, 13)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Leistung"
        '
        'TextBoxLeistung2
        '
        Me.TextBoxLeistung2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistung2.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistung2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistung2.ButtonCustom.Visible = True
        Me.TextBoxLeistung2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistung2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistung2.Location = New System.Drawing.Point(52, 66)
        Me.TextBoxLeistung2.Name = "TextBoxLeistung2"
        Me.TextBoxLeistung2.PreventEnterBeep = True
        Me.TextBoxLeistung2.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistung2.TabIndex = 5
        '
        'TextBoxLeistung1
        '
        Me.TextBoxLeistung1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxLeistung1.Border.Class = "TextBoxBorder"
        Me.TextBoxLeistung1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxLeistung1.ButtonCustom.Visible = True
        Me.TextBoxLeistung1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxLeistung1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxLeistung1.Location = New System.Drawing.Point(52, 40)
        Me.TextBoxLeistung1.Name = "TextBoxLeistung1"
        Me.TextBoxLeistung1.PreventEnterBeep = True
        Me.TextBoxLeistung1.Size = New System.Drawing.Size(87, 20)
        Me.TextBoxLeistung1.TabIndex = 1
        '
        'TextBoxHeilmittelBeschreibung2
        '
        Me.TextBoxHeilmittelBeschreibung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelBeschreibung2.Location = New System.Drawing.Point(145, 66)
        Me.TextBoxHeilmittelBeschreibung2.Name = "TextBoxHeilmittelBeschreibung2"
        Me.TextBoxHeilmittelBeschreibung2.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxHeilmittelBeschreibung2.TabIndex = 6
        '
        'TextBoxHeilmittelMenge2
        '
        Me.TextBoxHeilmittelMenge2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelMenge2.Location = New System.Drawing.Point(7, 66)
        Me.TextBoxHeilmittelMenge2.Name = "TextBoxHeilmittelMenge2"
        Me.TextBoxHeilmittelMenge2.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxHeilmittelMenge2.TabIndex = 4
        Me.TextBoxHeilmittelMenge2.Tag = "1"
        Me.SuperValidatorCheckHMMenge2.SetValidator1(Me.TextBoxHeilmittelMenge2, Me.RequiredFieldValidator21)
        '
        'TextBoxHeilmittelAnzahlWoche2
        '
        Me.TextBoxHeilmittelAnzahlWoche2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelAnzahlWoche2.Location = New System.Drawing.Point(655, 66)
        Me.TextBoxHeilmittelAnzahlWoche2.Name = "TextBoxHeilmittelAnzahlWoche2"
        Me.TextBoxHeilmittelAnzahlWoche2.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxHeilmittelAnzahlWoche2.TabIndex = 7
        '
        'TextBoxHeilmittelBeschreibung1
        '
        Me.TextBoxHeilmittelBeschreibung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelBeschreibung1.Location = New System.Drawing.Point(145, 40)
        Me.TextBoxHeilmittelBeschreibung1.Name = "TextBoxHeilmittelBeschreibung1"
        Me.TextBoxHeilmittelBeschreibung1.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxHeilmittelBeschreibung1.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(3, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(275, 16)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "Heilmittel nach Maßgabe des Katalogs"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(4, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Menge"
        '
        'TextBoxHeilmittelMenge1
        '
        Me.TextBoxHeilmittelMenge1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelMenge1.Location = New System.Drawing.Point(7, 40)
        Me.TextBoxHeilmittelMenge1.Name = "TextBoxHeilmittelMenge1"
        Me.TextBoxHeilmittelMenge1.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxHeilmittelMenge1.TabIndex = 0
        Me.TextBoxHeilmittelMenge1.Tag = "0"
        Me.SuperValidatorCheckHMMenge1.SetValidator1(Me.TextBoxHeilmittelMenge1, Me.RequiredFieldValidator7)
        Me.SuperValidatorSave.SetValidator2(Me.TextBoxHeilmittelMenge1, Me.RequiredFieldValidator14)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(652, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Anzahl"
        '
        'TextBoxHeilmittelAnzahlWoche1
        '
        Me.TextBoxHeilmittelAnzahlWoche1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxHeilmittelAnzahlWoche1.Location = New System.Drawing.Point(655, 40)
        Me.TextBoxHeilmittelAnzahlWoche1.Name = "TextBoxHeilmittelAnzahlWoche1"
        Me.TextBoxHeilmittelAnzahlWoche1.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxHeilmittelAnzahlWoche1.TabIndex = 3
        '
        'GroupPanelDiagnose
        '
        Me.GroupPanelDiagnose.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanelDiagnose.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanelDiagnose.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxXICD10)
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxXBefund)
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxXDiagnose)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label57)
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxBemerkung)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label44)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label14)
        Me.GroupPanelDiagnose.Controls.Add(Me.TextBoxIndikationsschluessel)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label15)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label16)
        Me.GroupPanelDiagnose.Controls.Add(Me.Label20)
        Me.GroupPanelDiagnose.DisabledBackColor = System.Drawing.Color.Empty
        Me.GroupPanelDiagnose.Location = New System.Drawing.Point(12, 663)
        Me.GroupPanelDiagnose.Name = "GroupPanelDiagnose"
        Me.GroupPanelDiagnose.Size = New System.Drawing.Size(749, 160)
        '
        '
        '
        Me.GroupPanelDiagnose.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanelDiagnose.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanelDiagnose.Style.BackColorGradientAngle = 90
        Me.GroupPanelDiagnose.Style.BackColorGradientType = DevComponents.DotNetBar.eGradientType.Radial
        Me.GroupPanelDiagnose.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderBottomWidth = 1
        Me.GroupPanelDiagnose.Style.BorderColor = System.Drawing.Color.Red
        Me.GroupPanelDiagnose.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderLeftWidth = 1
        Me.GroupPanelDiagnose.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderRightWidth = 1
        Me.GroupPanelDiagnose.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanelDiagnose.Style.BorderTopWidth = 1
        Me.GroupPanelDiagnose.Style.CornerDiameter = 4
        Me.GroupPanelDiagnose.Style.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelDiagnose.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanelDiagnose.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanelDiagnose.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanelDiagnose.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanelDiagnose.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanelDiagnose.TabIndex = 127
        '
        'TextBoxXBefund
        '
        '
        '
        '
        Me.TextBoxXBefund.Border.Class = "TextBoxBorder"
        Me.TextBoxXBefund.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBefund.ButtonCustom.Visible = True
        Me.TextBoxXBefund.Location = New System.Drawing.Point(123, 80)
        Me.TextBoxXBefund.MaxLength = 200
        Me.TextBoxXBefund.Name = "TextBoxXBefund"
        Me.TextBoxXBefund.PreventEnterBeep = True
        Me.TextBoxXBefund.Size = New System.Drawing.Size(613, 20)
        Me.TextBoxXBefund.TabIndex = 153
        '
        'TextBoxXDiagnose
        '
        '
        '
        '
        Me.TextBoxXDiagnose.Border.Class = "TextBoxBorder"
        Me.TextBoxXDiagnose.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXDiagnose.ButtonCustom.Visible = True
        Me.TextBoxXDiagnose.Location = New System.Drawing.Point(126, 40)
        Me.TextBoxXDiagnose.MaxLength = 200
        Me.TextBoxXDiagnose.Name = "TextBoxXDiagnose"
        Me.TextBoxXDiagnose.PreventEnterBeep = True
        Me.TextBoxXDiagnose.Size = New System.Drawing.Size(610, 20)
        Me.TextBoxXDiagnose.TabIndex = 152
        Me.SuperValidatorSave.SetValidator1(Me.TextBoxXDiagnose, Me.RequiredFieldValidator13)
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Red
        Me.Label57.Location = New System.Drawing.Point(4, 107)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(191, 13)
        Me.Label57.TabIndex = 151
        Me.Label57.Text = "Bemerkung, ggf. weitere ICD-10 Codes"
        '
        'TextBoxBemerkung
        '
        Me.TextBoxBemerkung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBemerkung.Location = New System.Drawing.Point(4, 123)
        Me.TextBoxBemerkung.MaxLength = 200
        Me.TextBoxBemerkung.Name = "TextBoxBemerkung"
        Me.TextBoxBemerkung.Size = New System.Drawing.Size(732, 20)
        Me.TextBoxBemerkung.TabIndex = 150
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Red
        Me.Label44.Location = New System.Drawing.Point(3, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(395, 16)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Diagnose mit Leitsymptomatik, ggf. wesentliche Befunde"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(4, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 13)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Indikationsschlüssel:"
        '
        'TextBoxIndikationsschluessel
        '
        Me.TextBoxIndikationsschluessel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIndikationsschluessel.Location = New System.Drawing.Point(7, 40)
        Me.TextBoxIndikationsschluessel.MaxLength = 50
        Me.TextBoxIndikationsschluessel.Name = "TextBoxIndikationsschluessel"
        Me.TextBoxIndikationsschluessel.Size = New System.Drawing.Size(93, 20)
        Me.TextBoxIndikationsschluessel.TabIndex = 0
        Me.SuperValidatorSave.SetValidator1(Me.TextBoxIndikationsschluessel, Me.RequiredFieldValidator10)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(4, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 13)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "ICD-10 Code"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(123, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(55, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "Diagnose:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(123, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(181, 13)
        Me.Label20.TabIndex = Me.__iHMVTyp
        Me.Label20.Text = "Befundserhebung/Funktionsanalyse:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Red
        Me.Label39.Location = New System.Drawing.Point(371, 371)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(71, 13)
        Me.Label39.TabIndex = 126
        Me.Label39.Text = "Belegnummer"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.ForeColor = System.Drawing.Color.Red
        Me.Label56.Location = New System.Drawing.Point(371, 332)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 13)
        Me.Label56.TabIndex = 125
        Me.Label56.Text = "Rechnungsnummer"
        '
        'TextBoxXfaktorHausbesuch2
        '
        Me.TextBoxXfaktorHausbesuch2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXfaktorHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxXfaktorHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXfaktorHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXfaktorHausbesuch2.Enabled = False
        Me.TextBoxXfaktorHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXfaktorHausbesuch2.Location = New System.Drawing.Point(718, 307)
        Me.TextBoxXfaktorHausbesuch2.Name = "TextBoxXfaktorHausbesuch2"
        Me.TextBoxXfaktorHausbesuch2.PreventEnterBeep = True
        Me.TextBoxXfaktorHausbesuch2.Size = New System.Drawing.Size(43, 20)
        Me.TextBoxXfaktorHausbesuch2.TabIndex = 124
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.Color.Red
        Me.Label55.Location = New System.Drawing.Point(715, 291)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(37, 13)
        Me.Label55.TabIndex = 123
        Me.Label55.Text = "Faktor"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.ForeColor = System.Drawing.Color.Red
        Me.Label54.Location = New System.Drawing.Point(609, 291)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 13)
        Me.Label54.TabIndex = 122
        Me.Label54.Text = "Hausbesuch"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.Color.Red
        Me.Label53.Location = New System.Drawing.Point(477, 291)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(37, 13)
        Me.Label53.TabIndex = 121
        Me.Label53.Text = "Faktor"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(371, 291)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(67, 13)
        Me.Label52.TabIndex = 120
        Me.Label52.Text = "Hausbesuch"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Red
        Me.Label51.Location = New System.Drawing.Point(659, 167)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(84, 13)
        Me.Label51.TabIndex = 119
        Me.Label51.Text = "Heilmittel Pos.Nr"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.Color.Red
        Me.Label50.Location = New System.Drawing.Point(699, 246)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 13)
        Me.Label50.TabIndex = 118
        Me.Label50.Text = "Km"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.Color.Red
        Me.Label49.Location = New System.Drawing.Point(596, 245)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(37, 13)
        Me.Label49.TabIndex = 117
        Me.Label49.Text = "Faktor"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.ForeColor = System.Drawing.Color.Red
        Me.Label48.Location = New System.Drawing.Point(595, 206)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(37, 13)
        Me.Label48.TabIndex = 116
        Me.Label48.Text = "Faktor"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(596, 170)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 13)
        Me.Label47.TabIndex = 115
        Me.Label47.Text = "Faktor"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(474, 245)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(109, 13)
        Me.Label46.TabIndex = 114
        Me.Label46.Text = "Wegegeld Pauschale"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(474, 206)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(84, 13)
        Me.Label45.TabIndex = 113
        Me.Label45.Text = "Heilmittel Pos.Nr"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(474, 167)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 13)
        Me.Label43.TabIndex = 112
        Me.Label43.Text = "Heilmittel Pos.Nr"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(658, 128)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 13)
        Me.Label42.TabIndex = 111
        Me.Label42.Text = "Gesamt Brutto"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(474, 128)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(96, 13)
        Me.Label41.TabIndex = 110
        Me.Label41.Text = "Gesamt Zuzahlung"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Red
        Me.Label40.Location = New System.Drawing.Point(630, 86)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(131, 13)
        Me.Label40.TabIndex = 109
        Me.Label40.Text = "IK des Leistungserbringers"
        '
        'TextBoxXBelegnummer
        '
        Me.TextBoxXBelegnummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXBelegnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXBelegnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXBelegnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXBelegnummer.Enabled = False
        Me.TextBoxXBelegnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXBelegnummer.Location = New System.Drawing.Point(374, 387)
        Me.TextBoxXBelegnummer.Name = "TextBoxXBelegnummer"
        Me.TextBoxXBelegnummer.PreventEnterBeep = True
        Me.TextBoxXBelegnummer.Size = New System.Drawing.Size(387, 20)
        Me.TextBoxXBelegnummer.TabIndex = 108
        Me.TextBoxXBelegnummer.WatermarkText = "Wird erzeugt"
        '
        'TextBoxXRechnungsnummer
        '
        Me.TextBoxXRechnungsnummer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXRechnungsnummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXRechnungsnummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXRechnungsnummer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXRechnungsnummer.Enabled = False
        Me.TextBoxXRechnungsnummer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXRechnungsnummer.Location = New System.Drawing.Point(374, 348)
        Me.TextBoxXRechnungsnummer.Name = "TextBoxXRechnungsnummer"
        Me.TextBoxXRechnungsnummer.PreventEnterBeep = True
        Me.TextBoxXRechnungsnummer.Size = New System.Drawing.Size(387, 20)
        Me.TextBoxXRechnungsnummer.TabIndex = 107
        Me.TextBoxXRechnungsnummer.WatermarkText = "Wird erzeugt"
        '
        'TextBoxXHausbesuch1
        '
        Me.TextBoxXHausbesuch1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXHausbesuch1.Border.Class = "TextBoxBorder"
        Me.TextBoxXHausbesuch1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHausbesuch1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHausbesuch1.Enabled = False
        Me.TextBoxXHausbesuch1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHausbesuch1.Location = New System.Drawing.Point(374, 307)
        Me.TextBoxXHausbesuch1.Name = "TextBoxXHausbesuch1"
        Me.TextBoxXHausbesuch1.PreventEnterBeep = True
        Me.TextBoxXHausbesuch1.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXHausbesuch1.TabIndex = 106
        '
        'TextBoxGesZuzahlg
        '
        Me.TextBoxGesZuzahlg.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxGesZuzahlg.Border.Class = "TextBoxBorder"
        Me.TextBoxGesZuzahlg.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxGesZuzahlg.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxGesZuzahlg.Enabled = False
        Me.TextBoxGesZuzahlg.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGesZuzahlg.Location = New System.Drawing.Point(477, 144)
        Me.TextBoxGesZuzahlg.Name = "TextBoxGesZuzahlg"
        Me.TextBoxGesZuzahlg.PreventEnterBeep = True
        Me.TextBoxGesZuzahlg.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxGesZuzahlg.TabIndex = 105
        '
        'TextBoxXGesBrutto
        '
        Me.TextBoxXGesBrutto.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXGesBrutto.Border.Class = "TextBoxBorder"
        Me.TextBoxXGesBrutto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXGesBrutto.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXGesBrutto.Enabled = False
        Me.TextBoxXGesBrutto.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXGesBrutto.Location = New System.Drawing.Point(661, 144)
        Me.TextBoxXGesBrutto.Name = "TextBoxXGesBrutto"
        Me.TextBoxXGesBrutto.PreventEnterBeep = True
        Me.TextBoxXGesBrutto.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXGesBrutto.TabIndex = 104
        '
        'TextBoxHeilmittelPos1
        '
        Me.TextBoxHeilmittelPos1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxHeilmittelPos1.Border.Class = "TextBoxBorder"
        Me.TextBoxHeilmittelPos1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxHeilmittelPos1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxHeilmittelPos1.Enabled = False
        Me.TextBoxHeilmittelPos1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxHeilmittelPos1.Location = New System.Drawing.Point(477, 183)
        Me.TextBoxHeilmittelPos1.Name = "TextBoxHeilmittelPos1"
        Me.TextBoxHeilmittelPos1.PreventEnterBeep = True
        Me.TextBoxHeilmittelPos1.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxHeilmittelPos1.TabIndex = 103
        '
        'TextBoxHeilmittelPos2
        '
        Me.TextBoxHeilmittelPos2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxHeilmittelPos2.Border.Class = "TextBoxBorder"
        Me.TextBoxHeilmittelPos2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxHeilmittelPos2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxHeilmittelPos2.Enabled = False
        Me.TextBoxHeilmittelPos2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxHeilmittelPos2.Location = New System.Drawing.Point(477, 222)
        Me.TextBoxHeilmittelPos2.Name = "TextBoxHeilmittelPos2"
        Me.TextBoxHeilmittelPos2.PreventEnterBeep = True
        Me.TextBoxHeilmittelPos2.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxHeilmittelPos2.TabIndex = 102
        '
        'TextBoxXWegegeld
        '
        Me.TextBoxXWegegeld.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXWegegeld.Border.Class = "TextBoxBorder"
        Me.TextBoxXWegegeld.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXWegegeld.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXWegegeld.Enabled = False
        Me.TextBoxXWegegeld.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXWegegeld.Location = New System.Drawing.Point(477, 261)
        Me.TextBoxXWegegeld.Name = "TextBoxXWegegeld"
        Me.TextBoxXWegegeld.PreventEnterBeep = True
        Me.TextBoxXWegegeld.Size = New System.Drawing.Size(107, 20)
        Me.TextBoxXWegegeld.TabIndex = 101
        '
        'TextBoxFaktorH1
        '
        Me.TextBoxFaktorH1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFaktorH1.Border.Class = "TextBoxBorder"
        Me.TextBoxFaktorH1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFaktorH1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFaktorH1.Enabled = False
        Me.TextBoxFaktorH1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFaktorH1.Location = New System.Drawing.Point(598, 183)
        Me.TextBoxFaktorH1.Name = "TextBoxFaktorH1"
        Me.TextBoxFaktorH1.PreventEnterBeep = True
        Me.TextBoxFaktorH1.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxFaktorH1.TabIndex = 100
        '
        'TextBoxFaktorH2
        '
        Me.TextBoxFaktorH2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFaktorH2.Border.Class = "TextBoxBorder"
        Me.TextBoxFaktorH2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFaktorH2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFaktorH2.Enabled = False
        Me.TextBoxFaktorH2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFaktorH2.Location = New System.Drawing.Point(598, 222)
        Me.TextBoxFaktorH2.Name = "TextBoxFaktorH2"
        Me.TextBoxFaktorH2.PreventEnterBeep = True
        Me.TextBoxFaktorH2.Size = New System.Drawing.Size(35, 20)
        Me.TextBoxFaktorH2.TabIndex = 99
        '
        'TextBoxXFaktorWegegeld
        '
        Me.TextBoxXFaktorWegegeld.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFaktorWegegeld.Border.Class = "TextBoxBorder"
        Me.TextBoxXFaktorWegegeld.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFaktorWegegeld.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFaktorWegegeld.Enabled = False
        Me.TextBoxXFaktorWegegeld.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFaktorWegegeld.Location = New System.Drawing.Point(599, 261)
        Me.TextBoxXFaktorWegegeld.Name = "TextBoxXFaktorWegegeld"
        Me.TextBoxXFaktorWegegeld.PreventEnterBeep = True
        Me.TextBoxXFaktorWegegeld.Size = New System.Drawing.Size(34, 20)
        Me.TextBoxXFaktorWegegeld.TabIndex = 98
        '
        'TextBoxXKm
        '
        Me.TextBoxXKm.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXKm.Border.Class = "TextBoxBorder"
        Me.TextBoxXKm.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXKm.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXKm.Enabled = False
        Me.TextBoxXKm.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXKm.Location = New System.Drawing.Point(702, 262)
        Me.TextBoxXKm.Name = "TextBoxXKm"
        Me.TextBoxXKm.PreventEnterBeep = True
        Me.TextBoxXKm.Size = New System.Drawing.Size(59, 20)
        Me.TextBoxXKm.TabIndex = 97
        '
        'TextBoxHeilmittelPos3
        '
        Me.TextBoxHeilmittelPos3.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxHeilmittelPos3.Border.Class = "TextBoxBorder"
        Me.TextBoxHeilmittelPos3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxHeilmittelPos3.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxHeilmittelPos3.Enabled = False
        Me.TextBoxHeilmittelPos3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxHeilmittelPos3.Location = New System.Drawing.Point(661, 183)
        Me.TextBoxHeilmittelPos3.Name = "TextBoxHeilmittelPos3"
        Me.TextBoxHeilmittelPos3.PreventEnterBeep = True
        Me.TextBoxHeilmittelPos3.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxHeilmittelPos3.TabIndex = 96
        '
        'TextBoxXFaktorHausbesuch1
        '
        Me.TextBoxXFaktorHausbesuch1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXFaktorHausbesuch1.Border.Class = "TextBoxBorder"
        Me.TextBoxXFaktorHausbesuch1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXFaktorHausbesuch1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXFaktorHausbesuch1.Enabled = False
        Me.TextBoxXFaktorHausbesuch1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXFaktorHausbesuch1.Location = New System.Drawing.Point(480, 307)
        Me.TextBoxXFaktorHausbesuch1.Name = "TextBoxXFaktorHausbesuch1"
        Me.TextBoxXFaktorHausbesuch1.PreventEnterBeep = True
        Me.TextBoxXFaktorHausbesuch1.Size = New System.Drawing.Size(43, 20)
        Me.TextBoxXFaktorHausbesuch1.TabIndex = 95
        '
        'TextBoxXHausbesuch2
        '
        Me.TextBoxXHausbesuch2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXHausbesuch2.Border.Class = "TextBoxBorder"
        Me.TextBoxXHausbesuch2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXHausbesuch2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXHausbesuch2.Enabled = False
        Me.TextBoxXHausbesuch2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXHausbesuch2.Location = New System.Drawing.Point(612, 307)
        Me.TextBoxXHausbesuch2.Name = "TextBoxXHausbesuch2"
        Me.TextBoxXHausbesuch2.PreventEnterBeep = True
        Me.TextBoxXHausbesuch2.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXHausbesuch2.TabIndex = 94
        '
        'TextBoxXIKLeistungserbringer
        '
        Me.TextBoxXIKLeistungserbringer.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXIKLeistungserbringer.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKLeistungserbringer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIKLeistungserbringer.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXIKLeistungserbringer.Enabled = False
        Me.TextBoxXIKLeistungserbringer.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXIKLeistungserbringer.Location = New System.Drawing.Point(633, 102)
        Me.TextBoxXIKLeistungserbringer.Name = "TextBoxXIKLeistungserbringer"
        Me.TextBoxXIKLeistungserbringer.PreventEnterBeep = True
        Me.TextBoxXIKLeistungserbringer.Size = New System.Drawing.Size(128, 20)
        Me.TextBoxXIKLeistungserbringer.TabIndex = 93
        '
        'GroupPanelVerordnung
        '
        Me.GroupPanelVerordnung.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.GroupPanelVerordnung.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanelVerordnung.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxBehandlungsbegin)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label37)
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxFahrtkostenMenge)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label38)
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxFahrtkostenSchluessel)
        Me.GroupPanelVerordnung.Controls.Add(Me.TextBoxEntfernung)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label34)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxArztbericht)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label17)
        Me.GroupPanelVerordnung.Controls.Add(GruppentherapieLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxHausbesuch)
        Me.GroupPanelVerordnung.Controls.Add(Me.ComboBoxErstFolgeVerordnung)
        Me.GroupPanelVerordnung.Controls.Add(BehandlungsbeginLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.CheckBoxGruppentherapie)
        Me.GroupPanelVerordnung.Controls.Add(Me.ArztberichtLabel)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label19)
        Me.GroupPanelVerordnung.Controls.Add(Me.Label2)
        Me.GroupPanelVerordnung.Controls.Add(AuserhalbRegelfallLabel)
    End Sub

#End Region

End Class
