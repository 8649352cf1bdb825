''' <summary>
''' Looks for a newer build on the update server (setting UpdateServerPath, a folder or URL; empty: no updates): the
''' server's file "changeset" holds the newest build number, setup_&lt;number&gt;.exe beside it installs that build. A build
''' newer than changeset.changesetID (or the build asked for) is downloaded into the temp folder (speicherort), which
''' mainForm starts on exit.
''' </summary>
Public Class updateManager

    Public speicherort As String = ""
    Private newChangeset As Integer

    Private Function ServerFile(ByVal name As String) As String
        Return My.Settings.UpdateServerPath.TrimEnd("/"c, "\"c) & "/" & name
    End Function

    Public Function checkForUpdates() As Boolean
        If String.IsNullOrEmpty(My.Settings.UpdateServerPath) Then Return False
        Try
            Using client As New System.Net.WebClient
                newChangeset = tools.tools.saveCastToInteger(client.DownloadString(ServerFile("changeset")).Trim())
            End Using
        Catch ex As Exception
            logfile.log("Updatemanager", ex.Message)
            Return False
        End Try
        Return newChangeset > changeset.changesetID
    End Function

    ''' <summary>Downloads the newest build found by checkForUpdates, or the given build number (False when it is no number).</summary>
    Public Function downloadChangeset(Optional ByVal version As String = Nothing) As Boolean
        If version IsNot Nothing Then
            If Not Integer.TryParse(version.Trim(), newChangeset) Then Return False
        End If
        Dim target As String = IO.Path.Combine(IO.Path.GetTempPath(), "ALGE_Update_" & newChangeset.ToString & ".exe")
        Try
            Using client As New System.Net.WebClient
                client.DownloadFile(ServerFile("setup_" & newChangeset.ToString & ".exe"), target)
            End Using
        Catch ex As Exception
            logfile.log("Updatemanager", ex.Message)
            Return False
        End Try
        speicherort = target
        Return True
    End Function

    ''' <summary>Offers the download in the update balloon at the bottom right of the owner's screen.</summary>
    Public Sub startBallon(ByVal owner As Form)
        Dim ballon As New allertCustom(Me)
        Dim screenRect As Rectangle = Screen.GetWorkingArea(owner)
        ballon.Location = New Point(screenRect.Right - ballon.Width, screenRect.Bottom - ballon.Height)
        ballon.Show(False)
    End Sub

End Class
