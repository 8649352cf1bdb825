<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExplorer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormExplorer))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LabelX2TermineFuer = New DevComponents.DotNetBar.LabelX()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelDatum = New System.Windows.Forms.Label()
        Me.LabelUserFix = New System.Windows.Forms.Label()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelXLizenznehmer = New DevComponents.DotNetBar.LabelX()
        Me.LabelXVersionDatenbank = New DevComponents.DotNetBar.LabelX()
        Me.LabelXVersionJalnevan = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelXLizenzinfo = New DevComponents.DotNetBar.LabelX()
        Me.ExpandablePanel2 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelXValidThrue = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.LabelTarget = New System.Windows.Forms.Label()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelXKostentraeger = New DevComponents.DotNetBar.LabelX()
        Me.LabelXDatenaustausch = New DevComponents.DotNetBar.LabelX()
        Me.LabelXKodatVersion = New DevComponents.DotNetBar.LabelX()
        Me.ExpandablelPlugins = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TableLayoutPanelPlugIns = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelEULA = New DevComponents.DotNetBar.LabelX()
        Me.ExpandablePanel2.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.ExpandablelPlugins.SuspendLayout()
        Me.SuspendLayout()
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(113, 394)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 18)
        Me.Label7.TabIndex = 20
        'LabelX2TermineFuer
        Me.LabelX2TermineFuer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2TermineFuer.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX2TermineFuer.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX2TermineFuer.Location = New System.Drawing.Point(470, 42)
        Me.LabelX2TermineFuer.Name = "LabelX2TermineFuer"
        Me.LabelX2TermineFuer.Size = New System.Drawing.Size(549, 23)
        Me.LabelX2TermineFuer.TabIndex = 26
        Me.LabelX2TermineFuer.Text = "---"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(43, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 29)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "ALGE 2016"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label3.Location = New System.Drawing.Point(43, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 27)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "für Windows"
        'LabelDatum
        Me.LabelDatum.AutoSize = True
        Me.LabelDatum.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDatum.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelDatum.Location = New System.Drawing.Point(334, 9)
        Me.LabelDatum.Name = "LabelDatum"
        Me.LabelDatum.Size = New System.Drawing.Size(93, 29)
        Me.LabelDatum.TabIndex = 33
        Me.LabelDatum.Text = "Datum"
        'LabelUserFix
        Me.LabelUserFix.AutoSize = True
        Me.LabelUserFix.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUserFix.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelUserFix.Location = New System.Drawing.Point(334, 38)
        Me.LabelUserFix.Name = "LabelUserFix"
        Me.LabelUserFix.Size = New System.Drawing.Size(130, 29)
        Me.LabelUserFix.TabIndex = 34
        Me.LabelUserFix.Text = "Benutzer:"
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.White
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX4.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX4.Location = New System.Drawing.Point(7, 32)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(93, 23)
        Me.LabelX4.TabIndex = 36
        Me.LabelX4.Text = "ALGE:"
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.White
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX5.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX5.Location = New System.Drawing.Point(7, 51)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(93, 23)
        Me.LabelX5.TabIndex = 37
        Me.LabelX5.Text = "Datenbank:"
        'LabelX6
        Me.LabelX6.BackColor = System.Drawing.Color.White
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX6.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX6.Location = New System.Drawing.Point(7, 70)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(93, 23)
        Me.LabelX6.TabIndex = 38
        Me.LabelX6.Text = "Lizenznehmer:"
        'LabelXLizenznehmer
        Me.LabelXLizenznehmer.BackColor = System.Drawing.Color.White
        Me.LabelXLizenznehmer.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXLizenznehmer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXLizenznehmer.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelXLizenznehmer.Location = New System.Drawing.Point(106, 70)
        Me.LabelXLizenznehmer.Name = "LabelXLizenznehmer"
        Me.LabelXLizenznehmer.Size = New System.Drawing.Size(93, 23)
        Me.LabelXLizenznehmer.TabIndex = 41
        Me.LabelXLizenznehmer.Text = "Lizenznehmer:"
        'LabelXVersionDatenbank
        Me.LabelXVersionDatenbank.BackColor = System.Drawing.Color.White
        Me.LabelXVersionDatenbank.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXVersionDatenbank.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXVersionDatenbank.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelXVersionDatenbank.Location = New System.Drawing.Point(106, 51)
        Me.LabelXVersionDatenbank.Name = "LabelXVersionDatenbank"
        Me.LabelXVersionDatenbank.Size = New System.Drawing.Size(93, 23)
        Me.LabelXVersionDatenbank.TabIndex = 40
        Me.LabelXVersionDatenbank.Text = "Datenbank:"
        'LabelXVersionJalnevan
        Me.LabelXVersionJalnevan.BackColor = System.Drawing.Color.White
        Me.LabelXVersionJalnevan.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXVersionJalnevan.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXVersionJalnevan.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelXVersionJalnevan.Location = New System.Drawing.Point(106, 32)
        Me.LabelXVersionJalnevan.Name = "LabelXVersionJalnevan"
        Me.LabelXVersionJalnevan.Size = New System.Drawing.Size(93, 23)
        Me.LabelXVersionJalnevan.TabIndex = 39
        Me.LabelXVersionJalnevan.Text = "Version"
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.White
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX7.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX7.Location = New System.Drawing.Point(7, 89)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(59, 23)
        Me.LabelX7.TabIndex = 42
        Me.LabelX7.Text = "Lizenz:"
        'LabelXLizenzinfo
        Me.LabelXLizenzinfo.BackColor = System.Drawing.Color.White
        Me.LabelXLizenzinfo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXLizenzinfo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXLizenzinfo.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.LabelXLizenzinfo.Location = New System.Drawing.Point(108, 89)
        Me.LabelXLizenzinfo.Name = "LabelXLizenzinfo"
        Me.LabelXLizenzinfo.Size = New System.Drawing.Size(142, 23)
        Me.LabelXLizenzinfo.TabIndex = 43
        Me.LabelXLizenzinfo.Text = "unbegrenzt"
        'ExpandablePanel2
        Me.ExpandablePanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExpandablePanel2.AutoScroll = True
        Me.ExpandablePanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel2.Controls.Add(Me.LabelXValidThrue)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX1)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX4)
        Me.ExpandablePanel2.Controls.Add(Me.LabelXLizenzinfo)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX5)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX7)
        Me.ExpandablePanel2.Controls.Add(Me.LabelX6)
        Me.ExpandablePanel2.Controls.Add(Me.LabelXLizenznehmer)
        Me.ExpandablePanel2.Controls.Add(Me.LabelXVersionJalnevan)
        Me.ExpandablePanel2.Controls.Add(Me.LabelXVersionDatenbank)
        Me.ExpandablePanel2.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel2.ExpandButtonVisible = False
        Me.ExpandablePanel2.HideControlsWhenCollapsed = True
        Me.ExpandablePanel2.Location = New System.Drawing.Point(48, 461)
        Me.ExpandablePanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel2.Name = "ExpandablePanel2"
        Me.ExpandablePanel2.Size = New System.Drawing.Size(294, 147)
        Me.ExpandablePanel2.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel2.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel2.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel2.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel2.Style.GradientAngle = 90
        Me.ExpandablePanel2.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel2.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel2.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel2.TabIndex = 67
        Me.ExpandablePanel2.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel2.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel2.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel2.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorderDisabled
        Me.ExpandablePanel2.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemTextDisabled
        Me.ExpandablePanel2.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel2.TitleText = "Lizenzinfo"
        'LabelXValidThrue
        Me.LabelXValidThrue.BackColor = System.Drawing.Color.White
        Me.LabelXValidThrue.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXValidThrue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXValidThrue.ForeColor = System.Drawing.Color.DarkSeaGreen
        Me.LabelXValidThrue.Location = New System.Drawing.Point(106, 109)
        Me.LabelXValidThrue.Name = "LabelXValidThrue"
        Me.LabelXValidThrue.Size = New System.Drawing.Size(142, 23)
        Me.LabelXValidThrue.TabIndex = 45
        Me.LabelXValidThrue.Text = "unbegrenzt"
        'LabelX1
        Me.LabelX1.BackColor = System.Drawing.Color.White
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX1.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX1.Location = New System.Drawing.Point(7, 109)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(59, 23)
        Me.LabelX1.TabIndex = 44
        Me.LabelX1.Text = "gültig bis:"
        'WebBrowser1
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(48, 85)
        Me.WebBrowser1.Margin = New System.Windows.Forms.Padding(0, 3, 3, 3)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1302, 373)
        Me.WebBrowser1.TabIndex = 68
        Me.WebBrowser1.Url = New System.Uri("http://news.example/ALGE/News/ALGENews.html", System.UriKind.Absolute)
        'LabelTarget
        Me.LabelTarget.AutoSize = True
        Me.LabelTarget.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTarget.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.LabelTarget.Location = New System.Drawing.Point(182, 38)
        Me.LabelTarget.Name = "LabelTarget"
        Me.LabelTarget.Size = New System.Drawing.Size(73, 27)
        Me.LabelTarget.TabIndex = 69
        Me.LabelTarget.Text = "64 Bit"
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX1.BackColor = System.Drawing.SystemColors.Window
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueOrb
        Me.ButtonX1.Image = My.Resources.Resources.arrow_refresh
        Me.ButtonX1.Location = New System.Drawing.Point(1302, 12)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.ButtonX1.Size = New System.Drawing.Size(48, 53)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 70
        'ExpandablePanel1
        Me.ExpandablePanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.LabelEULA)
        Me.ExpandablePanel1.Controls.Add(Me.LabelX8)
        Me.ExpandablePanel1.Controls.Add(Me.LabelXKostentraeger)
        Me.ExpandablePanel1.Controls.Add(Me.LabelXDatenaustausch)
        Me.ExpandablePanel1.Controls.Add(Me.LabelXKodatVersion)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(353, 461)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(294, 147)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        Me.ExpandablePanel1.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanel1.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanel1.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanel1.TabIndex = 71
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorderDisabled
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemTextDisabled
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Versionsinfo"
        'LabelX8
        Me.LabelX8.BackColor = System.Drawing.Color.White
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelX8.Location = New System.Drawing.Point(7, 32)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(104, 23)
        Me.LabelX8.TabIndex = 36
        Me.LabelX8.Text = "Datenaustausch:"
        'LabelXKostentraeger
        Me.LabelXKostentraeger.BackColor = System.Drawing.Color.White
        Me.LabelXKostentraeger.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXKostentraeger.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXKostentraeger.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelXKostentraeger.Location = New System.Drawing.Point(7, 51)
        Me.LabelXKostentraeger.Name = "LabelXKostentraeger"
        Me.LabelXKostentraeger.Size = New System.Drawing.Size(93, 23)
        Me.LabelXKostentraeger.TabIndex = 37
        Me.LabelXKostentraeger.Text = "Kostenträger:"
        'LabelXDatenaustausch
        Me.LabelXDatenaustausch.BackColor = System.Drawing.Color.White
        Me.LabelXDatenaustausch.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXDatenaustausch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXDatenaustausch.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelXDatenaustausch.Location = New System.Drawing.Point(121, 32)
        Me.LabelXDatenaustausch.Name = "LabelXDatenaustausch"
        Me.LabelXDatenaustausch.Size = New System.Drawing.Size(93, 23)
        Me.LabelXDatenaustausch.TabIndex = 39
        Me.LabelXDatenaustausch.Text = "Version"
        'LabelXKodatVersion
        Me.LabelXKodatVersion.BackColor = System.Drawing.Color.White
        Me.LabelXKodatVersion.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelXKodatVersion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelXKodatVersion.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelXKodatVersion.Location = New System.Drawing.Point(121, 51)
        Me.LabelXKodatVersion.Name = "LabelXKodatVersion"
        Me.LabelXKodatVersion.Size = New System.Drawing.Size(93, 23)
        Me.LabelXKodatVersion.TabIndex = 40
        Me.LabelXKodatVersion.Text = "Version"
        'ExpandablelPlugins
        Me.ExpandablelPlugins.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ExpandablelPlugins.AutoScroll = True
        Me.ExpandablelPlugins.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablelPlugins.Controls.Add(Me.TableLayoutPanelPlugIns)
        Me.ExpandablelPlugins.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablelPlugins.ExpandButtonVisible = False
        Me.ExpandablelPlugins.HideControlsWhenCollapsed = True
        Me.ExpandablelPlugins.Location = New System.Drawing.Point(659, 461)
        Me.ExpandablelPlugins.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablelPlugins.Name = "ExpandablelPlugins"
        Me.ExpandablelPlugins.Size = New System.Drawing.Size(691, 147)
        Me.ExpandablelPlugins.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablelPlugins.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablelPlugins.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablelPlugins.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablelPlugins.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablelPlugins.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablelPlugins.Style.GradientAngle = 90
        Me.ExpandablelPlugins.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablelPlugins.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablelPlugins.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablelPlugins.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablelPlugins.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablelPlugins.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablelPlugins.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablelPlugins.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablelPlugins.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablelPlugins.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablelPlugins.TabIndex = 72
        Me.ExpandablelPlugins.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablelPlugins.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablelPlugins.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Center
        Me.ExpandablelPlugins.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablelPlugins.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemBorderDisabled
        Me.ExpandablelPlugins.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemTextDisabled
        Me.ExpandablelPlugins.TitleStyle.GradientAngle = 90
        Me.ExpandablelPlugins.TitleText = "Plugins"
        'TableLayoutPanelPlugIns
        Me.TableLayoutPanelPlugIns.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanelPlugIns.ColumnCount = 6
        Me.TableLayoutPanelPlugIns.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanelPlugIns.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanelPlugIns.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelPlugIns.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelPlugIns.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelPlugIns.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanelPlugIns.Location = New System.Drawing.Point(3, 32)
        Me.TableLayoutPanelPlugIns.Name = "TableLayoutPanelPlugIns"
        Me.TableLayoutPanelPlugIns.RowCount = 1
        Me.TableLayoutPanelPlugIns.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanelPlugIns.Size = New System.Drawing.Size(685, 112)
        Me.TableLayoutPanelPlugIns.TabIndex = 1
        'LabelEULA
        Me.LabelEULA.BackColor = System.Drawing.Color.White
        Me.LabelEULA.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelEULA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEULA.ForeColor = System.Drawing.Color.SteelBlue
        Me.LabelEULA.Location = New System.Drawing.Point(7, 109)
        Me.LabelEULA.Name = "LabelEULA"
        Me.LabelEULA.Size = New System.Drawing.Size(233, 23)
        Me.LabelEULA.TabIndex = 41
        Me.LabelEULA.Text = "Lizenzvereinbahrungen anzeigen"
        'FormExplorer
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(1378, 617)
        Me.Controls.Add(Me.ExpandablelPlugins)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.LabelTarget)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ExpandablePanel2)
        Me.Controls.Add(Me.LabelUserFix)
        Me.Controls.Add(Me.LabelDatum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelX2TermineFuer)
        Me.Controls.Add(Me.Label7)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormExplorer"
        Me.Tag = "FormExplorer"
        Me.Text = "Startseite"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ExpandablePanel2.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablelPlugins.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelX2TermineFuer As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelDatum As System.Windows.Forms.Label
    Friend WithEvents LabelUserFix As System.Windows.Forms.Label
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXLizenznehmer As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXVersionDatenbank As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXVersionJalnevan As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXLizenzinfo As DevComponents.DotNetBar.LabelX
    Friend WithEvents ExpandablePanel2 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents LabelXValidThrue As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelTarget As System.Windows.Forms.Label
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXKostentraeger As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXDatenaustausch As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXKodatVersion As DevComponents.DotNetBar.LabelX
    Friend WithEvents ExpandablelPlugins As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents TableLayoutPanelPlugIns As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelEULA As DevComponents.DotNetBar.LabelX
End Class
