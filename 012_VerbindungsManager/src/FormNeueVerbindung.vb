''' <summary>
''' Dialog that collects a name and a file path, copying both into its public fields only when
''' validation passes on OK.
''' </summary>
Public Class FormNeueVerbindung
    Public name As String
    Public file As String
    ''' <summary>
    ''' Stays False after Cancel or a failed validation, so callers should check it before reading
    ''' name and file.
    ''' </summary>
    Public OK As Boolean = False

    Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        If SuperValidator1.Validate() Then
            name = TextBoxName.Text
            file = TextBoxFile.Text
            OK = True
            Me.Close()
        End If


    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub
End Class
