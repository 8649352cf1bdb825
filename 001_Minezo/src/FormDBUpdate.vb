' Shows and applies the database patches that raise the stored database version to the version the
' program needs. On load, each patch is filled into an array under its target version number, and
' the grid gets one row for each step from the current database version up to the target. Clicking
' install walks the same steps in the same order, runs each one through sqlcmd.exe, marks its grid
' row and logs the output. Both handlers turn a version such as "5.8" into an index by removing
' the dot, which keeps grid rows and patch indexes aligned. A step with no command, or a failed
' command, ends the run.
Imports System.IO
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.DotNetBar

Public Class FormDBUpdate


    ''' <summary>
    ''' One patch step: the SQL text handed to sqlcmd and the text shown in the grid.
    ''' </summary>
    Private Structure sPatch
        Dim command As String
        Dim description As String
    End Structure

    ''' <summary>
    ''' Each string is stored under the index of the version it produces, e.g. p53_54 goes to
    ''' patch(54).
    ''' </summary>
    Private p53_54 As String = "UPDATE [ALGE].[dbo].[DB_Version] Set DB_Version = '5.4'"

    Private p54_55 As String = "UPDATE [ALGE].[dbo].[DB_Version] Set DB_Version = '5.5'"

    Private p55_56 As String = "UPDATE [ALGE].[dbo].[DB_Version] Set DB_Version = '5.6'"

    Private p56_57 As String = "UPDATE [ALGE].[dbo].[DB_Version] Set DB_Version = '5.7'"

    Private p57_58 As String = "UPDATE [ALGE].[dbo].[DB_Version] Set DB_Version = '5.8'"

    Private p58_59 As String = "/*"

    Private p59_60 As String = "UPDATE [ALGE].[dbo].[DB_Version] Set DB_Version = '6.0'"

    ' --------------------------------------------------------------------------------
    ' Annahme: max. 100 updates
    ' --------------------------------------------------------------------------------
    Private patch(99) As sPatch
    Public DBvorhanden As String = ""

    Private Sub FormDBUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The target version "6.2" is also written into both handlers, so all three places must
        ' change together.
        LabelVbenoetigt.Text = "6.2"
        LabelVvorhanden.Text = Jalnevan.akuelle_Database
        tools.SuperGrid.enableRowCount(SuperGridControl1)

        ' --------------------------------------------------------------------------------
        ' Array mit Befehlen aufbauen:
        ' --------------------------------------------------------------------------------

        patch(54).command = p53_54
        patch(54).description = "Patch Datenbank von 5.3 auf 5.4"

        patch(55).command = p54_55
        patch(55).description = "Patch Datenbank von 5.4 auf 5.5"

        patch(56).command = p55_56
        patch(56).description = "Patch Datenbank von 5.5 auf 5.6"

        patch(57).command = p56_57
        patch(57).description = "Patch Datenbank von 5.6 auf 5.7"

        patch(58).command = p57_58
        patch(58).description = "Patch Datenbank von 5.7 auf 5.8"

        patch(59).command = p58_59
        patch(59).description = "Patch Datenbank von 5.8 auf 5.9"

        patch(60).command = p59_60
        patch(60).description = "Patch Datenbank von 5.9 auf 6.0"


        ' Removing the dot gives the array index, e.g. "5.8" becomes 58 and "6.2" becomes 62; this
        ' only lines up while minor versions have one digit.
        Dim datenbank_version As Integer = tools.tools.saveCastToInteger(Jalnevan.akuelle_Database.Replace(".", ""))
        Dim programm_version As Integer = tools.tools.saveCastToInteger("6.2".Replace(".", ""))

        ' ----------------------------------------------------------------------------------
        ' Ausgabe aller Updates von dem Level bis zur aktuell installierten Version
        ' ----------------------------------------------------------------------------------
        For index = datenbank_version + 1 To programm_version
            ' With database 5.8, rows for indexes 59 to 62 are added in that order, so grid row 0
            ' belongs to patch 59.
            SuperGridControl1.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow(patch(index).description, "-"))
        Next

    End Sub

    ''' <summary>
    ''' Runs sqlcmd.exe with the given arguments and returns its standard output followed by its
    ''' error text. If the exit code is not zero, it throws with that same text instead.
    ''' </summary>
    Private Function Execute(args As String) As [String]
        Dim ParseIT As New Process()
        ParseIT.StartInfo.FileName = "sqlcmd.exe"
        ParseIT.StartInfo.Arguments = args
        ParseIT.StartInfo.UseShellExecute = False
        ParseIT.StartInfo.RedirectStandardOutput = True
        ParseIT.StartInfo.RedirectStandardError = True
        ParseIT.StartInfo.CreateNoWindow = True

        ' Make a string for holding the output
        Dim program_output As [String] = ""
        Dim exit_code As Integer = 0

        ' Try to start the SQLCMD utility
        ParseIT.Start()

        ' Standard error is read alongside, so a full error pipe cannot stall sqlcmd while
        ' standard output is read.
        Dim errorTask As System.Threading.Tasks.Task(Of String) = ParseIT.StandardError.ReadToEndAsync()
        ' Read the output stream first and then wait.
        program_output = ParseIT.StandardOutput.ReadToEnd()
        ' Error text is placed after the normal output, so an exception message carries both.
        program_output += errorTask.Result

        ' Waiting comes after both streams are read to the end, and ExitCode is read only after
        ' the process has exited.
        ParseIT.WaitForExit()
        exit_code = ParseIT.ExitCode
        ParseIT.Close()

        ' If sqlcmd.exe cannot be started or ends with an error code, an exception is thrown.
        If exit_code <> 0 Then
            Throw New Exception(program_output)
        End If
        Return program_output
    End Function

    Private Sub ButtonXInstall_Click(sender As Object, e As EventArgs) Handles ButtonXInstall.Click
        ' Same index calculation as in the load handler, so this loop walks the rows that the load
        ' handler listed.
        Dim datenbank_version As Integer = tools.tools.saveCastToInteger(Jalnevan.akuelle_Database.Replace(".", ""))
        Dim programm_version As Integer = tools.tools.saveCastToInteger("6.2".Replace(".", ""))

        ' Grid row counter. It starts at 0 because the first loop step matches row 0 of the list
        ' built on load, as long as the database version has not changed since then.
        Dim updated_index As Integer = 0
        ' ----------------------------------------------------------------------------------
        ' Ausgabe aller Updates von dem Level bis zur aktuell installierten Version
        ' ----------------------------------------------------------------------------------
        For index = datenbank_version + 1 To programm_version
            Dim result As String
            ' No patch is filled in for this step (6.1 and 6.2): the run stops here and the row keeps "-".
            If patch(index).command Is Nothing Then
                RichTextBoxExProtokoll.AppendText("Kein Patch vorhanden, Update abgebrochen." + vbCrLf)
                Exit For
            End If
            Try
                ' -Q runs the patch text as one query and then exits. -b makes an SQL error give a
                ' nonzero exit code, which Execute turns into an exception.
                result = Execute("-U sa -P <PASSWORD> -S sqlhost.example\JALNEVAN -H JALNEVAN -b -Q """ + patch(index).command + """")
            Catch ex As Exception
                ' The failure text goes to the log and later steps are skipped, so their rows keep
                ' "-".
                RichTextBoxExProtokoll.AppendText(ex.Message + vbCrLf)
                Exit For
            End Try

            ' A row is marked only after its command succeeded, so rows marked "installiert"
            ' always form an unbroken run from the top.
            tools.SuperGrid.setCellContent(SuperGridControl1, updated_index, 1, "installiert")
            updated_index = updated_index + 1
            RichTextBoxExProtokoll.AppendText(result + vbCrLf)
        Next
    End Sub
End Class
