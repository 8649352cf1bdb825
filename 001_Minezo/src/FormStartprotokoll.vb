''' <summary>
''' When the form loads, it copies the text in Jalnevan.StartProtokoll into its rich text box.
''' </summary>
Public Class FormStartprotokoll
    Private Sub FormStartprotokoll_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        RichTextBox1.Text = Jalnevan.StartProtokoll
    End Sub
End Class
