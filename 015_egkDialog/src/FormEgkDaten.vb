''' <summary>
''' Shows the data read from an eGK: loadData lists every field of FormEGK.eGKDaten as "name: value".
''' </summary>
Public Class FormEgkDaten
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents RichTextBox1 As New RichTextBox With {.Dock = DockStyle.Fill, .ReadOnly = True}

    Public Sub New()
        Text = "Elektronische Gesundheitskarte (eGK)"
        ClientSize = New Size(519, 500)
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(RichTextBox1)
    End Sub

    Public Sub loadData(data As FormEGK.eGKDaten)
        For Each field In GetType(FormEGK.eGKDaten).GetFields()
            RichTextBox1.AppendText(field.Name & ": " & CStr(field.GetValue(data)) & vbCrLf)
        Next
    End Sub
End Class
