<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDBUpdate
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormDBUpdate))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelVvorhanden = New System.Windows.Forms.Label()
        Me.LabelVbenoetigt = New System.Windows.Forms.Label()
        Me.SuperGridControl1 = New DevComponents.DotNetBar.SuperGrid.SuperGridControl()
        Me.GridColumn1 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.GridColumn2 = New DevComponents.DotNetBar.SuperGrid.GridColumn()
        Me.ButtonXInstall = New DevComponents.DotNetBar.ButtonX()
        Me.RichTextBoxExProtokoll = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Vorhandene Datenbank:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Benötigte Datenbank:"
        '
        'LabelVvorhanden
        '
        Me.LabelVvorhanden.AutoSize = True
        Me.LabelVvorhanden.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVvorhanden.Location = New System.Drawing.Point(142, 9)
        Me.LabelVvorhanden.Name = "LabelVvorhanden"
        Me.LabelVvorhanden.Size = New System.Drawing.Size(49, 13)
        Me.LabelVvorhanden.TabIndex = 2
        Me.LabelVvorhanden.Text = "Version"
        '
        'LabelVbenoetigt
        '
        Me.LabelVbenoetigt.AutoSize = True
        Me.LabelVbenoetigt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVbenoetigt.Location = New System.Drawing.Point(142, 31)
        Me.LabelVbenoetigt.Name = "LabelVbenoetigt"
        Me.LabelVbenoetigt.Size = New System.Drawing.Size(49, 13)
        Me.LabelVbenoetigt.TabIndex = 3
        Me.LabelVbenoetigt.Text = "Version"
        '
        'SuperGridControl1
        '
        Me.SuperGridControl1.FilterExprColors.SysFunction = System.Drawing.Color.DarkRed
        Me.SuperGridControl1.LicenseKey = "<LICENSE-KEY>"
        Me.SuperGridControl1.Location = New System.Drawing.Point(12, 58)
        Me.SuperGridControl1.Name = "SuperGridControl1"
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn1)
        Me.SuperGridControl1.PrimaryGrid.Columns.Add(Me.GridColumn2)
        Me.SuperGridControl1.PrimaryGrid.DefaultVisualStyles.ColumnHeaderStyles.Default.Alignment = DevComponents.DotNetBar.SuperGrid.Style.Alignment.TopLeft
        Me.SuperGridControl1.Size = New System.Drawing.Size(535, 200)
        Me.SuperGridControl1.TabIndex = 4
        Me.SuperGridControl1.Text = "SuperGridControl1"
        '
        'GridColumn1
        '
        Me.GridColumn1.AutoSizeMode = DevComponents.DotNetBar.SuperGrid.ColumnAutoSizeMode.AllCells
        Me.GridColumn1.HeaderText = "Datenbank Patch"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.HeaderText = "Installiert"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'ButtonXInstall
        '
        Me.ButtonXInstall.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXInstall.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXInstall.Location = New System.Drawing.Point(472, 488)
        Me.ButtonXInstall.Name = "ButtonXInstall"
        Me.ButtonXInstall.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXInstall.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonXInstall.TabIndex = 5
        Me.ButtonXInstall.Text = "Installieren"
        '
        'RichTextBoxExProtokoll
        '
        '
        '
        '
        Me.RichTextBoxExProtokoll.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.RichTextBoxExProtokoll.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.RichTextBoxExProtokoll.Location = New System.Drawing.Point(12, 264)
        Me.RichTextBoxExProtokoll.Name = "RichTextBoxExProtokoll"
        Me.RichTextBoxExProtokoll.ReadOnly = True
        Me.RichTextBoxExProtokoll.Rtf = "{\rtf1\ansi\deff0{\fonttbl{\f0\fnil\fcharset0 Microsoft Sans Serif;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\viewkind4\uc1\pard\lang1033\f0\fs17 Protokoll des Updatevor" & _
    "gangs...\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RichTextBoxExProtokoll.Size = New System.Drawing.Size(535, 218)
        Me.RichTextBoxExProtokoll.TabIndex = 6
        Me.RichTextBoxExProtokoll.Text = "Protokoll des Updatevorgangs..."
        '
        'FormDBUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 523)
        Me.Controls.Add(Me.RichTextBoxExProtokoll)
        Me.Controls.Add(Me.ButtonXInstall)
        Me.Controls.Add(Me.SuperGridControl1)
        Me.Controls.Add(Me.LabelVbenoetigt)
        Me.Controls.Add(Me.LabelVvorhanden)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormDBUpdate"
        Me.Text = "ALGE Datenbankupdate..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelVvorhanden As System.Windows.Forms.Label
    Friend WithEvents LabelVbenoetigt As System.Windows.Forms.Label
    Friend WithEvents SuperGridControl1 As DevComponents.DotNetBar.SuperGrid.SuperGridControl
    Friend WithEvents GridColumn1 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents GridColumn2 As DevComponents.DotNetBar.SuperGrid.GridColumn
    Friend WithEvents ButtonXInstall As DevComponents.DotNetBar.ButtonX
    Friend WithEvents RichTextBoxExProtokoll As DevComponents.DotNetBar.Controls.RichTextBoxEx
End Class
