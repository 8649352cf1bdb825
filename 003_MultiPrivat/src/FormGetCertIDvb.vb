' Shows the user a list of X.509 certificates to pick from, taken from the key listing that
' gpgsm.exe in the configured GPG folder prints for "-k". The caller must call setGPGPath before
' showing the form, because Load closes it at once when the path is empty, and may call setMessage
' with msgSignCert or msgEncryptCert as the prompt. Load splits the listing into
' blank-line-separated blocks and adds one tree node per certificate, with its lines as child
' nodes. After the form closes, the caller reads result and resultValid.
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar

Public Class FormGetCertIDvb
    Public result As String
    Public resultValid As Boolean
    Private GPGPath As String = ""
    Public msgSignCert As String = "Bitte wählen Sie das x509 Zertifikat zum signieren der Abrechnungsdaten aus." & _
                      "(Wählen Sie das auf Ihren Namen ausgestellt Zertifikat; Sie benötigen die Passphrase!)"
    Public msgEncryptCert As String = "Bitte wählen Sie das x509 Zertifikat zum verschlüsseln der Abrechnungsdaten aus." & _
                 "(Wählen Sie das Zertifikat der Datenannahmestellen!)"
    Public Sub setMessage(ByVal s As String)
        Me.RichTextBoxMsg.Text = s
    End Sub
    Public Sub setGPGPath(ByVal p As String)
        GPGPath = p
    End Sub
    Private Sub FormGetCertIDvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reset on every load, so closing through Abbrechen or the GPG error leaves resultValid
        ' False.
        result = ""
        resultValid = False
        If GPGPath = "" Then
            Dim msg As String, title As String
            msg = "GPG ist möglicherweise nicht eingerichtet. " &
                "Bitte ´lesen Sie im Handbuch nach wie Sie GPG einrichten"
            title = "GPG Fehler"

            MessageBoxEx.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Exit Sub
        End If

        Dim ElementStyle As ElementStyle = New ElementStyle()
        ElementStyle.WordWrap = True
        ElementStyle.Name = "InfoStyle"
        ElementStyle.MaximumWidth = Me.Width - 60
        ElementStyle.TextColor = System.Drawing.SystemColors.HotTrack

        AdvTree1.Styles.Add(ElementStyle)



        Dim Node1 As DevComponents.AdvTree.Node
        Dim NodeInfo As DevComponents.AdvTree.Node
        AdvTree1.ExpandAll()
        Dim s As String = Execute("-k")
        Dim lines() As String = s.Split(ControlChars.Lf)

        Dim mContent(-1) As String
        Dim posMContent As Integer = 0

        ' Starts at index 2 to skip the listing's first two lines. Each non-blank line is trimmed
        ' and appended with a "|" to the current block.
        For i As Integer = 2 To lines.Length - 1
            Dim line As String = lines(i)
            If line <> "" And line IsNot Nothing Then
                ReDim Preserve mContent(posMContent)
                mContent(posMContent) += lines(i).TrimEnd(" ").TrimStart(" ")
                mContent(posMContent) += "|"
            ElseIf posMContent < mContent.Length Then
                posMContent += 1
            End If

        Next


        For i As Integer = 0 To mContent.Length - 1

            Node1 = New Node()

            ' Example: block "ID: 0x1|S/N: 5|Issuer: A|Subject: B|" splits into five parts, with
            ' an empty last one. Its text is "Subject: B" and its name is " 0x1", the piece
            ' between the first and second colon, untrimmed.
            Dim zeilen() As String = mContent(i).Split("|")
            If zeilen.Length < 4 Then Continue For
            Node1.Text = zeilen(3)
            Node1.Name = zeilen(0).Split(":")(1)

            For j As Integer = 0 To zeilen.Length - 1
                NodeInfo = New Node()
                ' Each child cell also strips the carriage return that remains after splitting on
                ' line feeds.
                NodeInfo.Cells(0).Text = zeilen(j).TrimStart(" ").TrimEnd(" ").TrimEnd(ControlChars.Cr)
                NodeInfo.Cells(0).StyleNormal = AdvTree1.Styles("InfoStyle")
                Node1.Nodes.Add(NodeInfo)
            Next


            AdvTree1.Nodes.Add(Node1)
        Next
    End Sub
    Private Function Execute(ByVal args As String) As String
        Dim p As New Process
        p.StartInfo.FileName = GPGPath & "\gpgsm.exe"
        p.StartInfo.Arguments = args
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.RedirectStandardError = True
        p.StartInfo.CreateNoWindow = True
        p.Start()
        ' Standard error is read asynchronously while standard output is read synchronously, so
        ' neither pipe can fill and stall the process. Error text is appended after the output.
        Dim errTask As System.Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
        Dim s As String = p.StandardOutput.ReadToEnd() _
        + errTask.Result
        p.WaitForExit()
        p.Close()
        Return s
    End Function

    Private Sub ButtonXOK_Click(sender As Object, e As EventArgs) Handles ButtonXOK.Click
        ' Any selection other than exactly one node is ignored and the form stays open.
        If AdvTree1.SelectedNodes.Count = 1 Then
            result = AdvTree1.SelectedNodes(0).Name
            resultValid = True
            Me.Close()
        End If
    End Sub

    Private Sub ButtonXAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonXAbbrechen.Click
        Me.Close()
    End Sub

    Private Sub CheckBoxShowAll_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxShowAll.CheckedChanged
        If CheckBoxShowAll.Checked Then
            AdvTree1.ExpandAll()
        Else
            AdvTree1.CollapseAll()
        End If
    End Sub
End Class
