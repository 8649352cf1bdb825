''' <summary>
''' Dialog that keeps the updateManager it was given. The exit button only closes it. The download
''' button first sets the shared sema_download_requestet flag to True, then closes.
''' </summary>
Public Class allertCustom
    Private currentUpdateManager As updateManager

    Public Sub New(um As updateManager)
        Me.InitializeComponent()
        currentUpdateManager = um
    End Sub

    Private Sub ButtonXExit_Click(sender As Object, e As EventArgs) Handles ButtonXExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonX1Download_Click(sender As Object, e As EventArgs) Handles ButtonX1Download.Click
        sema_download_requestet = True
        Me.Close()

    End Sub
End Class
