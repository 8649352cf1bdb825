' Shows a context help page in the embedded browser. Call setDocName before the form loads to
' choose the page. On load the form checks whether that page can be opened, and shows the local
' error page if it cannot or if no page was chosen. Toolbar buttons open the contents page or go
' back.
Imports System.Net
Public Class FormHilfe
    Private _url As Uri = Nothing

    ''' <summary>
    ''' Opening the URL is the test itself, so any exception, such as a missing file, returns False.
    ''' The page argument is ignored and _url is checked instead.
    ''' </summary>
    Private Function CanReachPage(page As String) As Boolean
        Try
            Using client = New WebClient()
                Using stream = client.OpenRead(_url)
                    Return True
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function

    Private Sub FormHilfe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (_url IsNot Nothing) Then
            If CanReachPage(_url.ToString()) Then
                WebBrowserContextHelp.Url = _url
            Else
                Dim url As Uri = New Uri("file://" + EXEC_PATH + "/ContextHelp/errorPage.html")
                WebBrowserContextHelp.Url = url
            End If


        Else
            Dim url As Uri = New Uri("file://" + EXEC_PATH + "/ContextHelp/errorPage.html")
            WebBrowserContextHelp.Url = url
        End If
    End Sub

    Public Sub setDocName(ByVal docName As String)
        ' Only this display name is changed. Any other name is used as it stands, so "Foo" becomes
        ' ContextHelp/Foo.html.
        If docName = "SMTP (Mail) Profile" Then
            docName = "SmtpProfile"
        End If
        Dim url As Uri = New Uri("file://" + EXEC_PATH + "/ContextHelp/" + docName + ".html")
        _url = url
    End Sub

    Private Sub ToolStripButtonInhalt_Click(sender As Object, e As EventArgs) Handles ToolStripButtonInhalt.Click
        Dim url As Uri = New Uri("file://" + EXEC_PATH + "/ContextHelp/inhalt.html")
        WebBrowserContextHelp.Url = url
    End Sub

    Private Sub ToolStripButtonBack_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBack.Click
        WebBrowserContextHelp.GoBack()
    End Sub

End Class
