<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormScannCodePDF417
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelNameVorname = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelName = New System.Windows.Forms.Label()
        Me.LabelDMP = New System.Windows.Forms.Label()
        Me.LabelGruppe = New System.Windows.Forms.Label()
        Me.LabelVersNummer = New System.Windows.Forms.Label()
        Me.LabelVersSchutz = New System.Windows.Forms.Label()
        Me.LabelGebDatum = New System.Windows.Forms.Label()
        Me.LabelLNR = New System.Windows.Forms.Label()
        Me.LabelBetriebsstaette = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LabelDatum = New System.Windows.Forms.Label()
        Me.ButtonXAction = New DevComponents.DotNetBar.ButtonX()
        Me.LabelHinweisPatient = New System.Windows.Forms.Label()
        Me.LabelHinweisArzt = New System.Windows.Forms.Label()
        Me.ButtonXArzt = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxXArztName = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXArztVorname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonXCreateRezept = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXRezeptAnzeigen = New DevComponents.DotNetBar.ButtonX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1Vorlage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(8, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Patient:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Location = New System.Drawing.Point(64, 203)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Personengruppe:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Location = New System.Drawing.Point(38, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Versichertennummer:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Location = New System.Drawing.Point(12, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Versicherungsschutz bis:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Location = New System.Drawing.Point(83, 143)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Geburtsdatum:"
        '
        'LabelNameVorname
        '
        Me.LabelNameVorname.AutoSize = True
        Me.LabelNameVorname.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNameVorname.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelNameVorname.Location = New System.Drawing.Point(131, 123)
        Me.LabelNameVorname.Name = "LabelNameVorname"
        Me.LabelNameVorname.Size = New System.Drawing.Size(60, 16)
        Me.LabelNameVorname.TabIndex = 6
        Me.LabelNameVorname.Text = "Patient:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Location = New System.Drawing.Point(54, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "DMP-Kennzeichen:"
        '
        'LabelName
        '
        Me.LabelName.AutoSize = True
        Me.LabelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelName.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelName.Location = New System.Drawing.Point(214, 123)
        Me.LabelName.Name = "LabelName"
        Me.LabelName.Size = New System.Drawing.Size(94, 16)
        Me.LabelName.TabIndex = 8
        Me.LabelName.Text = "Text text text"
        '
        'LabelDMP
        '
        Me.LabelDMP.AutoSize = True
        Me.LabelDMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDMP.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelDMP.Location = New System.Drawing.Point(214, 223)
        Me.LabelDMP.Name = "LabelDMP"
        Me.LabelDMP.Size = New System.Drawing.Size(94, 16)
        Me.LabelDMP.TabIndex = 11
        Me.LabelDMP.Text = "Text text text"
        '
        'LabelGruppe
        '
        Me.LabelGruppe.AutoSize = True
        Me.LabelGruppe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGruppe.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelGruppe.Location = New System.Drawing.Point(214, 203)
        Me.LabelGruppe.Name = "LabelGruppe"
        Me.LabelGruppe.Size = New System.Drawing.Size(94, 16)
        Me.LabelGruppe.TabIndex = 12
        Me.LabelGruppe.Text = "Text text text"
        '
        'LabelVersNummer
        '
        Me.LabelVersNummer.AutoSize = True
        Me.LabelVersNummer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersNummer.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelVersNummer.Location = New System.Drawing.Point(214, 183)
        Me.LabelVersNummer.Name = "LabelVersNummer"
        Me.LabelVersNummer.Size = New System.Drawing.Size(94, 16)
        Me.LabelVersNummer.TabIndex = 13
        Me.LabelVersNummer.Text = "Text text text"
        '
        'LabelVersSchutz
        '
        Me.LabelVersSchutz.AutoSize = True
        Me.LabelVersSchutz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersSchutz.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelVersSchutz.Location = New System.Drawing.Point(214, 163)
        Me.LabelVersSchutz.Name = "LabelVersSchutz"
        Me.LabelVersSchutz.Size = New System.Drawing.Size(94, 16)
        Me.LabelVersSchutz.TabIndex = 14
        Me.LabelVersSchutz.Text = "Text text text"
        '
        'LabelGebDatum
        '
        Me.LabelGebDatum.AutoSize = True
        Me.LabelGebDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGebDatum.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelGebDatum.Location = New System.Drawing.Point(214, 143)
        Me.LabelGebDatum.Name = "LabelGebDatum"
        Me.LabelGebDatum.Size = New System.Drawing.Size(94, 16)
        Me.LabelGebDatum.TabIndex = 15
        Me.LabelGebDatum.Text = "Text text text"
        '
        'LabelLNR
        '
        Me.LabelLNR.AutoSize = True
        Me.LabelLNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLNR.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelLNR.Location = New System.Drawing.Point(218, 389)
        Me.LabelLNR.Name = "LabelLNR"
        Me.LabelLNR.Size = New System.Drawing.Size(94, 16)
        Me.LabelLNR.TabIndex = 28
        Me.LabelLNR.Text = "Text text text"
        '
        'LabelBetriebsstaette
        '
        Me.LabelBetriebsstaette.AutoSize = True
        Me.LabelBetriebsstaette.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBetriebsstaette.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelBetriebsstaette.Location = New System.Drawing.Point(218, 369)
        Me.LabelBetriebsstaette.Name = "LabelBetriebsstaette"
        Me.LabelBetriebsstaette.Size = New System.Drawing.Size(94, 16)
        Me.LabelBetriebsstaette.TabIndex = 23
        Me.LabelBetriebsstaette.Text = "Text text text"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label14.Location = New System.Drawing.Point(21, 369)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(170, 16)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Betriebsstättennummer:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Location = New System.Drawing.Point(99, 389)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 16)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Arztnummer:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Location = New System.Drawing.Point(12, 338)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 20)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Arzt:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Location = New System.Drawing.Point(8, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(167, 20)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Ausstellungsdatum:"
        '
        'LabelDatum
        '
        Me.LabelDatum.AutoSize = True
        Me.LabelDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDatum.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelDatum.Location = New System.Drawing.Point(181, 24)
        Me.LabelDatum.Name = "LabelDatum"
        Me.LabelDatum.Size = New System.Drawing.Size(62, 20)
        Me.LabelDatum.TabIndex = 30
        Me.LabelDatum.Text = "Datum"
        '
        'ButtonXAction
        '
        Me.ButtonXAction.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXAction.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXAction.Location = New System.Drawing.Point(24, 288)
        Me.ButtonXAction.Name = "ButtonXAction"
        Me.ButtonXAction.Size = New System.Drawing.Size(167, 30)
        Me.ButtonXAction.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXAction.TabIndex = 31
        Me.ButtonXAction.Text = "ButtonX1"
        '
        'LabelHinweisPatient
        '
        Me.LabelHinweisPatient.AutoSize = True
        Me.LabelHinweisPatient.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHinweisPatient.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelHinweisPatient.Location = New System.Drawing.Point(8, 256)
        Me.LabelHinweisPatient.Name = "LabelHinweisPatient"
        Me.LabelHinweisPatient.Size = New System.Drawing.Size(78, 20)
        Me.LabelHinweisPatient.TabIndex = 32
        Me.LabelHinweisPatient.Text = "Text text"
        '
        'LabelHinweisArzt
        '
        Me.LabelHinweisArzt.AutoSize = True
        Me.LabelHinweisArzt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHinweisArzt.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelHinweisArzt.Location = New System.Drawing.Point(8, 425)
        Me.LabelHinweisArzt.Name = "LabelHinweisArzt"
        Me.LabelHinweisArzt.Size = New System.Drawing.Size(78, 20)
        Me.LabelHinweisArzt.TabIndex = 33
        Me.LabelHinweisArzt.Text = "Text text"
        '
        'ButtonXArzt
        '
        Me.ButtonXArzt.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXArzt.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXArzt.Location = New System.Drawing.Point(24, 518)
        Me.ButtonXArzt.Name = "ButtonXArzt"
        Me.ButtonXArzt.Size = New System.Drawing.Size(167, 30)
        Me.ButtonXArzt.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXArzt.TabIndex = 34
        Me.ButtonXArzt.Text = "ButtonX1"
        '
        'TextBoxXArztName
        '
        Me.TextBoxXArztName.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXArztName.Border.Class = "TextBoxBorder"
        Me.TextBoxXArztName.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXArztName.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXArztName.FocusHighlightEnabled = True
        Me.TextBoxXArztName.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXArztName.Location = New System.Drawing.Point(109, 454)
        Me.TextBoxXArztName.Name = "TextBoxXArztName"
        Me.TextBoxXArztName.PreventEnterBeep = True
        Me.TextBoxXArztName.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxXArztName.TabIndex = 35
        '
        'TextBoxXArztVorname
        '
        Me.TextBoxXArztVorname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXArztVorname.Border.Class = "TextBoxBorder"
        Me.TextBoxXArztVorname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXArztVorname.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXArztVorname.FocusHighlightEnabled = True
        Me.TextBoxXArztVorname.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXArztVorname.Location = New System.Drawing.Point(109, 480)
        Me.TextBoxXArztVorname.Name = "TextBoxXArztVorname"
        Me.TextBoxXArztVorname.PreventEnterBeep = True
        Me.TextBoxXArztVorname.Size = New System.Drawing.Size(200, 20)
        Me.TextBoxXArztVorname.TabIndex = 36
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Location = New System.Drawing.Point(9, 480)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 16)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "Vorname:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Location = New System.Drawing.Point(9, 454)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 16)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "Name:"
        '
        'ButtonXCreateRezept
        '
        Me.ButtonXCreateRezept.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXCreateRezept.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXCreateRezept.Location = New System.Drawing.Point(221, 518)
        Me.ButtonXCreateRezept.Name = "ButtonXCreateRezept"
        Me.ButtonXCreateRezept.Size = New System.Drawing.Size(167, 30)
        Me.ButtonXCreateRezept.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXCreateRezept.TabIndex = 39
        Me.ButtonXCreateRezept.Text = "Rezept anlegen"
        '
        'ButtonXRezeptAnzeigen
        '
        Me.ButtonXRezeptAnzeigen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXRezeptAnzeigen.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonXRezeptAnzeigen.Location = New System.Drawing.Point(221, 554)
        Me.ButtonXRezeptAnzeigen.Name = "ButtonXRezeptAnzeigen"
        Me.ButtonXRezeptAnzeigen.Size = New System.Drawing.Size(167, 30)
        Me.ButtonXRezeptAnzeigen.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXRezeptAnzeigen.TabIndex = 40
        Me.ButtonXRezeptAnzeigen.Text = "Vorhandenes Rezept anzeigen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Location = New System.Drawing.Point(156, 560)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 20)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Oder :"
        '
        'Label1Vorlage
        '
        Me.Label1Vorlage.AutoSize = True
        Me.Label1Vorlage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1Vorlage.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1Vorlage.Location = New System.Drawing.Point(9, 57)
        Me.Label1Vorlage.Name = "Label1Vorlage"
        Me.Label1Vorlage.Size = New System.Drawing.Size(94, 16)
        Me.Label1Vorlage.TabIndex = 42
        Me.Label1Vorlage.Text = "Vorlage Typ"
        '
        'FormScannCodePDF417
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(535, 618)
        Me.Controls.Add(Me.Label1Vorlage)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ButtonXRezeptAnzeigen)
        Me.Controls.Add(Me.ButtonXCreateRezept)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBoxXArztVorname)
        Me.Controls.Add(Me.TextBoxXArztName)
        Me.Controls.Add(Me.ButtonXArzt)
        Me.Controls.Add(Me.LabelHinweisArzt)
        Me.Controls.Add(Me.LabelHinweisPatient)
        Me.Controls.Add(Me.ButtonXAction)
        Me.Controls.Add(Me.LabelDatum)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LabelLNR)
        Me.Controls.Add(Me.LabelBetriebsstaette)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.LabelGebDatum)
        Me.Controls.Add(Me.LabelVersSchutz)
        Me.Controls.Add(Me.LabelVersNummer)
        Me.Controls.Add(Me.LabelGruppe)
        Me.Controls.Add(Me.LabelDMP)
        Me.Controls.Add(Me.LabelName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelNameVorname)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormScannCodePDF417"
        Me.Text = "Verordnung Barcode Scanner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelNameVorname As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelName As System.Windows.Forms.Label
    Friend WithEvents LabelDMP As System.Windows.Forms.Label
    Friend WithEvents LabelGruppe As System.Windows.Forms.Label
    Friend WithEvents LabelVersNummer As System.Windows.Forms.Label
    Friend WithEvents LabelVersSchutz As System.Windows.Forms.Label
    Friend WithEvents LabelGebDatum As System.Windows.Forms.Label
    Friend WithEvents LabelLNR As System.Windows.Forms.Label
    Friend WithEvents LabelBetriebsstaette As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LabelDatum As System.Windows.Forms.Label
    Friend WithEvents ButtonXAction As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelHinweisPatient As System.Windows.Forms.Label
    Friend WithEvents LabelHinweisArzt As System.Windows.Forms.Label
    Friend WithEvents ButtonXArzt As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxXArztName As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXArztVorname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonXCreateRezept As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXRezeptAnzeigen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1Vorlage As System.Windows.Forms.Label

End Class
