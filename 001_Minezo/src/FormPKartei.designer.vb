Partial Class FormPKartei
    Inherits DevComponents.DotNetBar.Office2007Form

    'Wichtig für den Designer: Die folgende Prozedur ist erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPKartei))
        Me.ContextMenuStripAnhaenge = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BestehendesDokumentAnhängenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeuesDokumentAnhängenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DokumentVonVorlageAnhängenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn7 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn9 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn10 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn11 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelEinfügefehler = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ColumnHeader1 = New DevComponents.Tree.ColumnHeader()
        Me.ColumnHeader2 = New DevComponents.Tree.ColumnHeader()
        Me.ColumnHeader3 = New DevComponents.Tree.ColumnHeader()
        Me.DotNetBarManager1 = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.DockSite4 = New DevComponents.DotNetBar.DockSite()
        Me.DockSitePatienten = New DevComponents.DotNetBar.DockSite()
        Me.DockSite2 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite8 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite5 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite6 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite7 = New DevComponents.DotNetBar.DockSite()
        Me.DockSite3 = New DevComponents.DotNetBar.DockSite()
        Me.GridColumn34 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn29 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn30 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn32 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn27 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn37 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn28 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn31 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn33 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn35 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn36 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn160 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn161 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn162 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn163 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn164 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn165 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn166 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn167 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn168 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn169 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn170 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn171 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn172 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn173 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn174 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn175 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn176 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn177 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn178 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn179 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn180 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn181 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn182 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn183 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn184 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn185 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn186 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn187 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn188 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn189 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn190 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn191 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn192 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn193 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn194 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn195 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn196 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn197 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn198 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn199 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn200 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn201 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn80 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn81 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn82 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn83 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn84 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn85 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn86 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn87 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn88 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn89 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn90 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn91 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn92 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn93 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn94 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn95 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn96 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn97 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn98 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn99 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn100 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn101 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn102 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn103 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn104 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn105 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn106 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn107 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn108 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn109 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn110 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn111 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn112 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn113 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn114 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn115 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn116 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn117 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn118 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn119 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn120 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn121 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn14 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn15 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn16 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn12 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.DockContainerItem2 = New DevComponents.DotNetBar.DockContainerItem()
        Me.DockContainerItem4 = New DevComponents.DotNetBar.DockContainerItem()
        Me.PanelDockContainer2 = New DevComponents.DotNetBar.PanelDockContainer()
        Me.GridColumn13 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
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
        Me.GridColumn54 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn55 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn56 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn57 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn58 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn59 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn60 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn61 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn62 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn63 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn64 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn65 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn66 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn67 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn68 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn69 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn70 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn71 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn72 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn73 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn74 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn75 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn76 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn77 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn78 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn79 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn122 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn123 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn124 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn125 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn126 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn127 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn128 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn129 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn130 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn131 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn132 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn133 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn134 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn135 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn136 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn137 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn138 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn139 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn140 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn141 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn142 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn143 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn144 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn145 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn146 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn147 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn148 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn149 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn150 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn151 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn152 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn153 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn154 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn155 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn156 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn157 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn158 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn159 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.AdvTreeBehandlungen = New DevComponents.AdvTree.AdvTree()
        Me.Datum = New DevComponents.AdvTree.ColumnHeader()
        Me.Therapeut = New DevComponents.AdvTree.ColumnHeader()
        Me.VerordnungNr = New DevComponents.AdvTree.ColumnHeader()
        Me.Node2 = New DevComponents.AdvTree.Node()
        Me.NodeConnector2 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AdvTreeVerordnungen = New DevComponents.AdvTree.AdvTree()
        Me.ColumnHeader11 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader4 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader5 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader6 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader7 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader8 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader9 = New DevComponents.AdvTree.ColumnHeader()
        Me.ColumnHeader10 = New DevComponents.AdvTree.ColumnHeader()
        Me.Node1 = New DevComponents.AdvTree.Node()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabelTelefon = New System.Windows.Forms.Label()
        Me.LabelMail = New System.Windows.Forms.Label()
        Me.LabelHandy = New System.Windows.Forms.Label()
        Me.LabelPLZOrt = New System.Windows.Forms.Label()
        Me.LabelStrasse = New System.Windows.Forms.Label()
        Me.LabelGebDatum = New System.Windows.Forms.Label()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.PKarteiBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PKarteiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetPKartei = New Minezo.DataSetPKartei()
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
        Me.ToolStripButtonNeu = New System.Windows.Forms.ToolStripButton()
        Me.PKarteiBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonLoeschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonGeheZu = New System.Windows.Forms.ToolStripButton()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn202 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn203 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn204 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn209 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn205 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn206 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn207 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn208 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn210 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn211 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn212 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumnBLOBImage = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.PatientenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ERGO32_2014DataSet = New Minezo.ERGO32_2014DataSet()
        Me.TextbstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet3 = New Minezo.DataSet3()
        Me.PKarteiTableAdapter = New Minezo.DataSetPKarteiTableAdapters.PKarteiTableAdapter()
        Me.TableAdapterManager = New Minezo.DataSetPKarteiTableAdapters.TableAdapterManager()
        Me.PatientenTableAdapter = New Minezo.ERGO32_2014DataSetTableAdapters.PatientenTableAdapter()
        Me.TextbstTableAdapter = New Minezo.DataSet3TableAdapters.textbstTableAdapter()
        Me.SuperTooltipHilfe = New DevComponents.DotNetBar.SuperTooltip()
        Me.GridColumn8 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ContextMenuStripAnhaenge.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()
        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        CType(Me.AdvTreeBehandlungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvTreeVerordnungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PKarteiBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PKarteiBindingNavigator.SuspendLayout()
        CType(Me.PKarteiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetPKartei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextbstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStripAnhaenge
        '
        Me.ContextMenuStripAnhaenge.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BestehendesDokumentAnhängenToolStripMenuItem, Me.NeuesDokumentAnhängenToolStripMenuItem, Me.DokumentVonVorlageAnhängenToolStripMenuItem})
        Me.ContextMenuStripAnhaenge.Name = "ContextMenuStrip1"
        Me.ContextMenuStripAnhaenge.Size = New System.Drawing.Size(256, 70)
        '
        'BestehendesDokumentAnhängenToolStripMenuItem
        '
        Me.BestehendesDokumentAnhängenToolStripMenuItem.Name = "BestehendesDokumentAnhängenToolStripMenuItem"
        Me.BestehendesDokumentAnhängenToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.BestehendesDokumentAnhängenToolStripMenuItem.Text = "Bestehendes Dokument anhängen"
        '
        'NeuesDokumentAnhängenToolStripMenuItem
        '
        Me.NeuesDokumentAnhängenToolStripMenuItem.Name = "NeuesDokumentAnhängenToolStripMenuItem"
        Me.NeuesDokumentAnhängenToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.NeuesDokumentAnhängenToolStripMenuItem.Text = "Neues Dokument anhängen"
        '
        'DokumentVonVorlageAnhängenToolStripMenuItem
        '
        Me.DokumentVonVorlageAnhängenToolStripMenuItem.Name = "DokumentVonVorlageAnhängenToolStripMenuItem"
        Me.DokumentVonVorlageAnhängenToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.DokumentVonVorlageAnhängenToolStripMenuItem.Text = "Dokument von Vorlage anhängen"
        '
        'GridColumn1
        '
        Me.GridColumn1.DataPropertyName = "IDX"
        Me.GridColumn1.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn1.HeaderText = "IDX"
        Me.GridColumn1.Name = "IDX"
        Me.GridColumn1.ReadOnly = True
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.DataPropertyName = "IDX_Patient"
        Me.GridColumn2.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn2.HeaderText = "IDX_Patient"
        Me.GridColumn2.Name = "IDX_Patient"
        Me.GridColumn2.Visible = False
        '
        'GridColumn3
        '
        Me.GridColumn3.DataPropertyName = "Datum"
        Me.GridColumn3.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn3.HeaderText = "Datum"
        Me.GridColumn3.Name = "Datum"
        '
        'GridColumn4
        '
        Me.GridColumn4.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn4.CellStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn4.DataPropertyName = "Inhalt"
        Me.GridColumn4.FillWeight = 60
        Me.GridColumn4.HeaderText = "Inhalt"
        Me.GridColumn4.Name = "Inhalt"
        Me.GridColumn4.Width = 400
        '
        'GridColumn5
        '
        Me.GridColumn5.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn5.CellStyles.Default.AllowWrap = DevComponents.DotNetBar.SuperGrid.Style.Tbool.[True]
        Me.GridColumn5.DataPropertyName = "Planung"
        Me.GridColumn5.FillWeight = 40
        Me.GridColumn5.HeaderText = "Planung"
        Me.GridColumn5.Name = "Planung"
        Me.GridColumn5.Width = 400
        '
        'GridColumn6
        '
        Me.GridColumn6.DataPropertyName = "HDZ"
        Me.GridColumn6.HeaderText = "HDZ"
        Me.GridColumn6.Name = "HDZ"
        '
        'GridColumn7
        '
        Me.GridColumn7.DataPropertyName = "Reserve_1"
        Me.GridColumn7.HeaderText = "Dokument"
        Me.GridColumn7.Name = "Reserve_1"
        '
        'GridColumn9
        '
        Me.GridColumn9.DataPropertyName = "Reserve_3"
        Me.GridColumn9.HeaderText = "Reserve_3"
        Me.GridColumn9.Name = "Reserve_3"
        Me.GridColumn9.Visible = False
        '
        'GridColumn10
        '
        Me.GridColumn10.DataPropertyName = "Reserve_5"
        Me.GridColumn10.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn10.HeaderText = "Reserve_5"
        Me.GridColumn10.Name = "Reserve_5"
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.DataPropertyName = "Reserve_6"
        Me.GridColumn11.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn11.HeaderText = "Reserve_6"
        Me.GridColumn11.Name = "Reserve_6"
        Me.GridColumn11.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Green
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelEinfügefehler})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 614)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1488, 22)
        Me.StatusStrip1.TabIndex = 62
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(289, 17)
        Me.ToolStripStatusLabel1.Text = "Es sind keine Änderungen an Datensätzen vorhanden."
        '
        'ToolStripStatusLabelEinfügefehler
        '
        Me.ToolStripStatusLabelEinfügefehler.Image = My.Resources.Resources.information
        Me.ToolStripStatusLabelEinfügefehler.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripStatusLabelEinfügefehler.Name = "ToolStripStatusLabelEinfügefehler"
        Me.ToolStripStatusLabelEinfügefehler.Size = New System.Drawing.Size(246, 17)
        Me.ToolStripStatusLabelEinfügefehler.Text = "Einfügefehler, das Format ist nicht korrekt!"
        Me.ToolStripStatusLabelEinfügefehler.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.ColumnHeader1.Text = "Hallo"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Name = "ColumnHeader2"
        Me.ColumnHeader2.Text = "Welt"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Name = "ColumnHeader3"
        Me.ColumnHeader3.Text = "Wie gehts"
        '
        'DotNetBarManager1
        '
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlY)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.DotNetBarManager1.BottomDockSite = Me.DockSite4
        Me.DotNetBarManager1.EnableFullSizeDock = False
        Me.DotNetBarManager1.LeftDockSite = Me.DockSitePatienten
        Me.DotNetBarManager1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.DotNetBarManager1.ParentForm = Me
        Me.DotNetBarManager1.RightDockSite = Me.DockSite2
        Me.DotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.DotNetBarManager1.ToolbarBottomDockSite = Me.DockSite8
        Me.DotNetBarManager1.ToolbarLeftDockSite = Me.DockSite5
        Me.DotNetBarManager1.ToolbarRightDockSite = Me.DockSite6
        Me.DotNetBarManager1.ToolbarTopDockSite = Me.DockSite7
        Me.DotNetBarManager1.TopDockSite = Me.DockSite3
        '
        'DockSite4
        '
        Me.DockSite4.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockSite4.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite4.Location = New System.Drawing.Point(0, 636)
        Me.DockSite4.Name = "DockSite4"
        Me.DockSite4.Size = New System.Drawing.Size(1488, 0)
        Me.DockSite4.TabIndex = 69
        Me.DockSite4.TabStop = False
        '
        'DockSitePatienten
        '
        Me.DockSitePatienten.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSitePatienten.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockSitePatienten.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSitePatienten.Location = New System.Drawing.Point(0, 0)
        Me.DockSitePatienten.Name = "DockSitePatienten"
        Me.DockSitePatienten.Size = New System.Drawing.Size(0, 614)
        Me.DockSitePatienten.TabIndex = 66
        Me.DockSitePatienten.TabStop = False
        '
        'DockSite2
        '
        Me.DockSite2.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite2.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockSite2.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite2.Location = New System.Drawing.Point(1488, 0)
        Me.DockSite2.Name = "DockSite2"
        Me.DockSite2.Size = New System.Drawing.Size(0, 614)
        Me.DockSite2.TabIndex = 67
        Me.DockSite2.TabStop = False
        '
        'DockSite8
        '
        Me.DockSite8.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DockSite8.Location = New System.Drawing.Point(0, 636)
        Me.DockSite8.Name = "DockSite8"
        Me.DockSite8.Size = New System.Drawing.Size(1488, 0)
        Me.DockSite8.TabIndex = 73
        Me.DockSite8.TabStop = False
        '
        'DockSite5
        '
        Me.DockSite5.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite5.Dock = System.Windows.Forms.DockStyle.Left
        Me.DockSite5.Location = New System.Drawing.Point(0, 0)
        Me.DockSite5.Name = "DockSite5"
        Me.DockSite5.Size = New System.Drawing.Size(0, 636)
        Me.DockSite5.TabIndex = 70
        Me.DockSite5.TabStop = False
        '
        'DockSite6
        '
        Me.DockSite6.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite6.Dock = System.Windows.Forms.DockStyle.Right
        Me.DockSite6.Location = New System.Drawing.Point(1488, 0)
        Me.DockSite6.Name = "DockSite6"
        Me.DockSite6.Size = New System.Drawing.Size(0, 636)
        Me.DockSite6.TabIndex = 71
        Me.DockSite6.TabStop = False
        '
        'DockSite7
        '
        Me.DockSite7.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite7.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockSite7.Location = New System.Drawing.Point(0, 0)
        Me.DockSite7.Name = "DockSite7"
        Me.DockSite7.Size = New System.Drawing.Size(1488, 0)
        Me.DockSite7.TabIndex = 72
        Me.DockSite7.TabStop = False
        '
        'DockSite3
        '
        Me.DockSite3.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.DockSite3.Dock = System.Windows.Forms.DockStyle.Top
        Me.DockSite3.DocumentDockContainer = New DevComponents.DotNetBar.DocumentDockContainer()
        Me.DockSite3.Location = New System.Drawing.Point(0, 0)
        Me.DockSite3.Name = "DockSite3"
        Me.DockSite3.Size = New System.Drawing.Size(1488, 0)
        Me.DockSite3.TabIndex = 68
        Me.DockSite3.TabStop = False
        '
        'GridColumn34
        '
        Me.GridColumn34.DataPropertyName = "Reserve_2"
        Me.GridColumn34.HeaderText = "Kategorie"
        Me.GridColumn34.Name = "Reserve_2"
        '
        'GridColumn29
        '
        Me.GridColumn29.DataPropertyName = "Datum"
        Me.GridColumn29.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn29.HeaderText = "Datum"
        Me.GridColumn29.Name = "Datum"
        '
        'GridColumn30
        '
        Me.GridColumn30.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn30.DataPropertyName = "Inhalt"
        Me.GridColumn30.HeaderText = "Inhalt"
        Me.GridColumn30.Name = "Inhalt"
        '
        'GridColumn32
        '
        Me.GridColumn32.DataPropertyName = "HDZ"
        Me.GridColumn32.HeaderText = "HDZ"
        Me.GridColumn32.Name = "HDZ"
        '
        'GridColumn27
        '
        Me.GridColumn27.DataPropertyName = "IDX"
        Me.GridColumn27.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn27.HeaderText = "IDX"
        Me.GridColumn27.Name = "IDX"
        Me.GridColumn27.ReadOnly = True
        Me.GridColumn27.Visible = False
        '
        'GridColumn37
        '
        Me.GridColumn37.DataPropertyName = "Reserve_6"
        Me.GridColumn37.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn37.HeaderText = "Dokument"
        Me.GridColumn37.Name = "Reserve_6"
        '
        'GridColumn28
        '
        Me.GridColumn28.DataPropertyName = "IDX_Patient"
        Me.GridColumn28.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn28.HeaderText = "IDX_Patient"
        Me.GridColumn28.Name = "IDX_Patient"
        Me.GridColumn28.Visible = False
        '
        'GridColumn31
        '
        Me.GridColumn31.DataPropertyName = "Planung"
        Me.GridColumn31.HeaderText = "Planung"
        Me.GridColumn31.Name = "Planung"
        Me.GridColumn31.Visible = False
        '
        'GridColumn33
        '
        Me.GridColumn33.DataPropertyName = "Reserve_1"
        Me.GridColumn33.HeaderText = "Reserve_1"
        Me.GridColumn33.Name = "Reserve_1"
        Me.GridColumn33.Visible = False
        '
        'GridColumn35
        '
        Me.GridColumn35.DataPropertyName = "Reserve_3"
        Me.GridColumn35.HeaderText = "Reserve_3"
        Me.GridColumn35.Name = "Reserve_3"
        Me.GridColumn35.Visible = False
        '
        'GridColumn36
        '
        Me.GridColumn36.DataPropertyName = "Reserve_5"
        Me.GridColumn36.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn36.HeaderText = "Reserve_5"
        Me.GridColumn36.Name = "Reserve_5"
        Me.GridColumn36.Visible = False
        '
        'GridColumn160
        '
        Me.GridColumn160.DataPropertyName = "Satz_Nr"
        Me.GridColumn160.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn160.HeaderText = "Satz_Nr"
        Me.GridColumn160.Name = "Satz_Nr"
        Me.GridColumn160.ReadOnly = True
        '
        'GridColumn161
        '
        Me.GridColumn161.DataPropertyName = "Anrede"
        Me.GridColumn161.HeaderText = "Anrede"
        Me.GridColumn161.Name = "Anrede"
        '
        'GridColumn162
        '
        Me.GridColumn162.DataPropertyName = "Nachname"
        Me.GridColumn162.HeaderText = "Nachname"
        Me.GridColumn162.Name = "Nachname"
        '
        'GridColumn163
        '
        Me.GridColumn163.DataPropertyName = "Vorname"
        Me.GridColumn163.HeaderText = "Vorname"
        Me.GridColumn163.Name = "Vorname"
        '
        'GridColumn164
        '
        Me.GridColumn164.DataPropertyName = "geboren"
        Me.GridColumn164.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn164.HeaderText = "geboren"
        Me.GridColumn164.Name = "geboren"
        '
        'GridColumn165
        '
        Me.GridColumn165.DataPropertyName = "Strasse"
        Me.GridColumn165.HeaderText = "Strasse"
        Me.GridColumn165.Name = "Strasse"
        '
        'GridColumn166
        '
        Me.GridColumn166.DataPropertyName = "PLZ"
        Me.GridColumn166.HeaderText = "PLZ"
        Me.GridColumn166.Name = "PLZ"
        '
        'GridColumn167
        '
        Me.GridColumn167.DataPropertyName = "Ort"
        Me.GridColumn167.HeaderText = "Ort"
        Me.GridColumn167.Name = "Ort"
        '
        'GridColumn168
        '
        Me.GridColumn168.DataPropertyName = "Telefon"
        Me.GridColumn168.HeaderText = "Telefon"
        Me.GridColumn168.Name = "Telefon"
        '
        'GridColumn169
        '
        Me.GridColumn169.DataPropertyName = "Handy"
        Me.GridColumn169.HeaderText = "Handy"
        Me.GridColumn169.Name = "Handy"
        '
        'GridColumn170
        '
        Me.GridColumn170.DataPropertyName = "Status"
        Me.GridColumn170.HeaderText = "Status"
        Me.GridColumn170.Name = "Status"
        '
        'GridColumn171
        '
        Me.GridColumn171.DataPropertyName = "Frei"
        Me.GridColumn171.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn171.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn171.HeaderText = "Frei"
        Me.GridColumn171.Name = "Frei"
        '
        'GridColumn172
        '
        Me.GridColumn172.DataPropertyName = "Kasse"
        Me.GridColumn172.HeaderText = "Kasse"
        Me.GridColumn172.Name = "Kasse"
        '
        'GridColumn173
        '
        Me.GridColumn173.DataPropertyName = "Bemerkung"
        Me.GridColumn173.HeaderText = "Bemerkung"
        Me.GridColumn173.Name = "Bemerkung"
        '
        'GridColumn174
        '
        Me.GridColumn174.DataPropertyName = "Mitgliedsnr"
        Me.GridColumn174.HeaderText = "Mitgliedsnr"
        Me.GridColumn174.Name = "Mitgliedsnr"
        '
        'GridColumn175
        '
        Me.GridColumn175.DataPropertyName = "Therapeut"
        Me.GridColumn175.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn175.HeaderText = "Therapeut"
        Me.GridColumn175.Name = "Therapeut"
        '
        'GridColumn176
        '
        Me.GridColumn176.DataPropertyName = "Rg_Empf"
        Me.GridColumn176.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn176.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn176.HeaderText = "Rg_Empf"
        Me.GridColumn176.Name = "Rg_Empf"
        '
        'GridColumn177
        '
        Me.GridColumn177.DataPropertyName = "Anrede_2"
        Me.GridColumn177.HeaderText = "Anrede_2"
        Me.GridColumn177.Name = "Anrede_2"
        '
        'GridColumn178
        '
        Me.GridColumn178.DataPropertyName = "Nachname_2"
        Me.GridColumn178.HeaderText = "Nachname_2"
        Me.GridColumn178.Name = "Nachname_2"
        '
        'GridColumn179
        '
        Me.GridColumn179.DataPropertyName = "Vorname_2"
        Me.GridColumn179.HeaderText = "Vorname_2"
        Me.GridColumn179.Name = "Vorname_2"
        '
        'GridColumn180
        '
        Me.GridColumn180.DataPropertyName = "Strasse_2"
        Me.GridColumn180.HeaderText = "Strasse_2"
        Me.GridColumn180.Name = "Strasse_2"
        '
        'GridColumn181
        '
        Me.GridColumn181.DataPropertyName = "PLZ_2"
        Me.GridColumn181.HeaderText = "PLZ_2"
        Me.GridColumn181.Name = "PLZ_2"
        '
        'GridColumn182
        '
        Me.GridColumn182.DataPropertyName = "Ort_2"
        Me.GridColumn182.HeaderText = "Ort_2"
        Me.GridColumn182.Name = "Ort_2"
        '
        'GridColumn183
        '
        Me.GridColumn183.DataPropertyName = "Angehoer"
        Me.GridColumn183.HeaderText = "Angehoer"
        Me.GridColumn183.Name = "Angehoer"
        '
        'GridColumn184
        '
        Me.GridColumn184.DataPropertyName = "Ost_West"
        Me.GridColumn184.HeaderText = "Ost_West"
        Me.GridColumn184.Name = "Ost_West"
        '
        'GridColumn185
        '
        Me.GridColumn185.DataPropertyName = "IKKostentr"
        Me.GridColumn185.HeaderText = "IKKostentr"
        Me.GridColumn185.Name = "IKKostentr"
        '
        'GridColumn186
        '
        Me.GridColumn186.DataPropertyName = "befreit_ab"
        Me.GridColumn186.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn186.HeaderText = "befreit_ab"
        Me.GridColumn186.Name = "befreit_ab"
        '
        'GridColumn187
        '
        Me.GridColumn187.DataPropertyName = "befreit_lfd"
        Me.GridColumn187.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn187.HeaderText = "befreit_lfd"
        Me.GridColumn187.Name = "befreit_lfd"
        '
        'GridColumn188
        '
        Me.GridColumn188.DataPropertyName = "Indikation"
        Me.GridColumn188.HeaderText = "Indikation"
        Me.GridColumn188.Name = "Indikation"
        '
        'GridColumn189
        '
        Me.GridColumn189.DataPropertyName = "DiagSchl"
        Me.GridColumn189.HeaderText = "DiagSchl"
        Me.GridColumn189.Name = "DiagSchl"
        '
        'GridColumn190
        '
        Me.GridColumn190.DataPropertyName = "Geschlecht"
        Me.GridColumn190.HeaderText = "Geschlecht"
        Me.GridColumn190.Name = "Geschlecht"
        '
        'GridColumn191
        '
        Me.GridColumn191.DataPropertyName = "Anschreiben"
        Me.GridColumn191.HeaderText = "Anschreiben"
        Me.GridColumn191.Name = "Anschreiben"
        '
        'GridColumn192
        '
        Me.GridColumn192.DataPropertyName = "Anschreiben_2"
        Me.GridColumn192.HeaderText = "Anschreiben_2"
        Me.GridColumn192.Name = "Anschreiben_2"
        '
        'GridColumn193
        '
        Me.GridColumn193.DataPropertyName = "Telefon_2"
        Me.GridColumn193.HeaderText = "Telefon_2"
        Me.GridColumn193.Name = "Telefon_2"
        '
        'GridColumn194
        '
        Me.GridColumn194.DataPropertyName = "Handy_2"
        Me.GridColumn194.HeaderText = "Handy_2"
        Me.GridColumn194.Name = "Handy_2"
        '
        'GridColumn195
        '
        Me.GridColumn195.DataPropertyName = "EMail"
        Me.GridColumn195.HeaderText = "EMail"
        Me.GridColumn195.Name = "EMail"
        '
        'GridColumn196
        '
        Me.GridColumn196.DataPropertyName = "EMail_2"
        Me.GridColumn196.HeaderText = "EMail_2"
        Me.GridColumn196.Name = "EMail_2"
        '
        'GridColumn197
        '
        Me.GridColumn197.DataPropertyName = "Privatpatient"
        Me.GridColumn197.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn197.HeaderText = "Privatpatient"
        Me.GridColumn197.Name = "Privatpatient"
        '
        'GridColumn198
        '
        Me.GridColumn198.DataPropertyName = "IDX"
        Me.GridColumn198.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn198.HeaderText = "IDX"
        Me.GridColumn198.Name = "IDX"
        Me.GridColumn198.ReadOnly = True
        '
        'GridColumn199
        '
        Me.GridColumn199.DataPropertyName = "kategorie"
        Me.GridColumn199.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn199.HeaderText = "kategorie"
        Me.GridColumn199.Name = "kategorie"
        '
        'GridColumn200
        '
        Me.GridColumn200.DataPropertyName = "text"
        Me.GridColumn200.HeaderText = "text"
        Me.GridColumn200.Name = "text"
        '
        'GridColumn201
        '
        Me.GridColumn201.DataPropertyName = "reserve"
        Me.GridColumn201.HeaderText = "reserve"
        Me.GridColumn201.Name = "reserve"
        '
        'GridColumn80
        '
        Me.GridColumn80.DataPropertyName = "Satz_Nr"
        Me.GridColumn80.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn80.HeaderText = "Nr."
        Me.GridColumn80.Name = "Satz_Nr"
        Me.GridColumn80.ReadOnly = True
        Me.GridColumn80.Width = 50
        '
        'GridColumn81
        '
        Me.GridColumn81.DataPropertyName = "Anrede"
        Me.GridColumn81.HeaderText = "Anrede"
        Me.GridColumn81.Name = "Anrede"
        Me.GridColumn81.Visible = False
        '
        'GridColumn82
        '
        Me.GridColumn82.DataPropertyName = "Nachname"
        Me.GridColumn82.HeaderText = "Nachname"
        Me.GridColumn82.Name = "Nachname"
        '
        'GridColumn83
        '
        Me.GridColumn83.DataPropertyName = "Vorname"
        Me.GridColumn83.HeaderText = "Vorname"
        Me.GridColumn83.Name = "Vorname"
        '
        'GridColumn84
        '
        Me.GridColumn84.DataPropertyName = "geboren"
        Me.GridColumn84.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn84.HeaderText = "geboren"
        Me.GridColumn84.Name = "geboren"
        '
        'GridColumn85
        '
        Me.GridColumn85.DataPropertyName = "Strasse"
        Me.GridColumn85.HeaderText = "Strasse"
        Me.GridColumn85.Name = "Strasse"
        Me.GridColumn85.Visible = False
        '
        'GridColumn86
        '
        Me.GridColumn86.DataPropertyName = "PLZ"
        Me.GridColumn86.HeaderText = "PLZ"
        Me.GridColumn86.Name = "PLZ"
        Me.GridColumn86.Visible = False
        '
        'GridColumn87
        '
        Me.GridColumn87.DataPropertyName = "Ort"
        Me.GridColumn87.HeaderText = "Ort"
        Me.GridColumn87.Name = "Ort"
        Me.GridColumn87.Visible = False
        '
        'GridColumn88
        '
        Me.GridColumn88.DataPropertyName = "Telefon"
        Me.GridColumn88.HeaderText = "Telefon"
        Me.GridColumn88.Name = "Telefon"
        Me.GridColumn88.Visible = False
        '
        'GridColumn89
        '
        Me.GridColumn89.DataPropertyName = "Handy"
        Me.GridColumn89.HeaderText = "Handy"
        Me.GridColumn89.Name = "Handy"
        Me.GridColumn89.Visible = False
        '
        'GridColumn90
        '
        Me.GridColumn90.DataPropertyName = "Status"
        Me.GridColumn90.HeaderText = "Status"
        Me.GridColumn90.Name = "Status"
        Me.GridColumn90.Visible = False
        '
        'GridColumn91
        '
        Me.GridColumn91.DataPropertyName = "Frei"
        Me.GridColumn91.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn91.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn91.HeaderText = "Frei"
        Me.GridColumn91.Name = "Frei"
        Me.GridColumn91.Visible = False
        '
        'GridColumn92
        '
        Me.GridColumn92.DataPropertyName = "Kasse"
        Me.GridColumn92.HeaderText = "Kasse"
        Me.GridColumn92.Name = "Kasse"
        Me.GridColumn92.Visible = False
        '
        'GridColumn93
        '
        Me.GridColumn93.DataPropertyName = "Bemerkung"
        Me.GridColumn93.HeaderText = "Bemerkung"
        Me.GridColumn93.Name = "Bemerkung"
        Me.GridColumn93.Visible = False
        '
        'GridColumn94
        '
        Me.GridColumn94.DataPropertyName = "Mitgliedsnr"
        Me.GridColumn94.HeaderText = "Mitgliedsnr"
        Me.GridColumn94.Name = "Mitgliedsnr"
        Me.GridColumn94.Visible = False
        '
        'GridColumn95
        '
        Me.GridColumn95.DataPropertyName = "Therapeut"
        Me.GridColumn95.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn95.HeaderText = "Therapeut"
        Me.GridColumn95.Name = "Therapeut"
        Me.GridColumn95.Visible = False
        '
        'GridColumn96
        '
        Me.GridColumn96.DataPropertyName = "Rg_Empf"
        Me.GridColumn96.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn96.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn96.HeaderText = "Rg_Empf"
        Me.GridColumn96.Name = "Rg_Empf"
        Me.GridColumn96.Visible = False
        '
        'GridColumn97
        '
        Me.GridColumn97.DataPropertyName = "Anrede_2"
        Me.GridColumn97.HeaderText = "Anrede_2"
        Me.GridColumn97.Name = "Anrede_2"
        Me.GridColumn97.Visible = False
        '
        'GridColumn98
        '
        Me.GridColumn98.DataPropertyName = "Nachname_2"
        Me.GridColumn98.HeaderText = "Nachname_2"
        Me.GridColumn98.Name = "Nachname_2"
        Me.GridColumn98.Visible = False
        '
        'GridColumn99
        '
        Me.GridColumn99.DataPropertyName = "Vorname_2"
        Me.GridColumn99.HeaderText = "Vorname_2"
        Me.GridColumn99.Name = "Vorname_2"
        Me.GridColumn99.Visible = False
        '
        'GridColumn100
        '
        Me.GridColumn100.DataPropertyName = "Strasse_2"
        Me.GridColumn100.HeaderText = "Strasse_2"
        Me.GridColumn100.Name = "Strasse_2"
        Me.GridColumn100.Visible = False
        '
        'GridColumn101
        '
        Me.GridColumn101.DataPropertyName = "PLZ_2"
        Me.GridColumn101.HeaderText = "PLZ_2"
        Me.GridColumn101.Name = "PLZ_2"
        Me.GridColumn101.Visible = False
        '
        'GridColumn102
        '
        Me.GridColumn102.DataPropertyName = "Ort_2"
        Me.GridColumn102.HeaderText = "Ort_2"
        Me.GridColumn102.Name = "Ort_2"
        Me.GridColumn102.Visible = False
        '
        'GridColumn103
        '
        Me.GridColumn103.DataPropertyName = "Angehoer"
        Me.GridColumn103.HeaderText = "Angehoer"
        Me.GridColumn103.Name = "Angehoer"
        Me.GridColumn103.Visible = False
        '
        'GridColumn104
        '
        Me.GridColumn104.DataPropertyName = "Ost_West"
        Me.GridColumn104.HeaderText = "Ost_West"
        Me.GridColumn104.Name = "Ost_West"
        Me.GridColumn104.Visible = False
        '
        'GridColumn105
        '
        Me.GridColumn105.DataPropertyName = "IKKostentr"
        Me.GridColumn105.HeaderText = "IKKostentr"
        Me.GridColumn105.Name = "IKKostentr"
        Me.GridColumn105.Visible = False
        '
        'GridColumn106
        '
        Me.GridColumn106.DataPropertyName = "befreit_ab"
        Me.GridColumn106.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn106.HeaderText = "befreit_ab"
        Me.GridColumn106.Name = "befreit_ab"
        Me.GridColumn106.Visible = False
        '
        'GridColumn107
        '
        Me.GridColumn107.DataPropertyName = "befreit_lfd"
        Me.GridColumn107.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn107.HeaderText = "befreit_lfd"
        Me.GridColumn107.Name = "befreit_lfd"
        Me.GridColumn107.Visible = False
        '
        'GridColumn108
        '
        Me.GridColumn108.DataPropertyName = "Indikation"
        Me.GridColumn108.HeaderText = "Indikation"
        Me.GridColumn108.Name = "Indikation"
        Me.GridColumn108.Visible = False
        '
        'GridColumn109
        '
        Me.GridColumn109.DataPropertyName = "DiagSchl"
        Me.GridColumn109.HeaderText = "DiagSchl"
        Me.GridColumn109.Name = "DiagSchl"
        Me.GridColumn109.Visible = False
        '
        'GridColumn110
        '
        Me.GridColumn110.DataPropertyName = "Geschlecht"
        Me.GridColumn110.HeaderText = "Geschlecht"
        Me.GridColumn110.Name = "Geschlecht"
        Me.GridColumn110.Visible = False
        '
        'GridColumn111
        '
        Me.GridColumn111.DataPropertyName = "Anschreiben"
        Me.GridColumn111.HeaderText = "Anschreiben"
        Me.GridColumn111.Name = "Anschreiben"
        Me.GridColumn111.Visible = False
        '
        'GridColumn112
        '
        Me.GridColumn112.DataPropertyName = "Anschreiben_2"
        Me.GridColumn112.HeaderText = "Anschreiben_2"
        Me.GridColumn112.Name = "Anschreiben_2"
        Me.GridColumn112.Visible = False
        '
        'GridColumn113
        '
        Me.GridColumn113.DataPropertyName = "Telefon_2"
        Me.GridColumn113.HeaderText = "Telefon_2"
        Me.GridColumn113.Name = "Telefon_2"
        Me.GridColumn113.Visible = False
        '
        'GridColumn114
        '
        Me.GridColumn114.DataPropertyName = "Handy_2"
        Me.GridColumn114.HeaderText = "Handy_2"
        Me.GridColumn114.Name = "Handy_2"
        Me.GridColumn114.Visible = False
        '
        'GridColumn115
        '
        Me.GridColumn115.DataPropertyName = "EMail"
        Me.GridColumn115.HeaderText = "EMail"
        Me.GridColumn115.Name = "EMail"
        Me.GridColumn115.Visible = False
        '
        'GridColumn116
        '
        Me.GridColumn116.DataPropertyName = "EMail_2"
        Me.GridColumn116.HeaderText = "EMail_2"
        Me.GridColumn116.Name = "EMail_2"
        Me.GridColumn116.Visible = False
        '
        'GridColumn117
        '
        Me.GridColumn117.DataPropertyName = "Privatpatient"
        Me.GridColumn117.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn117.HeaderText = "Privatpatient"
        Me.GridColumn117.Name = "Privatpatient"
        Me.GridColumn117.Visible = False
        '
        'GridColumn118
        '
        Me.GridColumn118.DataPropertyName = "IDX"
        Me.GridColumn118.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDoubleIntInputEditControl)
        Me.GridColumn118.HeaderText = "IDX"
        Me.GridColumn118.Name = "IDX"
        Me.GridColumn118.ReadOnly = True
        '
        'GridColumn119
        '
        Me.GridColumn119.DataPropertyName = "kategorie"
        Me.GridColumn119.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn119.HeaderText = "kategorie"
        Me.GridColumn119.Name = "kategorie"
        '
        'GridColumn120
        '
        Me.GridColumn120.DataPropertyName = "text"
        Me.GridColumn120.HeaderText = "text"
        Me.GridColumn120.Name = "text"
        '
        'GridColumn121
        '
        Me.GridColumn121.DataPropertyName = "reserve"
        Me.GridColumn121.HeaderText = "reserve"
        Me.GridColumn121.Name = "reserve"
        '
        'GridColumn14
        '
        Me.GridColumn14.DataPropertyName = "Nachname"
        Me.GridColumn14.HeaderText = "Name"
        Me.GridColumn14.Name = "Nachname"
        '
        'GridColumn15
        '
        Me.GridColumn15.DataPropertyName = "Vorname"
        Me.GridColumn15.HeaderText = "Vorname"
        Me.GridColumn15.Name = "Vorname"
        '
        'GridColumn16
        '
        Me.GridColumn16.DataPropertyName = "geboren"
        Me.GridColumn16.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn16.HeaderText = "geboren"
        Me.GridColumn16.Name = "geboren"
        '
        'GridColumn12
        '
        Me.GridColumn12.DataPropertyName = "Satz_Nr"
        Me.GridColumn12.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn12.HeaderText = "Satz_Nr"
        Me.GridColumn12.Name = "Satz_Nr"
        Me.GridColumn12.ReadOnly = True
        Me.GridColumn12.Visible = False
        '
        'DockContainerItem2
        '
        Me.DockContainerItem2.Name = "DockContainerItem2"
        Me.DockContainerItem2.Text = "Patientenakte"
        '
        'DockContainerItem4
        '
        Me.DockContainerItem4.Control = Me.PanelDockContainer2
        Me.DockContainerItem4.Name = "DockContainerItem4"
        Me.DockContainerItem4.Text = "DockContainerItem4"
        '
        'PanelDockContainer2
        '
        Me.PanelDockContainer2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.OfficeMobile2014
        Me.PanelDockContainer2.DisabledBackColor = System.Drawing.Color.Empty
        Me.PanelDockContainer2.Location = New System.Drawing.Point(3, 28)
        Me.PanelDockContainer2.Name = "PanelDockContainer2"
        Me.PanelDockContainer2.Size = New System.Drawing.Size(579, 426)
        Me.PanelDockContainer2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelDockContainer2.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.PanelDockContainer2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelDockContainer2.Style.GradientAngle = 90
        Me.PanelDockContainer2.TabIndex = 2
        '
        'GridColumn13
        '
        Me.GridColumn13.DataPropertyName = "IDX"
        Me.GridColumn13.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn13.HeaderText = "IDX"
        Me.GridColumn13.Name = "IDX"
        Me.GridColumn13.ReadOnly = True
        Me.GridColumn13.Visible = False
        '
        'GridColumn17
        '
        Me.GridColumn17.DataPropertyName = "IDX_Patient"
        Me.GridColumn17.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn17.HeaderText = "IDX_Patient"
        Me.GridColumn17.Name = "IDX_Patient"
        Me.GridColumn17.Visible = False
        '
        'GridColumn18
        '
        Me.GridColumn18.DataPropertyName = "Datum"
        Me.GridColumn18.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn18.HeaderText = "Datum"
        Me.GridColumn18.Name = "Datum"
        '
        'GridColumn19
        '
        Me.GridColumn19.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn19.DataPropertyName = "Inhalt"
        Me.GridColumn19.HeaderText = "Inhalt"
        Me.GridColumn19.Name = "Inhalt"
        '
        'GridColumn20
        '
        Me.GridColumn20.DataPropertyName = "Planung"
        Me.GridColumn20.HeaderText = "Planung"
        Me.GridColumn20.Name = "Planung"
        Me.GridColumn20.Visible = False
        '
        'GridColumn21
        '
        Me.GridColumn21.DataPropertyName = "HDZ"
        Me.GridColumn21.HeaderText = "HDZ"
        Me.GridColumn21.Name = "HDZ"
        '
        'GridColumn22
        '
        Me.GridColumn22.DataPropertyName = "Reserve_1"
        Me.GridColumn22.HeaderText = "Dokument"
        Me.GridColumn22.Name = "Reserve_1"
        '
        'GridColumn23
        '
        Me.GridColumn23.DataPropertyName = "Reserve_2"
        Me.GridColumn23.HeaderText = "Kategorie"
        Me.GridColumn23.Name = "Reserve_2"
        '
        'GridColumn24
        '
        Me.GridColumn24.DataPropertyName = "Reserve_3"
        Me.GridColumn24.HeaderText = "Reserve_3"
        Me.GridColumn24.Name = "Reserve_3"
        Me.GridColumn24.Visible = False
        '
        'GridColumn25
        '
        Me.GridColumn25.DataPropertyName = "Reserve_5"
        Me.GridColumn25.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn25.HeaderText = "Reserve_5"
        Me.GridColumn25.Name = "Reserve_5"
        Me.GridColumn25.Visible = False
        '
        'GridColumn26
        '
        Me.GridColumn26.DataPropertyName = "Reserve_6"
        Me.GridColumn26.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn26.HeaderText = "Reserve_6"
        Me.GridColumn26.Name = "Reserve_6"
        Me.GridColumn26.Visible = False
        '
        'GridColumn38
        '
        Me.GridColumn38.DataPropertyName = "Satz_Nr"
        Me.GridColumn38.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn38.HeaderText = "Satz_Nr"
        Me.GridColumn38.Name = "Satz_Nr"
        Me.GridColumn38.ReadOnly = True
        '
        'GridColumn39
        '
        Me.GridColumn39.DataPropertyName = "Anrede"
        Me.GridColumn39.HeaderText = "Anrede"
        Me.GridColumn39.Name = "Anrede"
        '
        'GridColumn40
        '
        Me.GridColumn40.DataPropertyName = "Nachname"
        Me.GridColumn40.HeaderText = "Nachname"
        Me.GridColumn40.Name = "Nachname"
        '
        'GridColumn41
        '
        Me.GridColumn41.DataPropertyName = "Vorname"
        Me.GridColumn41.HeaderText = "Vorname"
        Me.GridColumn41.Name = "Vorname"
        '
        'GridColumn42
        '
        Me.GridColumn42.DataPropertyName = "geboren"
        Me.GridColumn42.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn42.HeaderText = "geboren"
        Me.GridColumn42.Name = "geboren"
        '
        'GridColumn43
        '
        Me.GridColumn43.DataPropertyName = "Strasse"
        Me.GridColumn43.HeaderText = "Strasse"
        Me.GridColumn43.Name = "Strasse"
        '
        'GridColumn44
        '
        Me.GridColumn44.DataPropertyName = "PLZ"
        Me.GridColumn44.HeaderText = "PLZ"
        Me.GridColumn44.Name = "PLZ"
        '
        'GridColumn45
        '
        Me.GridColumn45.DataPropertyName = "Ort"
        Me.GridColumn45.HeaderText = "Ort"
        Me.GridColumn45.Name = "Ort"
        '
        'GridColumn46
        '
        Me.GridColumn46.DataPropertyName = "Telefon"
        Me.GridColumn46.HeaderText = "Telefon"
        Me.GridColumn46.Name = "Telefon"
        '
        'GridColumn47
        '
        Me.GridColumn47.DataPropertyName = "Handy"
        Me.GridColumn47.HeaderText = "Handy"
        Me.GridColumn47.Name = "Handy"
        '
        'GridColumn48
        '
        Me.GridColumn48.DataPropertyName = "Status"
        Me.GridColumn48.HeaderText = "Status"
        Me.GridColumn48.Name = "Status"
        '
        'GridColumn49
        '
        Me.GridColumn49.DataPropertyName = "Frei"
        Me.GridColumn49.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn49.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn49.HeaderText = "Frei"
        Me.GridColumn49.Name = "Frei"
        '
        'GridColumn50
        '
        Me.GridColumn50.DataPropertyName = "Kasse"
        Me.GridColumn50.HeaderText = "Kasse"
        Me.GridColumn50.Name = "Kasse"
        '
        'GridColumn51
        '
        Me.GridColumn51.DataPropertyName = "Bemerkung"
        Me.GridColumn51.HeaderText = "Bemerkung"
        Me.GridColumn51.Name = "Bemerkung"
        '
        'GridColumn52
        '
        Me.GridColumn52.DataPropertyName = "Mitgliedsnr"
        Me.GridColumn52.HeaderText = "Mitgliedsnr"
        Me.GridColumn52.Name = "Mitgliedsnr"
        '
        'GridColumn53
        '
        Me.GridColumn53.DataPropertyName = "Therapeut"
        Me.GridColumn53.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn53.HeaderText = "Therapeut"
        Me.GridColumn53.Name = "Therapeut"
        '
        'GridColumn54
        '
        Me.GridColumn54.DataPropertyName = "Rg_Empf"
        Me.GridColumn54.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn54.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn54.HeaderText = "Rg_Empf"
        Me.GridColumn54.Name = "Rg_Empf"
        '
        'GridColumn55
        '
        Me.GridColumn55.DataPropertyName = "Anrede_2"
        Me.GridColumn55.HeaderText = "Anrede_2"
        Me.GridColumn55.Name = "Anrede_2"
        '
        'GridColumn56
        '
        Me.GridColumn56.DataPropertyName = "Nachname_2"
        Me.GridColumn56.HeaderText = "Nachname_2"
        Me.GridColumn56.Name = "Nachname_2"
        '
        'GridColumn57
        '
        Me.GridColumn57.DataPropertyName = "Vorname_2"
        Me.GridColumn57.HeaderText = "Vorname_2"
        Me.GridColumn57.Name = "Vorname_2"
        '
        'GridColumn58
        '
        Me.GridColumn58.DataPropertyName = "Strasse_2"
        Me.GridColumn58.HeaderText = "Strasse_2"
        Me.GridColumn58.Name = "Strasse_2"
        '
        'GridColumn59
        '
        Me.GridColumn59.DataPropertyName = "PLZ_2"
        Me.GridColumn59.HeaderText = "PLZ_2"
        Me.GridColumn59.Name = "PLZ_2"
        '
        'GridColumn60
        '
        Me.GridColumn60.DataPropertyName = "Ort_2"
        Me.GridColumn60.HeaderText = "Ort_2"
        Me.GridColumn60.Name = "Ort_2"
        '
        'GridColumn61
        '
        Me.GridColumn61.DataPropertyName = "Angehoer"
        Me.GridColumn61.HeaderText = "Angehoer"
        Me.GridColumn61.Name = "Angehoer"
        '
        'GridColumn62
        '
        Me.GridColumn62.DataPropertyName = "Ost_West"
        Me.GridColumn62.HeaderText = "Ost_West"
        Me.GridColumn62.Name = "Ost_West"
        '
        'GridColumn63
        '
        Me.GridColumn63.DataPropertyName = "IKKostentr"
        Me.GridColumn63.HeaderText = "IKKostentr"
        Me.GridColumn63.Name = "IKKostentr"
        '
        'GridColumn64
        '
        Me.GridColumn64.DataPropertyName = "befreit_ab"
        Me.GridColumn64.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn64.HeaderText = "befreit_ab"
        Me.GridColumn64.Name = "befreit_ab"
        '
        'GridColumn65
        '
        Me.GridColumn65.DataPropertyName = "befreit_lfd"
        Me.GridColumn65.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn65.HeaderText = "befreit_lfd"
        Me.GridColumn65.Name = "befreit_lfd"
        '
        'GridColumn66
        '
        Me.GridColumn66.DataPropertyName = "Indikation"
        Me.GridColumn66.HeaderText = "Indikation"
        Me.GridColumn66.Name = "Indikation"
        '
        'GridColumn67
        '
        Me.GridColumn67.DataPropertyName = "DiagSchl"
        Me.GridColumn67.HeaderText = "DiagSchl"
        Me.GridColumn67.Name = "DiagSchl"
        '
        'GridColumn68
        '
        Me.GridColumn68.DataPropertyName = "Geschlecht"
        Me.GridColumn68.HeaderText = "Geschlecht"
        Me.GridColumn68.Name = "Geschlecht"
        '
        'GridColumn69
        '
        Me.GridColumn69.DataPropertyName = "Anschreiben"
        Me.GridColumn69.HeaderText = "Anschreiben"
        Me.GridColumn69.Name = "Anschreiben"
        '
        'GridColumn70
        '
        Me.GridColumn70.DataPropertyName = "Anschreiben_2"
        Me.GridColumn70.HeaderText = "Anschreiben_2"
        Me.GridColumn70.Name = "Anschreiben_2"
        '
        'GridColumn71
        '
        Me.GridColumn71.DataPropertyName = "Telefon_2"
        Me.GridColumn71.HeaderText = "Telefon_2"
        Me.GridColumn71.Name = "Telefon_2"
        '
        'GridColumn72
        '
        Me.GridColumn72.DataPropertyName = "Handy_2"
        Me.GridColumn72.HeaderText = "Handy_2"
        Me.GridColumn72.Name = "Handy_2"
        '
        'GridColumn73
        '
        Me.GridColumn73.DataPropertyName = "EMail"
        Me.GridColumn73.HeaderText = "EMail"
        Me.GridColumn73.Name = "EMail"
        '
        'GridColumn74
        '
        Me.GridColumn74.DataPropertyName = "EMail_2"
        Me.GridColumn74.HeaderText = "EMail_2"
        Me.GridColumn74.Name = "EMail_2"
        '
        'GridColumn75
        '
        Me.GridColumn75.DataPropertyName = "Privatpatient"
        Me.GridColumn75.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn75.HeaderText = "Privatpatient"
        Me.GridColumn75.Name = "Privatpatient"
        '
        'GridColumn76
        '
        Me.GridColumn76.DataPropertyName = "Satz_Nr"
        Me.GridColumn76.HeaderText = "Nr."
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.ResizeMode = DevComponents.DotNetBar.SuperGrid.ColumnResizeMode.Disabled
        Me.GridColumn76.Width = 50
        '
        'GridColumn77
        '
        Me.GridColumn77.DataPropertyName = "Nachname"
        Me.GridColumn77.HeaderText = "Name"
        Me.GridColumn77.Name = "GridColumn77"
        '
        'GridColumn78
        '
        Me.GridColumn78.DataPropertyName = "Vorname"
        Me.GridColumn78.HeaderText = "Vorname"
        Me.GridColumn78.Name = "GridColumn78"
        '
        'GridColumn79
        '
        Me.GridColumn79.DataPropertyName = "geboren"
        Me.GridColumn79.HeaderText = "Geb.Datum"
        Me.GridColumn79.Name = "GridColumn79"
        '
        'GridColumn122
        '
        Me.GridColumn122.DataPropertyName = "Satz_Nr"
        Me.GridColumn122.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn122.HeaderText = "Satz_Nr"
        Me.GridColumn122.Name = "Satz_Nr"
        Me.GridColumn122.ReadOnly = True
        '
        'GridColumn123
        '
        Me.GridColumn123.DataPropertyName = "Anrede"
        Me.GridColumn123.HeaderText = "Anrede"
        Me.GridColumn123.Name = "Anrede"
        '
        'GridColumn124
        '
        Me.GridColumn124.DataPropertyName = "Nachname"
        Me.GridColumn124.HeaderText = "Nachname"
        Me.GridColumn124.Name = "Nachname"
        '
        'GridColumn125
        '
        Me.GridColumn125.DataPropertyName = "Vorname"
        Me.GridColumn125.HeaderText = "Vorname"
        Me.GridColumn125.Name = "Vorname"
        '
        'GridColumn126
        '
        Me.GridColumn126.DataPropertyName = "geboren"
        Me.GridColumn126.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn126.HeaderText = "geboren"
        Me.GridColumn126.Name = "geboren"
        '
        'GridColumn127
        '
        Me.GridColumn127.DataPropertyName = "Strasse"
        Me.GridColumn127.HeaderText = "Strasse"
        Me.GridColumn127.Name = "Strasse"
        '
        'GridColumn128
        '
        Me.GridColumn128.DataPropertyName = "PLZ"
        Me.GridColumn128.HeaderText = "PLZ"
        Me.GridColumn128.Name = "PLZ"
        '
        'GridColumn129
        '
        Me.GridColumn129.DataPropertyName = "Ort"
        Me.GridColumn129.HeaderText = "Ort"
        Me.GridColumn129.Name = "Ort"
        '
        'GridColumn130
        '
        Me.GridColumn130.DataPropertyName = "Telefon"
        Me.GridColumn130.HeaderText = "Telefon"
        Me.GridColumn130.Name = "Telefon"
        '
        'GridColumn131
        '
        Me.GridColumn131.DataPropertyName = "Handy"
        Me.GridColumn131.HeaderText = "Handy"
        Me.GridColumn131.Name = "Handy"
        '
        'GridColumn132
        '
        Me.GridColumn132.DataPropertyName = "Status"
        Me.GridColumn132.HeaderText = "Status"
        Me.GridColumn132.Name = "Status"
        '
        'GridColumn133
        '
        Me.GridColumn133.DataPropertyName = "Frei"
        Me.GridColumn133.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn133.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn133.HeaderText = "Frei"
        Me.GridColumn133.Name = "Frei"
        '
        'GridColumn134
        '
        Me.GridColumn134.DataPropertyName = "Kasse"
        Me.GridColumn134.HeaderText = "Kasse"
        Me.GridColumn134.Name = "Kasse"
        '
        'GridColumn135
        '
        Me.GridColumn135.DataPropertyName = "Bemerkung"
        Me.GridColumn135.HeaderText = "Bemerkung"
        Me.GridColumn135.Name = "Bemerkung"
        '
        'GridColumn136
        '
        Me.GridColumn136.DataPropertyName = "Mitgliedsnr"
        Me.GridColumn136.HeaderText = "Mitgliedsnr"
        Me.GridColumn136.Name = "Mitgliedsnr"
        '
        'GridColumn137
        '
        Me.GridColumn137.DataPropertyName = "Therapeut"
        Me.GridColumn137.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn137.HeaderText = "Therapeut"
        Me.GridColumn137.Name = "Therapeut"
        '
        'GridColumn138
        '
        Me.GridColumn138.DataPropertyName = "Rg_Empf"
        Me.GridColumn138.DefaultNewRowCellValue = CType(False, Object)
        Me.GridColumn138.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn138.HeaderText = "Rg_Empf"
        Me.GridColumn138.Name = "Rg_Empf"
        '
        'GridColumn139
        '
        Me.GridColumn139.DataPropertyName = "Anrede_2"
        Me.GridColumn139.HeaderText = "Anrede_2"
        Me.GridColumn139.Name = "Anrede_2"
        '
        'GridColumn140
        '
        Me.GridColumn140.DataPropertyName = "Nachname_2"
        Me.GridColumn140.HeaderText = "Nachname_2"
        Me.GridColumn140.Name = "Nachname_2"
        '
        'GridColumn141
        '
        Me.GridColumn141.DataPropertyName = "Vorname_2"
        Me.GridColumn141.HeaderText = "Vorname_2"
        Me.GridColumn141.Name = "Vorname_2"
        '
        'GridColumn142
        '
        Me.GridColumn142.DataPropertyName = "Strasse_2"
        Me.GridColumn142.HeaderText = "Strasse_2"
        Me.GridColumn142.Name = "Strasse_2"
        '
        'GridColumn143
        '
        Me.GridColumn143.DataPropertyName = "PLZ_2"
        Me.GridColumn143.HeaderText = "PLZ_2"
        Me.GridColumn143.Name = "PLZ_2"
        '
        'GridColumn144
        '
        Me.GridColumn144.DataPropertyName = "Ort_2"
        Me.GridColumn144.HeaderText = "Ort_2"
        Me.GridColumn144.Name = "Ort_2"
        '
        'GridColumn145
        '
        Me.GridColumn145.DataPropertyName = "Angehoer"
        Me.GridColumn145.HeaderText = "Angehoer"
        Me.GridColumn145.Name = "Angehoer"
        '
        'GridColumn146
        '
        Me.GridColumn146.DataPropertyName = "Ost_West"
        Me.GridColumn146.HeaderText = "Ost_West"
        Me.GridColumn146.Name = "Ost_West"
        '
        'GridColumn147
        '
        Me.GridColumn147.DataPropertyName = "IKKostentr"
        Me.GridColumn147.HeaderText = "IKKostentr"
        Me.GridColumn147.Name = "IKKostentr"
        '
        'GridColumn148
        '
        Me.GridColumn148.DataPropertyName = "befreit_ab"
        Me.GridColumn148.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn148.HeaderText = "befreit_ab"
        Me.GridColumn148.Name = "befreit_ab"
        '
        'GridColumn149
        '
        Me.GridColumn149.DataPropertyName = "befreit_lfd"
        Me.GridColumn149.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn149.HeaderText = "befreit_lfd"
        Me.GridColumn149.Name = "befreit_lfd"
        '
        'GridColumn150
        '
        Me.GridColumn150.DataPropertyName = "Indikation"
        Me.GridColumn150.HeaderText = "Indikation"
        Me.GridColumn150.Name = "Indikation"
        '
        'GridColumn151
        '
        Me.GridColumn151.DataPropertyName = "DiagSchl"
        Me.GridColumn151.HeaderText = "DiagSchl"
        Me.GridColumn151.Name = "DiagSchl"
        '
        'GridColumn152
        '
        Me.GridColumn152.DataPropertyName = "Geschlecht"
        Me.GridColumn152.HeaderText = "Geschlecht"
        Me.GridColumn152.Name = "Geschlecht"
        '
        'GridColumn153
        '
        Me.GridColumn153.DataPropertyName = "Anschreiben"
        Me.GridColumn153.HeaderText = "Anschreiben"
        Me.GridColumn153.Name = "Anschreiben"
        '
        'GridColumn154
        '
        Me.GridColumn154.DataPropertyName = "Anschreiben_2"
        Me.GridColumn154.HeaderText = "Anschreiben_2"
        Me.GridColumn154.Name = "Anschreiben_2"
        '
        'GridColumn155
        '
        Me.GridColumn155.DataPropertyName = "Telefon_2"
        Me.GridColumn155.HeaderText = "Telefon_2"
        Me.GridColumn155.Name = "Telefon_2"
        '
        'GridColumn156
        '
        Me.GridColumn156.DataPropertyName = "Handy_2"
        Me.GridColumn156.HeaderText = "Handy_2"
        Me.GridColumn156.Name = "Handy_2"
        '
        'GridColumn157
        '
        Me.GridColumn157.DataPropertyName = "EMail"
        Me.GridColumn157.HeaderText = "EMail"
        Me.GridColumn157.Name = "EMail"
        '
        'GridColumn158
        '
        Me.GridColumn158.DataPropertyName = "EMail_2"
        Me.GridColumn158.HeaderText = "EMail_2"
        Me.GridColumn158.Name = "EMail_2"
        '
        'GridColumn159
        '
        Me.GridColumn159.DataPropertyName = "Privatpatient"
        Me.GridColumn159.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl)
        Me.GridColumn159.HeaderText = "Privatpatient"
        Me.GridColumn159.Name = "Privatpatient"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.DataBindings.Add(New System.Windows.Forms.Binding("SplitterDistance", My.MySettings.Default, "SpliterPKartei", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CollapsibleSplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'CollapsibleSplitContainer1.Panel1
        '
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.Label2)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.AdvTreeBehandlungen)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.AdvTreeVerordnungen)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelTelefon)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelMail)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelHandy)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelPLZOrt)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelStrasse)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelGebDatum)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.LabelName)
        Me.CollapsibleSplitContainer1.Panel1.Controls.Add(Me.PKarteiBindingNavigator)
        '
        'CollapsibleSplitContainer1.Panel2
        '
        Me.CollapsibleSplitContainer1.Panel2.Controls.Add(Me.SuperGridControl1)
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(1488, 614)
        Me.CollapsibleSplitContainer1.SplitterDistance = My.MySettings.Default.SpliterPKartei
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 74
        '
        'AdvTreeBehandlungen
        '
        Me.AdvTreeBehandlungen.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTreeBehandlungen.AllowDrop = True
        Me.AdvTreeBehandlungen.BackColor = System.Drawing.SystemColors.Window
        Me.AdvTreeBehandlungen.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTreeBehandlungen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTreeBehandlungen.Columns.Add(Me.Datum)
        Me.AdvTreeBehandlungen.Columns.Add(Me.Therapeut)
        Me.AdvTreeBehandlungen.Columns.Add(Me.VerordnungNr)
        Me.AdvTreeBehandlungen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.AdvTreeBehandlungen.Location = New System.Drawing.Point(393, 182)
        Me.AdvTreeBehandlungen.Name = "AdvTreeBehandlungen"
        Me.AdvTreeBehandlungen.Nodes.AddRange(New DevComponents.AdvTree.Node() {Me.Node2})
        Me.AdvTreeBehandlungen.NodesConnector = Me.NodeConnector2
        Me.AdvTreeBehandlungen.NodeStyle = Me.ElementStyle2
        Me.AdvTreeBehandlungen.PathSeparator = ";"
        Me.AdvTreeBehandlungen.Size = New System.Drawing.Size(497, 125)
        Me.AdvTreeBehandlungen.Styles.Add(Me.ElementStyle2)
        Me.AdvTreeBehandlungen.TabIndex = 24
        Me.AdvTreeBehandlungen.Text = "AdvTree2"
        '
        'Datum
        '
        Me.Datum.Name = "Datum"
        Me.Datum.Text = "Datum"
        Me.Datum.Width.Absolute = 150
        '
        'Therapeut
        '
        Me.Therapeut.Name = "Therapeut"
        Me.Therapeut.StretchToFill = True
        Me.Therapeut.Text = "Therapeut"
        Me.Therapeut.Width.Absolute = 150
        '
        'VerordnungNr
        '
        Me.VerordnungNr.Name = "VerordnungNr"
        Me.VerordnungNr.Text = "Verordnung Nr."
        Me.VerordnungNr.Width.Absolute = 150
        '
        'Node2
        '
        Me.Node2.Expanded = True
        Me.Node2.Name = "Node2"
        Me.Node2.Text = "Node2"
        '
        'NodeConnector2
        '
        Me.NodeConnector2.LineColor = System.Drawing.SystemColors.ControlText
        '
        'ElementStyle2
        '
        Me.ElementStyle2.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle2.Name = "ElementStyle2"
        Me.ElementStyle2.TextColor = System.Drawing.SystemColors.ControlText
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(389, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Aktive Verordnungen:"
        '
        'AdvTreeVerordnungen
        '
        Me.AdvTreeVerordnungen.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTreeVerordnungen.AllowDrop = True
        Me.AdvTreeVerordnungen.BackColor = System.Drawing.SystemColors.Window
        Me.AdvTreeVerordnungen.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTreeVerordnungen.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader11)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader4)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader5)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader6)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader7)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader8)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader9)
        Me.AdvTreeVerordnungen.Columns.Add(Me.ColumnHeader10)
        Me.AdvTreeVerordnungen.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.AdvTreeVerordnungen.Location = New System.Drawing.Point(393, 62)
        Me.AdvTreeVerordnungen.Name = "AdvTreeVerordnungen"
        Me.AdvTreeVerordnungen.Nodes.AddRange(New DevComponents.AdvTree.Node() {Me.Node1})
        Me.AdvTreeVerordnungen.NodesConnector = Me.NodeConnector1
        Me.AdvTreeVerordnungen.NodeStyle = Me.ElementStyle1
        Me.AdvTreeVerordnungen.PathSeparator = ";"
        Me.AdvTreeVerordnungen.Size = New System.Drawing.Size(874, 90)
        Me.AdvTreeVerordnungen.Styles.Add(Me.ElementStyle1)
        Me.AdvTreeVerordnungen.TabIndex = 22
        Me.AdvTreeVerordnungen.Text = "AdvTree1"
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Name = "ColumnHeader11"
        Me.ColumnHeader11.Text = "Typ"
        Me.ColumnHeader11.Width.Absolute = 60
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Name = "ColumnHeader4"
        Me.ColumnHeader4.Text = "Nr."
        Me.ColumnHeader4.Width.Absolute = 60
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.EditorType = CType(4, DevComponents.AdvTree.eCellEditorType)
        Me.ColumnHeader5.Name = "ColumnHeader5"
        Me.ColumnHeader5.Text = "Datum"
        Me.ColumnHeader5.Width.Absolute = 80
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Name = "ColumnHeader6"
        Me.ColumnHeader6.Text = "Indik.Schl."
        Me.ColumnHeader6.Width.Absolute = 60
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Name = "ColumnHeader7"
        Me.ColumnHeader7.Text = "ICD"
        Me.ColumnHeader7.Width.Absolute = 60
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Name = "ColumnHeader8"
        Me.ColumnHeader8.Text = "Diagnose"
        Me.ColumnHeader8.Width.Absolute = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Name = "ColumnHeader9"
        Me.ColumnHeader9.StretchToFill = True
        Me.ColumnHeader9.Text = "Befund"
        Me.ColumnHeader9.Width.Absolute = 200
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.EditorType = CType(4, DevComponents.AdvTree.eCellEditorType)
        Me.ColumnHeader10.Name = "ColumnHeader10"
        Me.ColumnHeader10.Text = "Behandl.Beg."
        Me.ColumnHeader10.Width.Absolute = 80
        '
        'Node1
        '
        Me.Node1.Expanded = True
        Me.Node1.Name = "Node1"
        Me.Node1.Text = "Node1"
        '
        'NodeConnector1
        '
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        '
        'ElementStyle1
        '
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.ControlText
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.help
        Me.PictureBox1.Location = New System.Drawing.Point(589, 43)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 11)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SuperTooltipHilfe.SetSuperTooltip(Me.PictureBox1, New DevComponents.DotNetBar.SuperTooltipInfo("Aktive Verordnungen", "", resources.GetString("PictureBox1.SuperTooltip"), My.Resources.Resources.hmv181, Nothing, CType(14, DevComponents.DotNetBar.eTooltipColor)))
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'LabelTelefon
        '
        Me.LabelTelefon.AutoSize = True
        Me.LabelTelefon.Location = New System.Drawing.Point(16, 149)
        Me.LabelTelefon.Name = "LabelTelefon"
        Me.LabelTelefon.Size = New System.Drawing.Size(43, 13)
        Me.LabelTelefon.TabIndex = 20
        Me.LabelTelefon.Text = "Telefon"
        '
        'LabelMail
        '
        Me.LabelMail.AutoSize = True
        Me.LabelMail.Location = New System.Drawing.Point(16, 168)
        Me.LabelMail.Name = "LabelMail"
        Me.LabelMail.Size = New System.Drawing.Size(26, 13)
        Me.LabelMail.TabIndex = 19
        Me.LabelMail.Text = "Mail"
        '
        'LabelHandy
        '
        Me.LabelHandy.AutoSize = True
        Me.LabelHandy.Location = New System.Drawing.Point(16, 187)
        Me.LabelHandy.Name = "LabelHandy"
        Me.LabelHandy.Size = New System.Drawing.Size(38, 13)
        Me.LabelHandy.TabIndex = 18
        Me.LabelHandy.Text = "Handy"
        '
        'LabelPLZOrt
        '
        Me.LabelPLZOrt.AutoSize = True
        Me.LabelPLZOrt.Location = New System.Drawing.Point(16, 130)
        Me.LabelPLZOrt.Name = "LabelPLZOrt"
        Me.LabelPLZOrt.Size = New System.Drawing.Size(44, 13)
        Me.LabelPLZOrt.TabIndex = 15
        Me.LabelPLZOrt.Text = "PLZ Ort"
        '
        'LabelStrasse
        '
        Me.LabelStrasse.AutoSize = True
        Me.LabelStrasse.Location = New System.Drawing.Point(16, 111)
        Me.LabelStrasse.Name = "LabelStrasse"
        Me.LabelStrasse.Size = New System.Drawing.Size(42, 13)
        Me.LabelStrasse.TabIndex = 14
        Me.LabelStrasse.Text = "Strasse"
        '
        'LabelGebDatum
        '
        Me.LabelGebDatum.AutoSize = True
        Me.LabelGebDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGebDatum.Location = New System.Drawing.Point(12, 72)
        Me.LabelGebDatum.Name = "LabelGebDatum"
        Me.LabelGebDatum.Size = New System.Drawing.Size(164, 29)
        Me.LabelGebDatum.TabIndex = 13
        Me.LabelGebDatum.Text = "Geburtsdatum"
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName.Location = New System.Drawing.Point(12, 35)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(252, 37)
        Me.LabelName.TabIndex = 12
        Me.LabelName.Text = "Name, Vorname"
        '
        'PKarteiBindingNavigator
        '
        Me.PKarteiBindingNavigator.AddNewItem = Nothing
        Me.PKarteiBindingNavigator.BackColor = System.Drawing.SystemColors.Window
        Me.PKarteiBindingNavigator.BindingSource = Me.PKarteiBindingSource
        Me.PKarteiBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PKarteiBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PKarteiBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PKarteiBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.ToolStripButtonNeu, Me.PKarteiBindingNavigatorSaveItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButtonLoeschen, Me.ToolStripButtonReload, Me.ToolStripButtonGeheZu})
        Me.PKarteiBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PKarteiBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PKarteiBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PKarteiBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PKarteiBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PKarteiBindingNavigator.Name = "PKarteiBindingNavigator"
        Me.PKarteiBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PKarteiBindingNavigator.Size = New System.Drawing.Size(1488, 25)
        Me.PKarteiBindingNavigator.TabIndex = 0
        Me.PKarteiBindingNavigator.Text = "BindingNavigator1"
        '
        'PKarteiBindingSource
        '
        Me.PKarteiBindingSource.DataMember = "PKartei"
        Me.PKarteiBindingSource.DataSource = Me.DataSetPKartei
        '
        'DataSetPKartei
        '
        Me.DataSetPKartei.DataSetName = "DataSetPKartei"
        Me.DataSetPKartei.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.close47
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(152, 22)
        Me.BindingNavigatorDeleteItem.Text = "Löschen aus Datenbank"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.beginning1
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(56, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Erster"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.controls1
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
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.controls2
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(74, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Nächster"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.beginning2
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
        'ToolStripButtonNeu
        '
        Me.ToolStripButtonNeu.ForeColor = System.Drawing.Color.DodgerBlue
        Me.ToolStripButtonNeu.Image = My.Resources.Resources.addition2
        Me.ToolStripButtonNeu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonNeu.Name = "ToolStripButtonNeu"
        Me.ToolStripButtonNeu.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripButtonNeu.Text = "Neu Hinzufügen"
        '
        'PKarteiBindingNavigatorSaveItem
        '
        Me.PKarteiBindingNavigatorSaveItem.ForeColor = System.Drawing.Color.Green
        Me.PKarteiBindingNavigatorSaveItem.Image = My.Resources.Resources.done
        Me.PKarteiBindingNavigatorSaveItem.Name = "PKarteiBindingNavigatorSaveItem"
        Me.PKarteiBindingNavigatorSaveItem.Size = New System.Drawing.Size(112, 22)
        Me.PKarteiBindingNavigatorSaveItem.Text = "Daten speichern"
        '
        'ToolStripButtonLoeschen
        '
        Me.ToolStripButtonLoeschen.ForeColor = System.Drawing.Color.Red
        Me.ToolStripButtonLoeschen.Image = My.Resources.Resources.close47
        Me.ToolStripButtonLoeschen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLoeschen.Name = "ToolStripButtonLoeschen"
        Me.ToolStripButtonLoeschen.Size = New System.Drawing.Size(135, 22)
        Me.ToolStripButtonLoeschen.Text = "Löschen (markieren)"
        '
        'ToolStripButtonReload
        '
        Me.ToolStripButtonReload.Image = My.Resources.Resources.arrow_refresh
        Me.ToolStripButtonReload.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonReload.Name = "ToolStripButtonReload"
        Me.ToolStripButtonReload.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButtonReload.Text = "Aktualisieren"
        '
        'ToolStripButtonGeheZu
        '
        Me.ToolStripButtonGeheZu.Image = My.Resources.Resources.patienten
        Me.ToolStripButtonGeheZu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonGeheZu.Name = "ToolStripButtonGeheZu"
        Me.ToolStripButtonGeheZu.Size = New System.Drawing.Size(78, 22)
        Me.ToolStripButtonGeheZu.Text = "Gehe zu..."
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.AllowDrop = True
        Me.SuperGridControl1.BackColor = System.Drawing.Color.White
        Me.SuperGridControl1.ContextMenuStrip = Me.ContextMenuStripAnhaenge
        Me.SuperGridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.ForeColor = System.Drawing.Color.Black
        Me.SuperGridControl1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.SuperGridControl1.Location = New System.Drawing.Point(0, 0)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn202)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn203)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn204)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn209)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn205)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn206)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn207)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn208)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn210)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn211)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn212)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumnBLOBImage)
        Me.SuperGridControl1.PrimaryGrid.DataSource = Me.PKarteiBindingSource
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(1488, 256)
        Me.SuperGridControl1.TabIndex = 0
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn202
        '
        Me.GridColumn202.DataPropertyName = "IDX"
        Me.GridColumn202.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn202.HeaderText = "IDX"
        Me.GridColumn202.Name = "IDX"
        Me.GridColumn202.ReadOnly = True
        Me.GridColumn202.Visible = False
        '
        'GridColumn203
        '
        Me.GridColumn203.DataPropertyName = "IDX_Patient"
        Me.GridColumn203.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn203.HeaderText = "IDX_Patient"
        Me.GridColumn203.Name = "IDX_Patient"
        Me.GridColumn203.Visible = False
        '
        'GridColumn204
        '
        Me.GridColumn204.DataPropertyName = "Datum"
        Me.GridColumn204.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridDateTimeInputEditControl)
        Me.GridColumn204.HeaderText = "Datum"
        Me.GridColumn204.Name = "Datum"
        '
        'GridColumn209
        '
        Me.GridColumn209.DataPropertyName = "Reserve_2"
        Me.GridColumn209.HeaderText = "Kategorie"
        Me.GridColumn209.Name = "Reserve_2"
        '
        'GridColumn205
        '
        Me.GridColumn205.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.Fill
        Me.GridColumn205.DataPropertyName = "Inhalt"
        Me.GridColumn205.HeaderText = "Inhalt"
        Me.GridColumn205.Name = "Inhalt"
        '
        'GridColumn206
        '
        Me.GridColumn206.DataPropertyName = "Planung"
        Me.GridColumn206.HeaderText = "Planung"
        Me.GridColumn206.Name = "Planung"
        Me.GridColumn206.Visible = False
        '
        'GridColumn207
        '
        Me.GridColumn207.DataPropertyName = "HDZ"
        Me.GridColumn207.HeaderText = "HDZ"
        Me.GridColumn207.Name = "HDZ"
        '
        'GridColumn208
        '
        Me.GridColumn208.DataPropertyName = "Reserve_1"
        Me.GridColumn208.HeaderText = "BLOB"
        Me.GridColumn208.Name = "Reserve_1"
        Me.GridColumn208.Visible = False
        '
        'GridColumn210
        '
        Me.GridColumn210.DataPropertyName = "Reserve_3"
        Me.GridColumn210.HeaderText = "Anhang"
        Me.GridColumn210.Name = "Reserve_3"
        Me.GridColumn210.Visible = False
        '
        'GridColumn211
        '
        Me.GridColumn211.DataPropertyName = "Reserve_5"
        Me.GridColumn211.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn211.HeaderText = "Reserve_5"
        Me.GridColumn211.Name = "Reserve_5"
        Me.GridColumn211.Visible = False
        '
        'GridColumn212
        '
        Me.GridColumn212.DataPropertyName = "Reserve_6"
        Me.GridColumn212.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridIntegerInputEditControl)
        Me.GridColumn212.HeaderText = "Reserve_6"
        Me.GridColumn212.Name = "Reserve_6"
        Me.GridColumn212.Visible = False
        '
        'GridColumnBLOBImage
        '
        Me.GridColumnBLOBImage.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridImageEditControl)
        Me.GridColumnBLOBImage.HeaderText = "Anhang"
        Me.GridColumnBLOBImage.Name = "GridColumnBLOBImage"
        Me.GridColumnBLOBImage.Tag = "BLOBImage"
        '
        'PatientenBindingSource
        '
        Me.PatientenBindingSource.DataMember = "Patienten"
        Me.PatientenBindingSource.DataSource = Me.ERGO32_2014DataSet
        '
        'ERGO32_2014DataSet
        '
        Me.ERGO32_2014DataSet.DataSetName = "ERGO32_2014DataSet"
        Me.ERGO32_2014DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextbstBindingSource
        '
        Me.TextbstBindingSource.DataMember = "textbst"
        Me.TextbstBindingSource.DataSource = Me.DataSet3
        '
        'DataSet3
        '
        Me.DataSet3.DataSetName = "DataSet3"
        Me.DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PKarteiTableAdapter
        '
        Me.PKarteiTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.PKarteiTableAdapter = Me.PKarteiTableAdapter
        Me.TableAdapterManager.UpdateOrder = Minezo.DataSetPKarteiTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PatientenTableAdapter
        '
        Me.PatientenTableAdapter.ClearBeforeFill = True
        '
        'TextbstTableAdapter
        '
        Me.TextbstTableAdapter.ClearBeforeFill = True
        '
        'SuperTooltipHilfe
        '
        Me.SuperTooltipHilfe.DefaultTooltipSettings = New DevComponents.DotNetBar.SuperTooltipInfo("", "", "", Nothing, Nothing, CType(17, DevComponents.DotNetBar.eTooltipColor))
        Me.SuperTooltipHilfe.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        '
        'GridColumn8
        '
        Me.GridColumn8.CellStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.MiddleCenter
        Me.GridColumn8.DataPropertyName = "Reserve_2"
        Me.GridColumn8.EditorType = GetType(DevComponents.DotNetBar.SuperGrid.GridComboTreeEditControl)
        Me.GridColumn8.HeaderText = "Kategorie"
        Me.GridColumn8.Name = "Reserve_2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(389, 155)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(271, 24)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Geplante Behandlungstermine:"
        '
        'FormPKartei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1488, 636)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.DockSite2)
        Me.Controls.Add(Me.DockSitePatienten)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.DockSite3)
        Me.Controls.Add(Me.DockSite4)
        Me.Controls.Add(Me.DockSite5)
        Me.Controls.Add(Me.DockSite6)
        Me.Controls.Add(Me.DockSite7)
        Me.Controls.Add(Me.DockSite8)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPKartei"
        Me.Tag = "FormPKartei"
        Me.Text = "Patientenkartei"
        Me.ContextMenuStripAnhaenge.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.CollapsibleSplitContainer1.Panel1.ResumeLayout(False)
        Me.CollapsibleSplitContainer1.Panel1.PerformLayout()
        Me.CollapsibleSplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        CType(Me.AdvTreeBehandlungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvTreeVerordnungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PKarteiBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PKarteiBindingNavigator.ResumeLayout(False)
        Me.PKarteiBindingNavigator.PerformLayout()
        CType(Me.PKarteiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetPKartei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PatientenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ERGO32_2014DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextbstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
