<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGetCertIDvb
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
        Me.AdvTree1 = New DevComponents.AdvTree.AdvTree()
        Me.ColumnHeader1 = New DevComponents.AdvTree.ColumnHeader()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ButtonXOK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXAbbrechen = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBoxMsg = New System.Windows.Forms.RichTextBox()
        Me.CheckBoxShowAll = New DevComponents.DotNetBar.Controls.CheckBoxX()
        CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'AdvTree1
        Me.AdvTree1.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTree1.AllowDrop = True
        Me.AdvTree1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.AdvTree1.BackColor = System.Drawing.SystemColors.Window
        Me.AdvTree1.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTree1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTree1.Columns.Add(Me.ColumnHeader1)
        Me.AdvTree1.ColumnsVisible = False
        Me.AdvTree1.GridColumnLines = False
        Me.AdvTree1.GridRowLines = True
        Me.AdvTree1.LicenseKey = "00000000-0000-0000-0000-000000000000"
        Me.AdvTree1.Location = New System.Drawing.Point(0, 96)
        Me.AdvTree1.Name = "AdvTree1"
        Me.AdvTree1.NodesColumnsBackgroundStyle = Me.ElementStyle2
        Me.AdvTree1.NodesConnector = Me.NodeConnector1
        Me.AdvTree1.NodeStyle = Me.ElementStyle1
        Me.AdvTree1.PathSeparator = ";"
        Me.AdvTree1.SelectionBoxStyle = DevComponents.AdvTree.eSelectionStyle.FullRowSelect
        Me.AdvTree1.Size = New System.Drawing.Size(715, 409)
        Me.AdvTree1.Styles.Add(Me.ElementStyle1)
        Me.AdvTree1.Styles.Add(Me.ElementStyle2)
        Me.AdvTree1.TabIndex = 1
        Me.AdvTree1.Text = "AdvTree1"
        'ColumnHeader1
        Me.ColumnHeader1.Name = "ColumnHeader1"
        Me.ColumnHeader1.StretchToFill = True
        Me.ColumnHeader1.Text = "Column"
        Me.ColumnHeader1.Width.Absolute = 150
        Me.ColumnHeader1.Width.AutoSize = True
        'ElementStyle2
        Me.ElementStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ElementStyle2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.ElementStyle2.BackColorGradientAngle = 90
        Me.ElementStyle2.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderBottomWidth = 1
        Me.ElementStyle2.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle2.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderLeftWidth = 1
        Me.ElementStyle2.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderRightWidth = 1
        Me.ElementStyle2.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderTopWidth = 1
        Me.ElementStyle2.CornerDiameter = 4
        Me.ElementStyle2.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle2.Description = "BlueLight"
        Me.ElementStyle2.Name = "ElementStyle2"
        Me.ElementStyle2.PaddingBottom = 1
        Me.ElementStyle2.PaddingLeft = 1
        Me.ElementStyle2.PaddingRight = 1
        Me.ElementStyle2.PaddingTop = 1
        Me.ElementStyle2.TextColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(115, Byte), Integer))
        'NodeConnector1
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.ControlText
        'ElementStyle1
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.ControlText
        'ButtonXOK
        Me.ButtonXOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonXOK.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonXOK.Location = New System.Drawing.Point(12, 514)
        Me.ButtonXOK.Name = "ButtonXOK"
        Me.ButtonXOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonXOK.TabIndex = 2
        Me.ButtonXOK.Text = "OK"
        'ButtonXAbbrechen
        Me.ButtonXAbbrechen.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXAbbrechen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonXAbbrechen.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonXAbbrechen.Location = New System.Drawing.Point(199, 514)
        Me.ButtonXAbbrechen.Name = "ButtonXAbbrechen"
        Me.ButtonXAbbrechen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXAbbrechen.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonXAbbrechen.TabIndex = 3
        Me.ButtonXAbbrechen.Text = "Abbrechen"
        'RichTextBoxMsg
        Me.RichTextBoxMsg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxMsg.Dock = System.Windows.Forms.DockStyle.Top
        Me.RichTextBoxMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBoxMsg.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBoxMsg.Name = "RichTextBoxMsg"
        Me.RichTextBoxMsg.Size = New System.Drawing.Size(715, 96)
        Me.RichTextBoxMsg.TabIndex = 4
        Me.RichTextBoxMsg.Text = ""
        'CheckBoxShowAll
        Me.CheckBoxShowAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxShowAll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CheckBoxShowAll.Location = New System.Drawing.Point(93, 514)
        Me.CheckBoxShowAll.Name = "CheckBoxShowAll"
        Me.CheckBoxShowAll.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxShowAll.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.CheckBoxShowAll.TabIndex = 5
        Me.CheckBoxShowAll.Text = "alles Anzeigen"
        'FormGetCertIDvb
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 549)
        Me.Controls.Add(Me.CheckBoxShowAll)
        Me.Controls.Add(Me.RichTextBoxMsg)
        Me.Controls.Add(Me.ButtonXAbbrechen)
        Me.Controls.Add(Me.ButtonXOK)
        Me.Controls.Add(Me.AdvTree1)
        Me.Name = "FormGetCertIDvb"
        Me.Text = "Zertifikat wählen..."
        CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvTree1 As DevComponents.AdvTree.AdvTree
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ColumnHeader1 As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ButtonXOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXAbbrechen As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RichTextBoxMsg As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBoxShowAll As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
