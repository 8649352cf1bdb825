<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPraxisdaten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPraxisdaten))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxDiBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMiBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSaBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSoBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxFrBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDoBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMoBis2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDiVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMiVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSaVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSoVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxFrVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDoVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMoVon2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxDiBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMiBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSaBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSoBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxFrBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDoBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMoBis1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDiVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMiVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSaVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxSoVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxFrVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxDoVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxMoVon1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBoxInnhaber = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxStrasse = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxPlz = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxOrt = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxInternet = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxTel = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxFax = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxX1Praxisbez = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.TextBoxDiBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxMiBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxSaBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxSoBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxFrBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxDoBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxMoBis2)
        Me.GroupBox1.Controls.Add(Me.TextBoxDiVon2)
        Me.GroupBox1.Controls.Add(Me.TextBoxMiVon2)
        Me.GroupBox1.Controls.Add(Me.TextBoxSaVon2)
        Me.GroupBox1.Controls.Add(Me.TextBoxSoVon2)
        Me.GroupBox1.Controls.Add(Me.TextBoxFrVon2)
        Me.GroupBox1.Controls.Add(Me.TextBoxDoVon2)
        Me.GroupBox1.Controls.Add(Me.TextBoxMoVon2)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBoxDiBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMiBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxSaBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxSoBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxFrBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxDoBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMoBis1)
        Me.GroupBox1.Controls.Add(Me.TextBoxDiVon1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMiVon1)
        Me.GroupBox1.Controls.Add(Me.TextBoxSaVon1)
        Me.GroupBox1.Controls.Add(Me.TextBoxSoVon1)
        Me.GroupBox1.Controls.Add(Me.TextBoxFrVon1)
        Me.GroupBox1.Controls.Add(Me.TextBoxDoVon1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMoVon1)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(334, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(443, 291)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Öffnungszeiten"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(337, 188)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 13)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "bis:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(337, 162)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 13)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "bis:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(337, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 13)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "bis:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(337, 110)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(23, 13)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "bis:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(337, 84)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 13)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "bis:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(337, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 13)
        Me.Label28.TabIndex = 52
        Me.Label28.Text = "bis:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(337, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 13)
        Me.Label29.TabIndex = 51
        Me.Label29.Text = "bis:"
        '
        'TextBoxDiBis2
        '
        Me.TextBoxDiBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDiBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxDiBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDiBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDiBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDiBis2.Location = New System.Drawing.Point(366, 56)
        Me.TextBoxDiBis2.Name = "TextBoxDiBis2"
        Me.TextBoxDiBis2.PreventEnterBeep = True
        Me.TextBoxDiBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDiBis2.TabIndex = 50
        '
        'TextBoxMiBis2
        '
        Me.TextBoxMiBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMiBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxMiBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMiBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMiBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMiBis2.Location = New System.Drawing.Point(366, 82)
        Me.TextBoxMiBis2.Name = "TextBoxMiBis2"
        Me.TextBoxMiBis2.PreventEnterBeep = True
        Me.TextBoxMiBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMiBis2.TabIndex = 49
        '
        'TextBoxSaBis2
        '
        Me.TextBoxSaBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSaBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxSaBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSaBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSaBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSaBis2.Location = New System.Drawing.Point(366, 160)
        Me.TextBoxSaBis2.Name = "TextBoxSaBis2"
        Me.TextBoxSaBis2.PreventEnterBeep = True
        Me.TextBoxSaBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSaBis2.TabIndex = 48
        '
        'TextBoxSoBis2
        '
        Me.TextBoxSoBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSoBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxSoBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSoBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSoBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSoBis2.Location = New System.Drawing.Point(366, 186)
        Me.TextBoxSoBis2.Name = "TextBoxSoBis2"
        Me.TextBoxSoBis2.PreventEnterBeep = True
        Me.TextBoxSoBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSoBis2.TabIndex = 47
        '
        'TextBoxFrBis2
        '
        Me.TextBoxFrBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFrBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxFrBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFrBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFrBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFrBis2.Location = New System.Drawing.Point(366, 134)
        Me.TextBoxFrBis2.Name = "TextBoxFrBis2"
        Me.TextBoxFrBis2.PreventEnterBeep = True
        Me.TextBoxFrBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxFrBis2.TabIndex = 46
        '
        'TextBoxDoBis2
        '
        Me.TextBoxDoBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDoBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxDoBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDoBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDoBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDoBis2.Location = New System.Drawing.Point(366, 108)
        Me.TextBoxDoBis2.Name = "TextBoxDoBis2"
        Me.TextBoxDoBis2.PreventEnterBeep = True
        Me.TextBoxDoBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDoBis2.TabIndex = 45
        '
        'TextBoxMoBis2
        '
        Me.TextBoxMoBis2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMoBis2.Border.Class = "TextBoxBorder"
        Me.TextBoxMoBis2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMoBis2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMoBis2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMoBis2.Location = New System.Drawing.Point(366, 30)
        Me.TextBoxMoBis2.Name = "TextBoxMoBis2"
        Me.TextBoxMoBis2.PreventEnterBeep = True
        Me.TextBoxMoBis2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMoBis2.TabIndex = 44
        '
        'TextBoxDiVon2
        '
        Me.TextBoxDiVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDiVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxDiVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDiVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDiVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDiVon2.Location = New System.Drawing.Point(269, 56)
        Me.TextBoxDiVon2.Name = "TextBoxDiVon2"
        Me.TextBoxDiVon2.PreventEnterBeep = True
        Me.TextBoxDiVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDiVon2.TabIndex = 43
        '
        'TextBoxMiVon2
        '
        Me.TextBoxMiVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMiVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxMiVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMiVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMiVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMiVon2.Location = New System.Drawing.Point(269, 82)
        Me.TextBoxMiVon2.Name = "TextBoxMiVon2"
        Me.TextBoxMiVon2.PreventEnterBeep = True
        Me.TextBoxMiVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMiVon2.TabIndex = 42
        '
        'TextBoxSaVon2
        '
        Me.TextBoxSaVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSaVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxSaVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSaVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSaVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSaVon2.Location = New System.Drawing.Point(269, 160)
        Me.TextBoxSaVon2.Name = "TextBoxSaVon2"
        Me.TextBoxSaVon2.PreventEnterBeep = True
        Me.TextBoxSaVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSaVon2.TabIndex = 41
        '
        'TextBoxSoVon2
        '
        Me.TextBoxSoVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSoVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxSoVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSoVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSoVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSoVon2.Location = New System.Drawing.Point(269, 186)
        Me.TextBoxSoVon2.Name = "TextBoxSoVon2"
        Me.TextBoxSoVon2.PreventEnterBeep = True
        Me.TextBoxSoVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSoVon2.TabIndex = 40
        '
        'TextBoxFrVon2
        '
        Me.TextBoxFrVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFrVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxFrVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFrVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFrVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFrVon2.Location = New System.Drawing.Point(269, 134)
        Me.TextBoxFrVon2.Name = "TextBoxFrVon2"
        Me.TextBoxFrVon2.PreventEnterBeep = True
        Me.TextBoxFrVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxFrVon2.TabIndex = 39
        '
        'TextBoxDoVon2
        '
        Me.TextBoxDoVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDoVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxDoVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDoVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDoVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDoVon2.Location = New System.Drawing.Point(269, 108)
        Me.TextBoxDoVon2.Name = "TextBoxDoVon2"
        Me.TextBoxDoVon2.PreventEnterBeep = True
        Me.TextBoxDoVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDoVon2.TabIndex = 38
        '
        'TextBoxMoVon2
        '
        Me.TextBoxMoVon2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMoVon2.Border.Class = "TextBoxBorder"
        Me.TextBoxMoVon2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMoVon2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMoVon2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMoVon2.Location = New System.Drawing.Point(269, 30)
        Me.TextBoxMoVon2.Name = "TextBoxMoVon2"
        Me.TextBoxMoVon2.PreventEnterBeep = True
        Me.TextBoxMoVon2.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMoVon2.TabIndex = 37
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(158, 188)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 13)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "bis:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(158, 162)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "bis:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(158, 136)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "bis:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(158, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(23, 13)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "bis:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(158, 84)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "bis:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(158, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "bis:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(158, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "bis:"
        '
        'TextBoxDiBis1
        '
        Me.TextBoxDiBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDiBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxDiBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDiBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDiBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDiBis1.Location = New System.Drawing.Point(187, 56)
        Me.TextBoxDiBis1.Name = "TextBoxDiBis1"
        Me.TextBoxDiBis1.PreventEnterBeep = True
        Me.TextBoxDiBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDiBis1.TabIndex = 29
        '
        'TextBoxMiBis1
        '
        Me.TextBoxMiBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMiBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxMiBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMiBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMiBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMiBis1.Location = New System.Drawing.Point(187, 82)
        Me.TextBoxMiBis1.Name = "TextBoxMiBis1"
        Me.TextBoxMiBis1.PreventEnterBeep = True
        Me.TextBoxMiBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMiBis1.TabIndex = 28
        '
        'TextBoxSaBis1
        '
        Me.TextBoxSaBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSaBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxSaBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSaBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSaBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSaBis1.Location = New System.Drawing.Point(187, 160)
        Me.TextBoxSaBis1.Name = "TextBoxSaBis1"
        Me.TextBoxSaBis1.PreventEnterBeep = True
        Me.TextBoxSaBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSaBis1.TabIndex = 27
        '
        'TextBoxSoBis1
        '
        Me.TextBoxSoBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSoBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxSoBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSoBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSoBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSoBis1.Location = New System.Drawing.Point(187, 186)
        Me.TextBoxSoBis1.Name = "TextBoxSoBis1"
        Me.TextBoxSoBis1.PreventEnterBeep = True
        Me.TextBoxSoBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSoBis1.TabIndex = 26
        '
        'TextBoxFrBis1
        '
        Me.TextBoxFrBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFrBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxFrBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFrBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFrBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFrBis1.Location = New System.Drawing.Point(187, 134)
        Me.TextBoxFrBis1.Name = "TextBoxFrBis1"
        Me.TextBoxFrBis1.PreventEnterBeep = True
        Me.TextBoxFrBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxFrBis1.TabIndex = 25
        '
        'TextBoxDoBis1
        '
        Me.TextBoxDoBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDoBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxDoBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDoBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDoBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDoBis1.Location = New System.Drawing.Point(187, 108)
        Me.TextBoxDoBis1.Name = "TextBoxDoBis1"
        Me.TextBoxDoBis1.PreventEnterBeep = True
        Me.TextBoxDoBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDoBis1.TabIndex = 24
        '
        'TextBoxMoBis1
        '
        Me.TextBoxMoBis1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMoBis1.Border.Class = "TextBoxBorder"
        Me.TextBoxMoBis1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMoBis1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMoBis1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMoBis1.Location = New System.Drawing.Point(187, 30)
        Me.TextBoxMoBis1.Name = "TextBoxMoBis1"
        Me.TextBoxMoBis1.PreventEnterBeep = True
        Me.TextBoxMoBis1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMoBis1.TabIndex = 23
        '
        'TextBoxDiVon1
        '
        Me.TextBoxDiVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDiVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxDiVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDiVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDiVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDiVon1.Location = New System.Drawing.Point(90, 56)
        Me.TextBoxDiVon1.Name = "TextBoxDiVon1"
        Me.TextBoxDiVon1.PreventEnterBeep = True
        Me.TextBoxDiVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDiVon1.TabIndex = 22
        '
        'TextBoxMiVon1
        '
        Me.TextBoxMiVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMiVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxMiVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMiVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMiVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMiVon1.Location = New System.Drawing.Point(90, 82)
        Me.TextBoxMiVon1.Name = "TextBoxMiVon1"
        Me.TextBoxMiVon1.PreventEnterBeep = True
        Me.TextBoxMiVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMiVon1.TabIndex = 21
        '
        'TextBoxSaVon1
        '
        Me.TextBoxSaVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSaVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxSaVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSaVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSaVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSaVon1.Location = New System.Drawing.Point(90, 160)
        Me.TextBoxSaVon1.Name = "TextBoxSaVon1"
        Me.TextBoxSaVon1.PreventEnterBeep = True
        Me.TextBoxSaVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSaVon1.TabIndex = 20
        '
        'TextBoxSoVon1
        '
        Me.TextBoxSoVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxSoVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxSoVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxSoVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxSoVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxSoVon1.Location = New System.Drawing.Point(90, 186)
        Me.TextBoxSoVon1.Name = "TextBoxSoVon1"
        Me.TextBoxSoVon1.PreventEnterBeep = True
        Me.TextBoxSoVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxSoVon1.TabIndex = 19
        '
        'TextBoxFrVon1
        '
        Me.TextBoxFrVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFrVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxFrVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFrVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFrVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFrVon1.Location = New System.Drawing.Point(90, 134)
        Me.TextBoxFrVon1.Name = "TextBoxFrVon1"
        Me.TextBoxFrVon1.PreventEnterBeep = True
        Me.TextBoxFrVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxFrVon1.TabIndex = 18
        '
        'TextBoxDoVon1
        '
        Me.TextBoxDoVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxDoVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxDoVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxDoVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxDoVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDoVon1.Location = New System.Drawing.Point(90, 108)
        Me.TextBoxDoVon1.Name = "TextBoxDoVon1"
        Me.TextBoxDoVon1.PreventEnterBeep = True
        Me.TextBoxDoVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxDoVon1.TabIndex = 17
        '
        'TextBoxMoVon1
        '
        Me.TextBoxMoVon1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxMoVon1.Border.Class = "TextBoxBorder"
        Me.TextBoxMoVon1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxMoVon1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxMoVon1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMoVon1.Location = New System.Drawing.Point(90, 30)
        Me.TextBoxMoVon1.Name = "TextBoxMoVon1"
        Me.TextBoxMoVon1.PreventEnterBeep = True
        Me.TextBoxMoVon1.Size = New System.Drawing.Size(62, 20)
        Me.TextBoxMoVon1.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 58)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Dienstag von:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 84)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Mittwoch von:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(86, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Donnerstag von:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Freitag von:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 162)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Samstag von:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 188)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Sonntag von:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Montag von:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxInnhaber)
        Me.GroupBox2.Controls.Add(Me.TextBoxStrasse)
        Me.GroupBox2.Controls.Add(Me.TextBoxPlz)
        Me.GroupBox2.Controls.Add(Me.TextBoxOrt)
        Me.GroupBox2.Controls.Add(Me.TextBoxInternet)
        Me.GroupBox2.Controls.Add(Me.TextBoxTel)
        Me.GroupBox2.Controls.Add(Me.TextBoxFax)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBoxX1Praxisbez)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(316, 291)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Praxisanschrift"
        '
        'TextBoxInnhaber
        '
        Me.TextBoxInnhaber.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxInnhaber.Border.Class = "TextBoxBorder"
        Me.TextBoxInnhaber.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxInnhaber.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxInnhaber.ForeColor = System.Drawing.Color.Black
        Me.TextBoxInnhaber.Location = New System.Drawing.Point(127, 99)
        Me.TextBoxInnhaber.Name = "TextBoxInnhaber"
        Me.TextBoxInnhaber.PreventEnterBeep = True
        Me.TextBoxInnhaber.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxInnhaber.TabIndex = 15
        '
        'TextBoxStrasse
        '
        Me.TextBoxStrasse.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxStrasse.Border.Class = "TextBoxBorder"
        Me.TextBoxStrasse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxStrasse.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxStrasse.ForeColor = System.Drawing.Color.Black
        Me.TextBoxStrasse.Location = New System.Drawing.Point(127, 125)
        Me.TextBoxStrasse.Name = "TextBoxStrasse"
        Me.TextBoxStrasse.PreventEnterBeep = True
        Me.TextBoxStrasse.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxStrasse.TabIndex = 14
        '
        'TextBoxPlz
        '
        Me.TextBoxPlz.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxPlz.Border.Class = "TextBoxBorder"
        Me.TextBoxPlz.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxPlz.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxPlz.ForeColor = System.Drawing.Color.Black
        Me.TextBoxPlz.Location = New System.Drawing.Point(127, 151)
        Me.TextBoxPlz.Name = "TextBoxPlz"
        Me.TextBoxPlz.PreventEnterBeep = True
        Me.TextBoxPlz.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxPlz.TabIndex = 13
        '
        'TextBoxOrt
        '
        Me.TextBoxOrt.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxOrt.Border.Class = "TextBoxBorder"
        Me.TextBoxOrt.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxOrt.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxOrt.ForeColor = System.Drawing.Color.Black
        Me.TextBoxOrt.Location = New System.Drawing.Point(127, 177)
        Me.TextBoxOrt.Name = "TextBoxOrt"
        Me.TextBoxOrt.PreventEnterBeep = True
        Me.TextBoxOrt.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxOrt.TabIndex = 12
        '
        'TextBoxInternet
        '
        Me.TextBoxInternet.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxInternet.Border.Class = "TextBoxBorder"
        Me.TextBoxInternet.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxInternet.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxInternet.ForeColor = System.Drawing.Color.Black
        Me.TextBoxInternet.Location = New System.Drawing.Point(127, 255)
        Me.TextBoxInternet.Name = "TextBoxInternet"
        Me.TextBoxInternet.PreventEnterBeep = True
        Me.TextBoxInternet.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxInternet.TabIndex = 11
        '
        'TextBoxTel
        '
        Me.TextBoxTel.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxTel.Border.Class = "TextBoxBorder"
        Me.TextBoxTel.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxTel.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxTel.ForeColor = System.Drawing.Color.Black
        Me.TextBoxTel.Location = New System.Drawing.Point(127, 203)
        Me.TextBoxTel.Name = "TextBoxTel"
        Me.TextBoxTel.PreventEnterBeep = True
        Me.TextBoxTel.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxTel.TabIndex = 10
        '
        'TextBoxFax
        '
        Me.TextBoxFax.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxFax.Border.Class = "TextBoxBorder"
        Me.TextBoxFax.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxFax.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxFax.ForeColor = System.Drawing.Color.Black
        Me.TextBoxFax.Location = New System.Drawing.Point(127, 229)
        Me.TextBoxFax.Name = "TextBoxFax"
        Me.TextBoxFax.PreventEnterBeep = True
        Me.TextBoxFax.Size = New System.Drawing.Size(183, 20)
        Me.TextBoxFax.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 257)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Internet:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 231)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "EMail:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 205)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Telefon:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Ort:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "PLZ:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Strasse:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(19, 101)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Innhaber:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Praxisbezeichnung:"
        '
        'TextBoxX1Praxisbez
        '
        Me.TextBoxX1Praxisbez.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1Praxisbez.Border.Class = "TextBoxBorder"
        Me.TextBoxX1Praxisbez.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1Praxisbez.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1Praxisbez.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1Praxisbez.Location = New System.Drawing.Point(22, 56)
        Me.TextBoxX1Praxisbez.Name = "TextBoxX1Praxisbez"
        Me.TextBoxX1Praxisbez.PreventEnterBeep = True
        Me.TextBoxX1Praxisbez.Size = New System.Drawing.Size(288, 20)
        Me.TextBoxX1Praxisbez.TabIndex = 0
        '
        'FormPraxisdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 395)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormPraxisdaten"
        Me.Tag = "FormPraxisdaten"
        Me.Text = "Praxisdaten"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxInnhaber As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxStrasse As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxPlz As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxOrt As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxInternet As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxTel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxFax As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxX1Praxisbez As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMiBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSaBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSoBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxFrBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDoBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMoBis2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDiVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMiVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSaVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSoVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxFrVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDoVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMoVon2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDiBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMiBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSaBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSoBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxFrBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDoBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMoBis1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDiVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMiVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSaVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxSoVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxFrVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxDoVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxMoVon1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
