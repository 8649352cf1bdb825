<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormContextFaktor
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
        Me.components = New System.ComponentModel.Container()
        Me.AdvTree1 = New DevComponents.AdvTree.AdvTree()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.VFaktorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetVFaktorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetVFaktor = New Minezo.DataSetVFaktor()
        Me.VFaktorTableAdapter = New Minezo.DataSetVFaktorTableAdapters.VFaktorTableAdapter()
        CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VFaktorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetVFaktorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetVFaktor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdvTree1
        '
        Me.AdvTree1.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.AdvTree1.AllowDrop = True
        Me.AdvTree1.BackColor = System.Drawing.SystemColors.Window
        '
        '
        '
        Me.AdvTree1.BackgroundStyle.Class = "TreeBorderKey"
        Me.AdvTree1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.AdvTree1.DataSource = Me.VFaktorBindingSource
        Me.AdvTree1.DisplayMembers = "Bezeichnung,Faktor,Dauer"
        Me.AdvTree1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AdvTree1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.AdvTree1.Location = New System.Drawing.Point(0, 0)
        Me.AdvTree1.Name = "AdvTree1"
        Me.AdvTree1.NodesConnector = Me.NodeConnector1
        Me.AdvTree1.NodeStyle = Me.ElementStyle1
        Me.AdvTree1.PathSeparator = ";"
        Me.AdvTree1.Size = New System.Drawing.Size(451, 228)
        Me.AdvTree1.Styles.Add(Me.ElementStyle1)
        Me.AdvTree1.TabIndex = 1
        Me.AdvTree1.Text = "AdvTree1"
        Me.AdvTree1.ValueMember = "Faktor"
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
        'VFaktorBindingSource
        '
        Me.VFaktorBindingSource.DataSource = Me.DataSetVFaktorBindingSource
        Me.VFaktorBindingSource.DataMember = "VFaktor"
        '
        'DataSetVFaktorBindingSource
        '
        Me.DataSetVFaktorBindingSource.DataSource = Me.DataSetVFaktor
        Me.DataSetVFaktorBindingSource.Position = 0
        '
        'DataSetVFaktor
        '
        Me.DataSetVFaktor.DataSetName = "DataSetVFaktor"
        Me.DataSetVFaktor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VFaktorTableAdapter
        '
        Me.VFaktorTableAdapter.ClearBeforeFill = True
        '
        'FormContextFaktor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(451, 228)
        Me.Controls.Add(Me.AdvTree1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormContextFaktor"
        Me.Text = "FormContextFaktor"
        CType(Me.AdvTree1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VFaktorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetVFaktorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetVFaktor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvTree1 As DevComponents.AdvTree.AdvTree
    Friend WithEvents DataSetVFaktorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetVFaktor As Minezo.DataSetVFaktor
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents VFaktorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VFaktorTableAdapter As Minezo.DataSetVFaktorTableAdapters.VFaktorTableAdapter
End Class
