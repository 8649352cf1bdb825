''' <summary>
''' Lets a caller learn which of two buttons closed the form by reading ButtonResult after it
''' closes.
''' </summary>
Public Class FormTextYesNo
    ''' <summary>
    ''' Holds 0, which matches neither enum member, until the Load handler runs.
    ''' </summary>
    Public ButtonResult As EButtonResult
    Public Enum EButtonResult
        ButtonWeiter = 1
        ButtonAbbrechen = 2
    End Enum

    Private Sub ButtonXWeiter_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXWeiter.Click

        ButtonResult = EButtonResult.ButtonWeiter

        Me.Close()

    End Sub

    Private Sub ButtonXAbbrechen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXAbbrechen.Click

        ButtonResult = EButtonResult.ButtonAbbrechen

        Me.Close()

    End Sub

    Private Sub FormTextYesNo_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Set as the default so that closing the window any other way reads as ButtonAbbrechen.
        ButtonResult = EButtonResult.ButtonAbbrechen

    End Sub
End Class
