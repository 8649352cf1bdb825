''' <summary>
''' On load, runs gpgsm with the argument "-k" from the folder set in DTA_GPG_Path, then appends
''' everything it printed to the rich text box, with standard output first and standard error after
''' it.
''' </summary>
Public Class FormGetCertIDvb

    Private Sub FormGetCertIDvb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim args As String = "-k"

        RichTextBox1.AppendText(Execute(args))
    End Sub

    Private Function Execute(ByVal args As String) As String
        Dim proc As New Process()
        proc.StartInfo.FileName = My.Settings.DTA_GPG_Path & "\gpgsm.exe"
        proc.StartInfo.Arguments = args
        proc.StartInfo.UseShellExecute = False
        proc.StartInfo.RedirectStandardOutput = True
        proc.StartInfo.RedirectStandardError = True
        proc.StartInfo.CreateNoWindow = True

        proc.Start()
        ' Standard error is read in the background while standard output is read to the end, so a
        ' full error pipe cannot block the child process.
        Dim errorTask As System.Threading.Tasks.Task(Of String) = proc.StandardError.ReadToEndAsync()
        Dim output As String = proc.StandardOutput.ReadToEnd() + errorTask.Result
        proc.WaitForExit()
        proc.Close()

        Return output
    End Function
End Class
