<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFaktorAendern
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
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.VFaktorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetVFaktorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetVFaktor = New Minezo.DataSetVFaktor()
        Me.VFaktorTableAdapter = New Minezo.DataSetVFaktorTableAdapters.VFaktorTableAdapter()
        Me.ButtonXOK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonXCancel = New DevComponents.DotNetBar.ButtonX()
        CType(Me.VFaktorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetVFaktorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetVFaktor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBoxEx1
        '
        Me.ComboBoxEx1.DataSource = Me.VFaktorBindingSource
        Me.ComboBoxEx1.DisplayMember = "Bezeichnung"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.DropDownColumns = "Bezeichnung,Faktor"
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 14
        Me.ComboBoxEx1.Location = New System.Drawing.Point(12, 12)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(183, 20)
        Me.ComboBoxEx1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ComboBoxEx1.TabIndex = 0
        Me.ComboBoxEx1.ValueMember = "Faktor"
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
        'ButtonXOK
        '
        Me.ButtonXOK.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXOK.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXOK.Location = New System.Drawing.Point(12, 38)
        Me.ButtonXOK.Name = "ButtonXOK"
        Me.ButtonXOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXOK.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonXOK.TabIndex = 1
        Me.ButtonXOK.Text = "Übernehmen"
        '
        'ButtonXCancel
        '
        Me.ButtonXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonXCancel.Location = New System.Drawing.Point(120, 38)
        Me.ButtonXCancel.Name = "ButtonXCancel"
        Me.ButtonXCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ButtonXCancel.TabIndex = 2
        Me.ButtonXCancel.Text = "Abbrechen"
        '
        'FormFaktorAendern
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(211, 76)
        Me.Controls.Add(Me.ButtonXCancel)
        Me.Controls.Add(Me.ButtonXOK)
        Me.Controls.Add(Me.ComboBoxEx1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormFaktorAendern"
        Me.Text = "Faktor ändern..."
        CType(Me.VFaktorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetVFaktorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetVFaktor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents DataSetVFaktorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetVFaktor As Minezo.DataSetVFaktor
    Friend WithEvents VFaktorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VFaktorTableAdapter As Minezo.DataSetVFaktorTableAdapters.VFaktorTableAdapter
    Friend WithEvents ButtonXOK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonXCancel As DevComponents.DotNetBar.ButtonX
End Class
