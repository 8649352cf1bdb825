<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEGKInkonsistent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEGKInkonsistent))
        Me.TextBoxMitglNr = New System.Windows.Forms.TextBox()
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.TextBoxVorname = New System.Windows.Forms.TextBox()
        Me.TextBoxGebDatum = New System.Windows.Forms.TextBox()
        Me.TextBoxPLZ = New System.Windows.Forms.TextBox()
        Me.TextBoxOrt = New System.Windows.Forms.TextBox()
        Me.TextBoxStrasse = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxKasse = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxIKK = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxStatus = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxZuzahlStatus = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxVerschutzBeg = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxGültig = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBoxGültig_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVerschutzBeg_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxZuzahlStatus_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxStatus_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxIKK_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxKasse_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxStrasse_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxOrt_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxPLZ_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxGebDatum_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxVorname_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxName_2 = New System.Windows.Forms.TextBox()
        Me.TextBoxMitglNr_2 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBeenden = New System.Windows.Forms.ToolStripButton()
        Me.ButtonName = New System.Windows.Forms.Button()
        Me.ButtonVorname = New System.Windows.Forms.Button()
        Me.ButtonGebDatum = New System.Windows.Forms.Button()
        Me.ButtonPLZOrt = New System.Windows.Forms.Button()
        Me.ButtonStrasse = New System.Windows.Forms.Button()
        Me.ButtonKasse = New System.Windows.Forms.Button()
        Me.ButtonIKK = New System.Windows.Forms.Button()
        Me.ButtonStatus = New System.Windows.Forms.Button()
        Me.ButtonZuzahlStatus = New System.Windows.Forms.Button()
        Me.ButtonVerschutzBegin = New System.Windows.Forms.Button()
        Me.ButtonGueltig = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxMitglNr
        '
        Me.TextBoxMitglNr.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxMitglNr.Location = New System.Drawing.Point(170, 195)
        Me.TextBoxMitglNr.Name = "TextBoxMitglNr"
        Me.TextBoxMitglNr.ReadOnly = True
        Me.TextBoxMitglNr.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxMitglNr.TabIndex = 0
        '
        'TextBoxName
        '
        Me.TextBoxName.Location = New System.Drawing.Point(170, 221)
        Me.TextBoxName.Name = "TextBoxName"
        Me.TextBoxName.ReadOnly = True
        Me.TextBoxName.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxName.TabIndex = 1
        '
        'TextBoxVorname
        '
        Me.TextBoxVorname.Location = New System.Drawing.Point(170, 247)
        Me.TextBoxVorname.Name = "TextBoxVorname"
        Me.TextBoxVorname.ReadOnly = True
        Me.TextBoxVorname.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxVorname.TabIndex = 2
        '
        'TextBoxGebDatum
        '
        Me.TextBoxGebDatum.Location = New System.Drawing.Point(170, 273)
        Me.TextBoxGebDatum.Name = "TextBoxGebDatum"
        Me.TextBoxGebDatum.ReadOnly = True
        Me.TextBoxGebDatum.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxGebDatum.TabIndex = 3
        '
        'TextBoxPLZ
        '
        Me.TextBoxPLZ.Location = New System.Drawing.Point(170, 299)
        Me.TextBoxPLZ.Name = "TextBoxPLZ"
        Me.TextBoxPLZ.ReadOnly = True
        Me.TextBoxPLZ.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxPLZ.TabIndex = 4
        '
        'TextBoxOrt
        '
        Me.TextBoxOrt.Location = New System.Drawing.Point(245, 299)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.ReadOnly = True
        Me.TextBoxOrt.Size = New System.Drawing.Size(118, 20)
        Me.TextBoxOrt.TabIndex = 5
        '
        'TextBoxStrasse
        '
        Me.TextBoxStrasse.Location = New System.Drawing.Point(170, 325)
        Me.TextBoxStrasse.Name = "TextBoxStrasse"
        Me.TextBoxStrasse.ReadOnly = True
        Me.TextBoxStrasse.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxStrasse.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Mittgliedsnummer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Vorname"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 276)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Geburtsdatum"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 302)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "PLZ / Ort"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Strasse"
        '
        'TextBoxKasse
        '
        Me.TextBoxKasse.Location = New System.Drawing.Point(170, 351)
        Me.TextBoxKasse.Name = "TextBoxKasse"
        Me.TextBoxKasse.ReadOnly = True
        Me.TextBoxKasse.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxKasse.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 354)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Kasse"
        '
        'TextBoxIKK
        '
        Me.TextBoxIKK.Location = New System.Drawing.Point(170, 377)
        Me.TextBoxIKK.Name = "TextBoxIKK"
        Me.TextBoxIKK.ReadOnly = True
        Me.TextBoxIKK.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxIKK.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 380)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "IK Kostenträger"
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Location = New System.Drawing.Point(170, 403)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.ReadOnly = True
        Me.TextBoxStatus.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxStatus.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 406)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Status"
        '
        'TextBoxZuzahlStatus
        '
        Me.TextBoxZuzahlStatus.Location = New System.Drawing.Point(170, 429)
        Me.TextBoxZuzahlStatus.Name = "TextBoxZuzahlStatus"
        Me.TextBoxZuzahlStatus.ReadOnly = True
        Me.TextBoxZuzahlStatus.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxZuzahlStatus.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(19, 432)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Zuzahlungsstatus"
        '
        'TextBoxVerschutzBeg
        '
        Me.TextBoxVerschutzBeg.Location = New System.Drawing.Point(170, 455)
        Me.TextBoxVerschutzBeg.Name = "TextBoxVerschutzBeg"
        Me.TextBoxVerschutzBeg.ReadOnly = True
        Me.TextBoxVerschutzBeg.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxVerschutzBeg.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 458)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(141, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Versicherungsschutz Beginn"
        '
        'TextBoxGültig
        '
        Me.TextBoxGültig.Location = New System.Drawing.Point(170, 481)
        Me.TextBoxGültig.Name = "TextBoxGültig"
        Me.TextBoxGültig.ReadOnly = True
        Me.TextBoxGültig.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxGültig.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(19, 484)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Gültigkeit"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox14.Location = New System.Drawing.Point(22, 156)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(341, 20)
        Me.TextBox14.TabIndex = 25
        Me.TextBox14.Text = "elektronische Gesundheitskarte"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxGültig_2
        '
        Me.TextBoxGültig_2.Location = New System.Drawing.Point(477, 481)
        Me.TextBoxGültig_2.Name = "TextBoxGültig_2"
        Me.TextBoxGültig_2.ReadOnly = True
        Me.TextBoxGültig_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxGültig_2.TabIndex = 38
        '
        'TextBoxVerschutzBeg_2
        '
        Me.TextBoxVerschutzBeg_2.Location = New System.Drawing.Point(477, 455)
        Me.TextBoxVerschutzBeg_2.Name = "TextBoxVerschutzBeg_2"
        Me.TextBoxVerschutzBeg_2.ReadOnly = True
        Me.TextBoxVerschutzBeg_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxVerschutzBeg_2.TabIndex = 37
        '
        'TextBoxZuzahlStatus_2
        '
        Me.TextBoxZuzahlStatus_2.Location = New System.Drawing.Point(477, 429)
        Me.TextBoxZuzahlStatus_2.Name = "TextBoxZuzahlStatus_2"
        Me.TextBoxZuzahlStatus_2.ReadOnly = True
        Me.TextBoxZuzahlStatus_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxZuzahlStatus_2.TabIndex = 36
        '
        'TextBoxStatus_2
        '
        Me.TextBoxStatus_2.Location = New System.Drawing.Point(477, 403)
        Me.TextBoxStatus_2.Name = "TextBoxStatus_2"
        Me.TextBoxStatus_2.ReadOnly = True
        Me.TextBoxStatus_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxStatus_2.TabIndex = 35
        '
        'TextBoxIKK_2
        '
        Me.TextBoxIKK_2.Location = New System.Drawing.Point(477, 377)
        Me.TextBoxIKK_2.Name = "TextBoxIKK_2"
        Me.TextBoxIKK_2.ReadOnly = True
        Me.TextBoxIKK_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxIKK_2.TabIndex = 34
        '
        'TextBoxKasse_2
        '
        Me.TextBoxKasse_2.Location = New System.Drawing.Point(477, 351)
        Me.TextBoxKasse_2.Name = "TextBoxKasse_2"
        Me.TextBoxKasse_2.ReadOnly = True
        Me.TextBoxKasse_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxKasse_2.TabIndex = 33
        '
        'TextBoxStrasse_2
        '
        Me.TextBoxStrasse_2.Location = New System.Drawing.Point(477, 325)
        Me.TextBoxStrasse_2.Name = "TextBoxStrasse_2"
        Me.TextBoxStrasse_2.ReadOnly = True
        Me.TextBoxStrasse_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxStrasse_2.TabIndex = 32
        '
        'TextBoxOrt_2
        '
        Me.TextBoxOrt_2.Location = New System.Drawing.Point(552, 299)
        Me.TextBoxOrt_2.Name = "TextBoxOrt_2"
        Me.TextBoxOrt_2.ReadOnly = True
        Me.TextBoxOrt_2.Size = New System.Drawing.Size(118, 20)
        Me.TextBoxOrt_2.TabIndex = 31
        '
        'TextBoxPLZ_2
        '
        Me.TextBoxPLZ_2.Location = New System.Drawing.Point(477, 299)
        Me.TextBoxPLZ_2.Name = "TextBoxPLZ_2"
        Me.TextBoxPLZ_2.ReadOnly = True
        Me.TextBoxPLZ_2.Size = New System.Drawing.Size(69, 20)
        Me.TextBoxPLZ_2.TabIndex = 30
        '
        'TextBoxGebDatum_2
        '
        Me.TextBoxGebDatum_2.Location = New System.Drawing.Point(477, 273)
        Me.TextBoxGebDatum_2.Name = "TextBoxGebDatum_2"
        Me.TextBoxGebDatum_2.ReadOnly = True
        Me.TextBoxGebDatum_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxGebDatum_2.TabIndex = 29
        '
        'TextBoxVorname_2
        '
        Me.TextBoxVorname_2.Location = New System.Drawing.Point(477, 247)
        Me.TextBoxVorname_2.Name = "TextBoxVorname_2"
        Me.TextBoxVorname_2.ReadOnly = True
        Me.TextBoxVorname_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxVorname_2.TabIndex = 28
        '
        'TextBoxName_2
        '
        Me.TextBoxName_2.Location = New System.Drawing.Point(477, 221)
        Me.TextBoxName_2.Name = "TextBoxName_2"
        Me.TextBoxName_2.ReadOnly = True
        Me.TextBoxName_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxName_2.TabIndex = 27
        '
        'TextBoxMitglNr_2
        '
        Me.TextBoxMitglNr_2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBoxMitglNr_2.Location = New System.Drawing.Point(477, 195)
        Me.TextBoxMitglNr_2.Name = "TextBoxMitglNr_2"
        Me.TextBoxMitglNr_2.ReadOnly = True
        Me.TextBoxMitglNr_2.Size = New System.Drawing.Size(193, 20)
        Me.TextBoxMitglNr_2.TabIndex = 26
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.TextBox15.Location = New System.Drawing.Point(477, 156)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(193, 20)
        Me.TextBox15.TabIndex = 39
        Me.TextBox15.Text = "ALGE Datenbank"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton1, Me.ToolStripButtonHelp, Me.ToolStripButtonBeenden})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(704, 54)
        Me.ToolStrip1.TabIndex = 40
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 51)
        Me.ToolStripButton2.Text = "Hilfe"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.done
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(80, 51)
        Me.ToolStripButton1.Text = "Übernehmen"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonHelp
        '
        Me.ToolStripButtonHelp.Image = My.Resources.Resources.edit26
        Me.ToolStripButtonHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHelp.Name = "ToolStripButtonHelp"
        Me.ToolStripButtonHelp.Size = New System.Drawing.Size(108, 51)
        Me.ToolStripButtonHelp.Text = "Neuanlage Patient"
        Me.ToolStripButtonHelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonBeenden
        '
        Me.ToolStripButtonBeenden.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButtonBeenden.Image = CType(resources.GetObject("ToolStripButtonBeenden.Image"), System.Drawing.Image)
        Me.ToolStripButtonBeenden.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButtonBeenden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBeenden.Name = "ToolStripButtonBeenden"
        Me.ToolStripButtonBeenden.Size = New System.Drawing.Size(57, 51)
        Me.ToolStripButtonBeenden.Text = "Beenden"
        Me.ToolStripButtonBeenden.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ButtonName
        '
        Me.ButtonName.Image = CType(resources.GetObject("ButtonName.Image"), System.Drawing.Image)
        Me.ButtonName.Location = New System.Drawing.Point(384, 221)
        Me.ButtonName.Name = "ButtonName"
        Me.ButtonName.Size = New System.Drawing.Size(75, 23)
        Me.ButtonName.TabIndex = 42
        Me.ButtonName.UseVisualStyleBackColor = True
        '
        'ButtonVorname
        '
        Me.ButtonVorname.Image = CType(resources.GetObject("ButtonVorname.Image"), System.Drawing.Image)
        Me.ButtonVorname.Location = New System.Drawing.Point(384, 247)
        Me.ButtonVorname.Name = "ButtonVorname"
        Me.ButtonVorname.Size = New System.Drawing.Size(75, 23)
        Me.ButtonVorname.TabIndex = 43
        Me.ButtonVorname.UseVisualStyleBackColor = True
        '
        'ButtonGebDatum
        '
        Me.ButtonGebDatum.Image = CType(resources.GetObject("ButtonGebDatum.Image"), System.Drawing.Image)
        Me.ButtonGebDatum.Location = New System.Drawing.Point(384, 273)
        Me.ButtonGebDatum.Name = "ButtonGebDatum"
        Me.ButtonGebDatum.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGebDatum.TabIndex = 44
        Me.ButtonGebDatum.UseVisualStyleBackColor = True
        '
        'ButtonPLZOrt
        '
        Me.ButtonPLZOrt.Image = CType(resources.GetObject("ButtonPLZOrt.Image"), System.Drawing.Image)
        Me.ButtonPLZOrt.Location = New System.Drawing.Point(384, 299)
        Me.ButtonPLZOrt.Name = "ButtonPLZOrt"
        Me.ButtonPLZOrt.Size = New System.Drawing.Size(75, 23)
        Me.ButtonPLZOrt.TabIndex = 45
        Me.ButtonPLZOrt.UseVisualStyleBackColor = True
        '
        'ButtonStrasse
        '
        Me.ButtonStrasse.Image = CType(resources.GetObject("ButtonStrasse.Image"), System.Drawing.Image)
        Me.ButtonStrasse.Location = New System.Drawing.Point(384, 325)
        Me.ButtonStrasse.Name = "ButtonStrasse"
        Me.ButtonStrasse.Size = New System.Drawing.Size(75, 23)
        Me.ButtonStrasse.TabIndex = 46
        Me.ButtonStrasse.UseVisualStyleBackColor = True
        '
        'ButtonKasse
        '
        Me.ButtonKasse.Image = CType(resources.GetObject("ButtonKasse.Image"), System.Drawing.Image)
        Me.ButtonKasse.Location = New System.Drawing.Point(384, 351)
        Me.ButtonKasse.Name = "ButtonKasse"
        Me.ButtonKasse.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKasse.TabIndex = 47
        Me.ButtonKasse.UseVisualStyleBackColor = True
        '
        'ButtonIKK
        '
        Me.ButtonIKK.Image = CType(resources.GetObject("ButtonIKK.Image"), System.Drawing.Image)
        Me.ButtonIKK.Location = New System.Drawing.Point(384, 377)
        Me.ButtonIKK.Name = "ButtonIKK"
        Me.ButtonIKK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonIKK.TabIndex = 48
        Me.ButtonIKK.UseVisualStyleBackColor = True
        '
        'ButtonStatus
        '
        Me.ButtonStatus.Image = CType(resources.GetObject("ButtonStatus.Image"), System.Drawing.Image)
        Me.ButtonStatus.Location = New System.Drawing.Point(384, 403)
        Me.ButtonStatus.Name = "ButtonStatus"
        Me.ButtonStatus.Size = New System.Drawing.Size(75, 23)
        Me.ButtonStatus.TabIndex = 49
        Me.ButtonStatus.UseVisualStyleBackColor = True
        '
        'ButtonZuzahlStatus
        '
        Me.ButtonZuzahlStatus.Image = CType(resources.GetObject("ButtonZuzahlStatus.Image"), System.Drawing.Image)
        Me.ButtonZuzahlStatus.Location = New System.Drawing.Point(384, 429)
        Me.ButtonZuzahlStatus.Name = "ButtonZuzahlStatus"
        Me.ButtonZuzahlStatus.Size = New System.Drawing.Size(75, 23)
        Me.ButtonZuzahlStatus.TabIndex = 50
        Me.ButtonZuzahlStatus.UseVisualStyleBackColor = True
        '
        'ButtonVerschutzBegin
        '
        Me.ButtonVerschutzBegin.Image = CType(resources.GetObject("ButtonVerschutzBegin.Image"), System.Drawing.Image)
        Me.ButtonVerschutzBegin.Location = New System.Drawing.Point(384, 455)
        Me.ButtonVerschutzBegin.Name = "ButtonVerschutzBegin"
        Me.ButtonVerschutzBegin.Size = New System.Drawing.Size(75, 23)
        Me.ButtonVerschutzBegin.TabIndex = 51
        Me.ButtonVerschutzBegin.UseVisualStyleBackColor = True
        '
        'ButtonGueltig
        '
        Me.ButtonGueltig.Image = CType(resources.GetObject("ButtonGueltig.Image"), System.Drawing.Image)
        Me.ButtonGueltig.Location = New System.Drawing.Point(384, 481)
        Me.ButtonGueltig.Name = "ButtonGueltig"
        Me.ButtonGueltig.Size = New System.Drawing.Size(75, 23)
        Me.ButtonGueltig.TabIndex = 52
        Me.ButtonGueltig.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(22, 80)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(648, 51)
        Me.RichTextBox1.TabIndex = 53
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        '
        'FormEGKInkonsistent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 522)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.ButtonGueltig)
        Me.Controls.Add(Me.ButtonVerschutzBegin)
        Me.Controls.Add(Me.ButtonZuzahlStatus)
        Me.Controls.Add(Me.ButtonStatus)
        Me.Controls.Add(Me.ButtonIKK)
        Me.Controls.Add(Me.ButtonKasse)
        Me.Controls.Add(Me.ButtonStrasse)
        Me.Controls.Add(Me.ButtonPLZOrt)
        Me.Controls.Add(Me.ButtonGebDatum)
        Me.Controls.Add(Me.ButtonVorname)
        Me.Controls.Add(Me.ButtonName)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBoxGültig_2)
        Me.Controls.Add(Me.TextBoxVerschutzBeg_2)
        Me.Controls.Add(Me.TextBoxZuzahlStatus_2)
        Me.Controls.Add(Me.TextBoxStatus_2)
        Me.Controls.Add(Me.TextBoxIKK_2)
        Me.Controls.Add(Me.TextBoxKasse_2)
        Me.Controls.Add(Me.TextBoxStrasse_2)
        Me.Controls.Add(Me.TextBoxOrt_2)
        Me.Controls.Add(Me.TextBoxPLZ_2)
        Me.Controls.Add(Me.TextBoxGebDatum_2)
        Me.Controls.Add(Me.TextBoxVorname_2)
        Me.Controls.Add(Me.TextBoxName_2)
        Me.Controls.Add(Me.TextBoxMitglNr_2)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TextBoxGültig)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBoxVerschutzBeg)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBoxZuzahlStatus)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBoxIKK)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxKasse)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxStrasse)
        Me.Controls.Add(Me.TextBoxOrt)
        Me.Controls.Add(Me.TextBoxPLZ)
        Me.Controls.Add(Me.TextBoxGebDatum)
        Me.Controls.Add(Me.TextBoxVorname)
        Me.Controls.Add(Me.TextBoxName)
        Me.Controls.Add(Me.TextBoxMitglNr)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormEGKInkonsistent"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "FormEGKInkonsistent"
        Me.Text = "eGK Datenabgleich"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxMitglNr As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxName As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVorname As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGebDatum As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPLZ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOrt As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStrasse As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxKasse As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIKK As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxZuzahlStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVerschutzBeg As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGültig As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGültig_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVerschutzBeg_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxZuzahlStatus_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStatus_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIKK_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKasse_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStrasse_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxOrt_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxPLZ_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxGebDatum_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxVorname_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxName_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMitglNr_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButtonHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonBeenden As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonName As System.Windows.Forms.Button
    Friend WithEvents ButtonVorname As System.Windows.Forms.Button
    Friend WithEvents ButtonGebDatum As System.Windows.Forms.Button
    Friend WithEvents ButtonPLZOrt As System.Windows.Forms.Button
    Friend WithEvents ButtonStrasse As System.Windows.Forms.Button
    Friend WithEvents ButtonKasse As System.Windows.Forms.Button
    Friend WithEvents ButtonIKK As System.Windows.Forms.Button
    Friend WithEvents ButtonStatus As System.Windows.Forms.Button
    Friend WithEvents ButtonZuzahlStatus As System.Windows.Forms.Button
    Friend WithEvents ButtonVerschutzBegin As System.Windows.Forms.Button
    Friend WithEvents ButtonGueltig As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
End Class
