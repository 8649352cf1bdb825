''' <summary>
''' Shows the unparsed text of a KVK card (FormEGK.eGKDaten.kvkData); the caller appends it to RichTextBox2.
''' </summary>
Public Class FormKVKDaten
    Inherits DevComponents.DotNetBar.Office2007Form

    Public WithEvents RichTextBox2 As New RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True}

    Public Sub New()
        Text = "Krankenversichertenkarte (KVK)"
        ClientSize = New Size(519, 300)
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(RichTextBox2)
    End Sub
End Class
