Imports System.Drawing.Design
Imports System.Data.OleDb
Imports TXTextControl
Imports System.Threading.Thread
Imports System.Data.SqlClient
Imports System.Xml.XPath
Imports System.Xml.Xsl
Imports Zen.Barcode

Imports DevComponents.DotNetBar
Imports DevComponents.Schedule.Model
Imports DevComponents.Instrumentation

Imports VerordnugVorlagen

Imports DevComponents.DotNetBar.Keyboard
Imports DevComponents.Schedule
Imports DevComponents.Tree.Display


Partial Public Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "report"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()

        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()

        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()

        Me.ToolStripButtonErster = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonVorheriger = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()

        Me.ToolStripTextBoxCount = New System.Windows.Forms.ToolStripTextBox()

        Me.ToolStripLabelGesamt = New System.Windows.Forms.ToolStripLabel()

        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()

        Me.ToolStripButtonNaechster = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonLetzter = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()

        Me.ToolStripButtonNeueVerordnung1 = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonSpeichern1 = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonBearbeiten1 = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonBearbeitenAbbrechen1 = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonLoeschen1 = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonBedrucken = New System.Windows.Forms.ToolStripDropDownButton()

        Me.TaxierungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()

        Me.BarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()

        Me.TaxierungBarcodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()

        Me.ToolStripButtonReload = New System.Windows.Forms.ToolStripButton()

        Me.ToolStripButtonHMVCheck = New System.Windows.Forms.ToolStripButton()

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

        Me.SuperGridControlTermine = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()

        Me.IDX = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.Termin = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.Mittarbeiter = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.Status = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.Zuzahlung = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.Button = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.wahrgenommen = New DevComponents.DotNetBar.SuperGrid.GridColumn()

        Me.Label58 = New System.Windows.Forms.Label()

        Me.ComboBoxExEigentuemer = New DevComponents.DotNetBar.Controls.ComboBoxEx()

        Me.BenutzerBindingSource = New System.Windows.Forms.BindingSource(Me.components)

        Me.DataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)

        Me.DataSet1 = New Minezo.DataSet1()

        Me.Label33 = New System.Windows.Forms.Label()

        Me.TextBoxXFaktorH3 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.PictureBoxBarCode = New System.Windows.Forms.PictureBox()

        Me.CheckBoxselbstzahler = New System.Windows.Forms.CheckBox()

        Me.CheckBoxabgerechnet = New System.Windows.Forms.CheckBox()

        Me.CheckBoxFreigeben = New System.Windows.Forms.CheckBox()

        Me.LabelVerordnungNr = New System.Windows.Forms.Label()

        Me.ButtonArztberichtAnlegen = New DevComponents.DotNetBar.ButtonX()

        Me.LabelArztbericht = New System.Windows.Forms.Label()

        Me.TextBoxArztbericht = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.Label31 = New System.Windows.Forms.Label()

        Me.GroupPanelHeilmittel = New DevComponents.DotNetBar.Controls.GroupPanel()

        Me.PictureBoxHMDelete6 = New System.Windows.Forms.PictureBox()

        Me.TextBoxZuzahlg3 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxGPreis3 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxEPreis3 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxLeistung3 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxHeilmittelBeschreibung3 = New System.Windows.Forms.TextBox()

        Me.TextBoxHeilmittelMenge3 = New System.Windows.Forms.TextBox()

        Me.TextBoxHeilmittelAnzahlWoche3 = New System.Windows.Forms.TextBox()

        Me.TextBoxEPreis1 = New DevComponents.Editors.DoubleInput()

        Me.PictureBoxHMDelete5 = New System.Windows.Forms.PictureBox()

        Me.PictureBoxHMDelete4 = New System.Windows.Forms.PictureBox()

        Me.PictureBoxHMDelete3 = New System.Windows.Forms.PictureBox()

        Me.PictureBoxHMDelete2 = New System.Windows.Forms.PictureBox()

        Me.TextBoxZuzahlgVerwaltung = New DevComponents.Editors.DoubleInput()

        Me.TextBoxGPreisVerwaltung = New DevComponents.Editors.DoubleInput()

        Me.TextBoxEPreisVerwaltung = New DevComponents.Editors.DoubleInput()

        Me.TextBoxMengeVerwaltung = New System.Windows.Forms.TextBox()

        Me.TextBoxBeschrVerwaltung = New System.Windows.Forms.TextBox()

        Me.TextBoxLeistungVerwaltung = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.Label35 = New System.Windows.Forms.Label()

        Me.TextBoxZuzahlHausbesuch2 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxGPreisHausbesuch2 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxEPreisHausbesuch2 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxMengeHausbesuch2 = New System.Windows.Forms.TextBox()

        Me.TextBoxBeschrHausbesuch2 = New System.Windows.Forms.TextBox()

        Me.TextBoxLeistungHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxZuzahlHausbesuch = New DevComponents.Editors.DoubleInput()

        Me.TextBoxGPreisHausbesuch = New DevComponents.Editors.DoubleInput()

        Me.TextBoxEPreisHausbesuch = New DevComponents.Editors.DoubleInput()

        Me.TextBoxMengeHausbesuch = New System.Windows.Forms.TextBox()

        Me.TextBoxBeschrHausbesuch = New System.Windows.Forms.TextBox()

        Me.TextBoxLeistungHausbesuch = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.Label32 = New System.Windows.Forms.Label()

        Me.Label30 = New System.Windows.Forms.Label()

        Me.Label29 = New System.Windows.Forms.Label()

        Me.Label28 = New System.Windows.Forms.Label()

        Me.TextBoxZuzahlg2 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxGPreis2 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxEPreis2 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxZuzahlg1 = New DevComponents.Editors.DoubleInput()

        Me.TextBoxGPreis1 = New DevComponents.Editors.DoubleInput()

        Me.Label27 = New System.Windows.Forms.Label()

        Me.Label26 = New System.Windows.Forms.Label()

        Me.Label25 = New System.Windows.Forms.Label()

        Me.TextBoxLeistung2 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxLeistung1 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxHeilmittelBeschreibung2 = New System.Windows.Forms.TextBox()

        Me.TextBoxHeilmittelMenge2 = New System.Windows.Forms.TextBox()

        Me.TextBoxHeilmittelAnzahlWoche2 = New System.Windows.Forms.TextBox()

        Me.TextBoxHeilmittelBeschreibung1 = New System.Windows.Forms.TextBox()

        Me.Label7 = New System.Windows.Forms.Label()

        Me.Label11 = New System.Windows.Forms.Label()

        Me.TextBoxHeilmittelMenge1 = New System.Windows.Forms.TextBox()

        Me.Label13 = New System.Windows.Forms.Label()

        Me.TextBoxHeilmittelAnzahlWoche1 = New System.Windows.Forms.TextBox()

        Me.GroupPanelDiagnose = New DevComponents.DotNetBar.Controls.GroupPanel()

        Me.Label44 = New System.Windows.Forms.Label()

        Me.Label14 = New System.Windows.Forms.Label()

        Me.TextBoxIndikationsschluessel = New System.Windows.Forms.TextBox()

        Me.Label15 = New System.Windows.Forms.Label()

        Me.TextBoxICD10 = New System.Windows.Forms.TextBox()

        Me.Label16 = New System.Windows.Forms.Label()

        Me.TextBoxDiagnose = New System.Windows.Forms.TextBox()

        Me.Label20 = New System.Windows.Forms.Label()

        Me.TextBoxBefund = New System.Windows.Forms.TextBox()

        Me.Label39 = New System.Windows.Forms.Label()

        Me.Label56 = New System.Windows.Forms.Label()

        Me.TextBoxXfaktorHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.Label55 = New System.Windows.Forms.Label()

        Me.Label54 = New System.Windows.Forms.Label()

        Me.Label53 = New System.Windows.Forms.Label()

        Me.Label52 = New System.Windows.Forms.Label()

        Me.Label51 = New System.Windows.Forms.Label()

        Me.Label50 = New System.Windows.Forms.Label()

        Me.Label49 = New System.Windows.Forms.Label()

        Me.Label48 = New System.Windows.Forms.Label()

        Me.Label47 = New System.Windows.Forms.Label()

        Me.Label46 = New System.Windows.Forms.Label()

        Me.Label45 = New System.Windows.Forms.Label()

        Me.Label43 = New System.Windows.Forms.Label()

        Me.Label42 = New System.Windows.Forms.Label()

        Me.Label41 = New System.Windows.Forms.Label()

        Me.Label40 = New System.Windows.Forms.Label()

        Me.TextBoxXBelegnummer = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXRechnungsnummer = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXHausbesuch1 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxGesZuzahlg = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXGesBrutto = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxHeilmittelPos1 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxHeilmittelPos2 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXWegegeld = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxFaktorH1 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxFaktorH2 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXFaktorWegegeld = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXKm = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxHeilmittelPos3 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXFaktorHausbesuch1 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXHausbesuch2 = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxXIKLeistungserbringer = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.GroupPanelVerordnung = New DevComponents.DotNetBar.Controls.GroupPanel()

        Me.TextBoxBehandlungsbegin = New DevComponents.Editors.DateTimeAdv.DateTimeInput()

        Me.Label37 = New System.Windows.Forms.Label()

        Me.TextBoxFahrtkostenMenge = New System.Windows.Forms.TextBox()

        Me.Label38 = New System.Windows.Forms.Label()

        Me.TextBoxFahrtkostenSchluessel = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.TextBoxEntfernung = New System.Windows.Forms.TextBox()

        Me.Label34 = New System.Windows.Forms.Label()

        Me.CheckBoxArztbericht = New System.Windows.Forms.CheckBox()

        Me.Label17 = New System.Windows.Forms.Label()

        Me.CheckBoxHausbesuch = New System.Windows.Forms.CheckBox()

        Me.ComboBoxErstFolgeVerordnung = New System.Windows.Forms.ComboBox()

        Me.CheckBoxGruppentherapie = New System.Windows.Forms.CheckBox()

        Me.ArztberichtLabel = New System.Windows.Forms.Label()

        Me.Label19 = New System.Windows.Forms.Label()

        Me.Label2 = New System.Windows.Forms.Label()

        Me.CheckBoxAusserhalbRegelfall = New System.Windows.Forms.CheckBox()

        Me.GroupBoxPatientArzt = New DevComponents.DotNetBar.Controls.GroupPanel()

        Me.TextBoxRezeptDatum = New DevComponents.Editors.DateTimeAdv.DateTimeInput()

        Me.CheckBoxBVG = New System.Windows.Forms.CheckBox()

        Me.CheckBoxUnfall = New System.Windows.Forms.CheckBox()

        Me.CheckBoxGebPflichtig = New System.Windows.Forms.CheckBox()

        Me.CheckBoxGebFrei = New System.Windows.Forms.CheckBox()

        Me.Label24 = New System.Windows.Forms.Label()

        Me.Label23 = New System.Windows.Forms.Label()

        Me.Label21 = New System.Windows.Forms.Label()

        Me.Label18 = New System.Windows.Forms.Label()

        Me.TextBoxPatientVorname = New System.Windows.Forms.TextBox()

        Me.TextBox_Kasse = New System.Windows.Forms.TextBox()

        Me.TextBox_Status = New System.Windows.Forms.TextBox()

        Me.Label1 = New System.Windows.Forms.Label()

        Me.Label6 = New System.Windows.Forms.Label()

        Me.Label5 = New System.Windows.Forms.Label()

        Me.Label9 = New System.Windows.Forms.Label()

        Me.TextBox_VersNr = New System.Windows.Forms.TextBox()

        Me.TextBoxKasseIK = New System.Windows.Forms.TextBox()

        Me.Label10 = New System.Windows.Forms.Label()

        Me.TextBox_ArztName = New System.Windows.Forms.TextBox()

        Me.Label4 = New System.Windows.Forms.Label()

        Me.Label8 = New System.Windows.Forms.Label()

        Me.Label22 = New System.Windows.Forms.Label()

        Me.TextBox_GebDatum = New System.Windows.Forms.TextBox()

        Me.TextBoxXPatientName = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.Label12 = New System.Windows.Forms.Label()

        Me.TextBox_ArztNr = New DevComponents.DotNetBar.Controls.TextBoxX()

        Me.Label36 = New System.Windows.Forms.Label()

        Me.Label3 = New System.Windows.Forms.Label()

        Me.SuperValidatorCheckPatient = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator1 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter1 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.RequiredFieldValidator2 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator5 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator6 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator3 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.SuperValidatorCheckArzt = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator4 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter2 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.SuperValidatorCheckHMMenge1 = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator7 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter3 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.SuperValidatorCheckHMMenge2 = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator16 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter4 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.SuperValidatorSave = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator21 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator14 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator10 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator11 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator12 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator13 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator22 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator19 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator15 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider5 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter5 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.RequiredFieldValidator20 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.RequiredFieldValidator18 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.SuperValidatorCheckMengeHausbesuch = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator9 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider6 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter6 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.SuperValidatorVerwAufwand = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.ErrorProvider7 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter7 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.SuperValidatorCheckMengeHausbesuch2 = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator8 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider8 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter8 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.TextbstTableAdapter1 = New TX_Text_Control_Words_Express.DataSet1TableAdapters.textbstTableAdapter()

        Me.SuperValidatorCheckHMMenge3 = New DevComponents.DotNetBar.Validator.SuperValidator()

        Me.RequiredFieldValidator17 = New DevComponents.DotNetBar.Validator.RequiredFieldValidator("Your error message here.")

        Me.ErrorProvider9 = New System.Windows.Forms.ErrorProvider(Me.components)

        Me.Highlighter9 = New DevComponents.DotNetBar.Validator.Highlighter()

        Me.BenutzerTableAdapter = New Minezo.DataSet1TableAdapters.BenutzerTableAdapter()


        DirectCast(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()


        Me.CollapsibleSplitContainer1.Panel1.SuspendLayout()


        Me.CollapsibleSplitContainer1.Panel2.SuspendLayout()


        Me.CollapsibleSplitContainer1.SuspendLayout()


        Me.ToolStrip1.SuspendLayout()

        CType(Me.BenutzerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.DataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.PictureBoxBarCode, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.GroupPanelHeilmittel.SuspendLayout()

        CType(Me.PictureBoxHMDelete6, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxZuzahlg3, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxGPreis3, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxEPreis3, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxEPreis1, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.PictureBoxHMDelete5, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.PictureBoxHMDelete4, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.PictureBoxHMDelete3, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.PictureBoxHMDelete2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxZuzahlgVerwaltung, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxGPreisVerwaltung, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxEPreisVerwaltung, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxZuzahlHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxGPreisHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxEPreisHausbesuch2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxZuzahlHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxGPreisHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxEPreisHausbesuch, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxZuzahlg2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxGPreis2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxEPreis2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxZuzahlg1, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.TextBoxGPreis1, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.GroupPanelDiagnose.SuspendLayout()

        Me.GroupPanelVerordnung.SuspendLayout()

        CType(Me.TextBoxBehandlungsbegin, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.GroupBoxPatientArzt.SuspendLayout()

        CType(Me.TextBoxRezeptDatum, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider5, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider6, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider7, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider8, System.ComponentModel.ISupportInitialize).BeginInit()

        CType(Me.ErrorProvider9, System.ComponentModel.ISupportInitialize).BeginInit()

        Me.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
    End Sub
#End Region

End Class
