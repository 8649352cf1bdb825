<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDebug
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
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NeuerTerminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridColumn6 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn3 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn4 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn5 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridRow1 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridRow2 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.GridRow3 = New DevComponents.DotNetBar.SuperGrid.GridRow()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ExpandablePanelSkonto = New DevComponents.DotNetBar.ExpandablePanel()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.TextBoxXTabelleVorhanden = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxSqlDebug = New System.Windows.Forms.CheckBox()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ExpandablePanelSkonto.SuspendLayout()
        Me.ExpandablePanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuerTerminToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(147, 26)
        '
        'NeuerTerminToolStripMenuItem
        '
        Me.NeuerTerminToolStripMenuItem.Name = "NeuerTerminToolStripMenuItem"
        Me.NeuerTerminToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NeuerTerminToolStripMenuItem.Text = "Neuer Termin"
        '
        'GridColumn6
        '
        Me.GridColumn6.Name = "Zeit"
        '
        'GridColumn1
        '
        Me.GridColumn1.Name = "Montag"
        '
        'GridColumn2
        '
        Me.GridColumn2.Name = "Dienstag"
        '
        'GridColumn3
        '
        Me.GridColumn3.Name = "Mittwoch"
        '
        'GridColumn4
        '
        Me.GridColumn4.Name = "Donnerstag"
        '
        'GridColumn5
        '
        Me.GridColumn5.Name = "Freitag"
        '
        'ExpandablePanelSkonto
        '
        Me.ExpandablePanelSkonto.AutoScroll = True
        Me.ExpandablePanelSkonto.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanelSkonto.Controls.Add(Me.ButtonX4)
        Me.ExpandablePanelSkonto.Controls.Add(Me.TextBoxXTabelleVorhanden)
        Me.ExpandablePanelSkonto.Controls.Add(Me.ButtonX3)
        Me.ExpandablePanelSkonto.Controls.Add(Me.ButtonX2)
        Me.ExpandablePanelSkonto.Controls.Add(Me.ButtonX1)
        Me.ExpandablePanelSkonto.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanelSkonto.ExpandButtonVisible = False
        Me.ExpandablePanelSkonto.HideControlsWhenCollapsed = True
        Me.ExpandablePanelSkonto.Location = New System.Drawing.Point(9, 18)
        Me.ExpandablePanelSkonto.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanelSkonto.Name = "ExpandablePanelSkonto"
        Me.ExpandablePanelSkonto.Size = New System.Drawing.Size(171, 220)
        Me.ExpandablePanelSkonto.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanelSkonto.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanelSkonto.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanelSkonto.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanelSkonto.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanelSkonto.Style.GradientAngle = 90
        Me.ExpandablePanelSkonto.StyleMouseDown.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseDown.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseDown.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.StyleMouseDown.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanelSkonto.StyleMouseDown.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanelSkonto.StyleMouseOver.BackColor1.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseOver.BackColor2.Color = System.Drawing.SystemColors.Window
        Me.ExpandablePanelSkonto.StyleMouseOver.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.StyleMouseOver.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.ExpandablePanelSkonto.StyleMouseOver.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ExpandablePanelSkonto.TabIndex = 71
        Me.ExpandablePanelSkonto.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanelSkonto.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanelSkonto.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanelSkonto.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanelSkonto.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanelSkonto.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanelSkonto.TitleStyle.GradientAngle = 90
        Me.ExpandablePanelSkonto.TitleText = "Benutzerprofile"
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(15, 64)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(132, 23)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 5
        Me.ButtonX4.Text = "User Settings laden"
        '
        'TextBoxXTabelleVorhanden
        '
        Me.TextBoxXTabelleVorhanden.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxXTabelleVorhanden.Border.Class = "TextBoxBorder"
        Me.TextBoxXTabelleVorhanden.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxXTabelleVorhanden.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxXTabelleVorhanden.ForeColor = System.Drawing.Color.Black
        Me.TextBoxXTabelleVorhanden.Location = New System.Drawing.Point(15, 180)
        Me.TextBoxXTabelleVorhanden.Name = "TextBoxXTabelleVorhanden"
        Me.TextBoxXTabelleVorhanden.PreventEnterBeep = True
        Me.TextBoxXTabelleVorhanden.Size = New System.Drawing.Size(130, 20)
        Me.TextBoxXTabelleVorhanden.TabIndex = 4
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(14, 148)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(132, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 3
        Me.ButtonX3.Text = "Test Tabelle"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(14, 119)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(132, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 2
        Me.ButtonX2.Text = "Lösche Tabelle"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(14, 35)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(132, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "User Settings speichern"
        '
        'CheckBoxSqlDebug
        '
        Me.CheckBoxSqlDebug.AutoSize = True
        Me.CheckBoxSqlDebug.Location = New System.Drawing.Point(12, 37)
        Me.CheckBoxSqlDebug.Name = "CheckBoxSqlDebug"
        Me.CheckBoxSqlDebug.Size = New System.Drawing.Size(157, 17)
        Me.CheckBoxSqlDebug.TabIndex = 72
        Me.CheckBoxSqlDebug.Text = "Erweitertes SQL Debugging"
        Me.CheckBoxSqlDebug.UseVisualStyleBackColor = True
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.AutoScroll = True
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox2)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBox1)
        Me.ExpandablePanel1.Controls.Add(Me.CheckBoxSqlDebug)
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.ExpandButtonVisible = False
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(195, 18)
        Me.ExpandablePanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(262, 220)
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.BackColor2.Color = System.Drawing.Color.White
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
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
        Me.ExpandablePanel1.TabIndex = 73
        Me.ExpandablePanel1.TitleStyle.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackColor2.Color = System.Drawing.Color.LightSteelBlue
        Me.ExpandablePanel1.TitleStyle.BackgroundImagePosition = DevComponents.DotNetBar.eBackgroundImagePosition.Tile
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Debugging Einstellungen"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(12, 87)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox2.TabIndex = 74
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 64)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX5.Location = New System.Drawing.Point(24, 284)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(132, 23)
        Me.ButtonX5.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX5.TabIndex = 74
        Me.ButtonX5.Text = "Test Tabelle"
        '
        'FormDebug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 490)
        Me.Controls.Add(Me.ButtonX5)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.ExpandablePanelSkonto)
        Me.DoubleBuffered = True
        Me.Name = "FormDebug"
        Me.Tag = "FormDebug"
        Me.Text = "Debug"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ExpandablePanelSkonto.ResumeLayout(False)
        Me.ExpandablePanel1.ResumeLayout(False)
        Me.ExpandablePanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn3 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn4 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn5 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridRow1 As DevComponents.DotNetBar.SuperGrid.GridRow
    Friend WithEvents GridRow2 As DevComponents.DotNetBar.SuperGrid.GridRow
    Friend WithEvents GridRow3 As DevComponents.DotNetBar.SuperGrid.GridRow
    Friend WithEvents GridColumn6 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NeuerTerminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ExpandablePanelSkonto As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxXTabelleVorhanden As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxSqlDebug As System.Windows.Forms.CheckBox
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
End Class
