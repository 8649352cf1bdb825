<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormStammdaten
    Inherits System.Windows.Forms.Form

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
        Me.TextBoxName1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXName2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXName3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXName4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBoxXZahlungsziel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXSkonto = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxXUSTBefreit = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXSteuernummer = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxXAbsender = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxXIKRechnungssteller = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxXLeistungsbereich = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxName1
        '
        '
        '
        '
        Me.TextBoxName1.Border.Class = "TextBoxBorder"
        Me.TextBoxName1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxName1.Location = New System.Drawing.Point(104, 52)
        Me.TextBoxName1.Name = "TextBoxName1"
        Me.TextBoxName1.PreventEnterBeep = True
        Me.TextBoxName1.Size = New System.Drawing.Size(139, 20)
        Me.TextBoxName1.TabIndex = 68
        '
        'TextBoxXName2
        '
        '
        '
        '
        Me.TextBoxXName2.Border.Class = "TextBoxBorder"
        Me.TextBoxXName2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXName2.Location = New System.Drawing.Point(104, 78)
        Me.TextBoxXName2.Name = "TextBoxXName2"
        Me.TextBoxXName2.PreventEnterBeep = True
        Me.TextBoxXName2.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxXName2.TabIndex = 67
        '
        'TextBoxXName3
        '
        '
        '
        '
        Me.TextBoxXName3.Border.Class = "TextBoxBorder"
        Me.TextBoxXName3.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXName3.Location = New System.Drawing.Point(104, 104)
        Me.TextBoxXName3.Name = "TextBoxXName3"
        Me.TextBoxXName3.PreventEnterBeep = True
        Me.TextBoxXName3.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxXName3.TabIndex = 66
        '
        'TextBoxXName4
        '
        '
        '
        '
        Me.TextBoxXName4.Border.Class = "TextBoxBorder"
        Me.TextBoxXName4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXName4.Location = New System.Drawing.Point(104, 130)
        Me.TextBoxXName4.Name = "TextBoxXName4"
        Me.TextBoxXName4.PreventEnterBeep = True
        Me.TextBoxXName4.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxXName4.TabIndex = 65
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(14, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 13)
        Me.Label30.TabIndex = 64
        Me.Label30.Text = "Ansprechpartner"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 106)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(43, 13)
        Me.Label29.TabIndex = 63
        Me.Label29.Text = "Telefon"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(14, 132)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(36, 13)
        Me.Label28.TabIndex = 62
        Me.Label28.Text = "E-Mail"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(14, 54)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 13)
        Me.Label27.TabIndex = 61
        Me.Label27.Text = "Rechnungsteller"
        '
        'TextBoxXZahlungsziel
        '
        '
        '
        '
        Me.TextBoxXZahlungsziel.Border.Class = "TextBoxBorder"
        Me.TextBoxXZahlungsziel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXZahlungsziel.Location = New System.Drawing.Point(104, 246)
        Me.TextBoxXZahlungsziel.Name = "TextBoxXZahlungsziel"
        Me.TextBoxXZahlungsziel.PreventEnterBeep = True
        Me.TextBoxXZahlungsziel.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXZahlungsziel.TabIndex = 60
        '
        'TextBoxXSkonto
        '
        '
        '
        '
        Me.TextBoxXSkonto.Border.Class = "TextBoxBorder"
        Me.TextBoxXSkonto.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXSkonto.Location = New System.Drawing.Point(104, 220)
        Me.TextBoxXSkonto.Name = "TextBoxXSkonto"
        Me.TextBoxXSkonto.PreventEnterBeep = True
        Me.TextBoxXSkonto.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXSkonto.TabIndex = 59
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(14, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 13)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "Zahlungsziel"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(14, 222)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "Skonto"
        '
        'TextBoxXUSTBefreit
        '
        '
        '
        '
        Me.TextBoxXUSTBefreit.Border.Class = "TextBoxBorder"
        Me.TextBoxXUSTBefreit.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXUSTBefreit.Location = New System.Drawing.Point(104, 194)
        Me.TextBoxXUSTBefreit.Name = "TextBoxXUSTBefreit"
        Me.TextBoxXUSTBefreit.PreventEnterBeep = True
        Me.TextBoxXUSTBefreit.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxXUSTBefreit.TabIndex = 56
        '
        'TextBoxXSteuernummer
        '
        '
        '
        '
        Me.TextBoxXSteuernummer.Border.Class = "TextBoxBorder"
        Me.TextBoxXSteuernummer.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXSteuernummer.Location = New System.Drawing.Point(104, 168)
        Me.TextBoxXSteuernummer.Name = "TextBoxXSteuernummer"
        Me.TextBoxXSteuernummer.PreventEnterBeep = True
        Me.TextBoxXSteuernummer.Size = New System.Drawing.Size(137, 20)
        Me.TextBoxXSteuernummer.TabIndex = 55
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(14, 196)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 13)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "UST Befreit"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(14, 170)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 13)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "Steuernummer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(280, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Absender Datei"
        '
        'TextBoxXAbsender
        '
        '
        '
        '
        Me.TextBoxXAbsender.Border.Class = "TextBoxBorder"
        Me.TextBoxXAbsender.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXAbsender.Location = New System.Drawing.Point(410, 52)
        Me.TextBoxXAbsender.Name = "TextBoxXAbsender"
        Me.TextBoxXAbsender.PreventEnterBeep = True
        Me.TextBoxXAbsender.Size = New System.Drawing.Size(132, 20)
        Me.TextBoxXAbsender.TabIndex = 69
        '
        'TextBoxXIKRechnungssteller
        '
        '
        '
        '
        Me.TextBoxXIKRechnungssteller.Border.Class = "TextBoxBorder"
        Me.TextBoxXIKRechnungssteller.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXIKRechnungssteller.Location = New System.Drawing.Point(410, 78)
        Me.TextBoxXIKRechnungssteller.Name = "TextBoxXIKRechnungssteller"
        Me.TextBoxXIKRechnungssteller.PreventEnterBeep = True
        Me.TextBoxXIKRechnungssteller.Size = New System.Drawing.Size(132, 20)
        Me.TextBoxXIKRechnungssteller.TabIndex = 72
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "IK Rechnungssteller"
        '
        'TextBoxXLeistungsbereich
        '
        '
        '
        '
        Me.TextBoxXLeistungsbereich.Border.Class = "TextBoxBorder"
        Me.TextBoxXLeistungsbereich.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXLeistungsbereich.Location = New System.Drawing.Point(410, 104)
        Me.TextBoxXLeistungsbereich.Name = "TextBoxXLeistungsbereich"
        Me.TextBoxXLeistungsbereich.PreventEnterBeep = True
        Me.TextBoxXLeistungsbereich.Size = New System.Drawing.Size(51, 20)
        Me.TextBoxXLeistungsbereich.TabIndex = 73
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(280, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(87, 13)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "Leistungsbereich"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(608, 39)
        Me.ToolStrip1.TabIndex = 114
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.done
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(165, 36)
        Me.ToolStripButton2.Text = "Stammdaten speichern"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.Image = My.Resources.Resources.exit13
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ToolStripButton1.Size = New System.Drawing.Size(92, 36)
        Me.ToolStripButton1.Text = "Verlassen"
        '
        'FormStammdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(608, 367)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBoxXLeistungsbereich)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBoxXIKRechnungssteller)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxXAbsender)
        Me.Controls.Add(Me.TextBoxName1)
        Me.Controls.Add(Me.TextBoxXName2)
        Me.Controls.Add(Me.TextBoxXName3)
        Me.Controls.Add(Me.TextBoxXName4)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.TextBoxXZahlungsziel)
        Me.Controls.Add(Me.TextBoxXSkonto)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBoxXUSTBefreit)
        Me.Controls.Add(Me.TextBoxXSteuernummer)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Name = "FormStammdaten"
        Me.Text = "Stammdaten Abrechner"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxName1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXName2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXName3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXName4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXZahlungsziel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXSkonto As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXUSTBefreit As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXSteuernummer As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXAbsender As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxXIKRechnungssteller As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxXLeistungsbereich As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
