' Yes/no prompt: set txt before the form loads, and getResult afterward reports True only if Yes
' closed it.
Imports DevComponents.DotNetBar

Public Class FormYesNo
    Dim result As Boolean = False
    Public txt As String = ""

    Private Sub FormYesNo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        result = False
        RichTextBox1.Text = txt
    End Sub

    Private Sub ButtonXYes_Click(sender As Object, e As EventArgs) Handles ButtonXYes.Click
        result = True
        Me.Close()
    End Sub

    Private Sub ButtonXNo_Click(sender As Object, e As EventArgs) Handles ButtonXNo.Click
        result = False
        Me.Close()
    End Sub
    ''' <summary>
    ''' Closing the window any other way leaves the result False.
    ''' </summary>
    Function getResult() As Boolean
        Return result
    End Function
End Class
