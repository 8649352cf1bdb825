' Drives a setup tool that creates or drops a SQL Server database, writes and checks a client
' connection string, and registers document templates. Creating a database takes two steps. First,
' createScript copies a chosen .sql template into a sibling file prefixed "create" and swaps three
' marker lines. Then createDatabase feeds that file to sqlcmd through Execute, and the output goes
' to RichTextBox1. Connection settings are written into a chosen XML config file by
' writeERGOXMLConfig and may then be Base64-encoded in place by csencrypt, so those two must run
' in that order. Template installation goes through the sql.SQL module, whose log events reach the
' output window once Form1_Load has subscribed Log.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.IO
Imports System.Security.Cryptography
Imports sql
Imports System.Data.OleDb
Imports System.Xml
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Every input is read straight from the form's controls when a button is clicked. The class keeps
''' no fields of its own, so each handler works from whatever the text boxes hold at that moment.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Appends without adding a line break, so callers that want separate lines must supply their
    ''' own. Scrolling to the caret keeps the newest text visible.
    ''' </summary>
    Public Sub printOutputWindow(ByVal msg As String)
        RichTextBox1.AppendText(msg)
        RichTextBox1.ScrollToCaret()
    End Sub

    Public Sub UserMessage(ByVal s1 As String, ByVal s2 As String)

        MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Returns only the name part, so "C:\sql\base.sql" gives "base.sql".
    ''' </summary>
    Private Function FileNameWithoutPath(ByVal FullPath As String) As String
        Return IO.Path.GetFileName(FullPath).ToString()
    End Function

    ''' <summary>
    ''' Returns the folder without a trailing backslash, so "C:\sql\base.sql" gives "C:\sql". This
    ''' is why callers insert "\" themselves before appending a file name.
    ''' </summary>
    Private Function PathWithoutFilename(ByVal FullPath As String) As String
        Return IO.Path.GetDirectoryName(FullPath).ToString()
    End Function

    ''' <summary>
    ''' Quotes a value for a Windows command line so the child program's argument parser reads it
    ''' back unchanged. Backslashes before a quote are doubled and the quote is escaped. Trailing
    ''' backslashes are doubled so they cannot escape the closing quote. Examples: a"b becomes
    ''' "a\"b", and C:\data\ becomes "C:\data\\". Nothing is treated as an empty string and gives
    ''' "".
    ''' </summary>
    Private Function QuoteArgument(ByVal value As String) As String
        If value Is Nothing Then value = ""
        Dim escaped As String = Regex.Replace(value, "(\\*)""", "$1$1\""")
        escaped = Regex.Replace(escaped, "(\\+)$", "$1$1")
        Return Chr(34) & escaped & Chr(34)
    End Function

    ''' <summary>
    ''' Only an OK result replaces the box text. The chosen folder later becomes the prefix of the
    ''' .mdf and .ldf paths written by createScript.
    ''' </summary>
    Private Sub TextBoxXDatenpfad_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXDatenpfad.ButtonCustomClick

        Dim filename As String

        Dim FolderBrowserDialog As New FolderBrowserDialog()

        FolderBrowserDialog.ShowNewFolderButton = True

        If (FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            filename = FolderBrowserDialog.SelectedPath

            TextBoxXDatenpfad.Text = filename

        End If

    End Sub

    ''' <summary>
    ''' Only the folder and name of the chosen file matter later, because createScript writes its
    ''' output next to the template.
    ''' </summary>
    Private Sub TextBoxTemplate_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxTemplate.ButtonCustomClick

        Dim filename As String

        Dim OpenFileDialog As New OpenFileDialog()

        OpenFileDialog.Title = "Datenbanktemplate auswählen"
        OpenFileDialog.InitialDirectory = "C:\"

        OpenFileDialog.Filter = "SQL Files (*sql) |*.sql"
        OpenFileDialog.FilterIndex = 1
        OpenFileDialog.RestoreDirectory = True

        If (OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            filename = OpenFileDialog.FileName

            TextBoxTemplate.Text = filename

        End If

    End Sub

    ''' <summary>
    ''' Runs drop.sql through sqlcmd. That name has no folder, so it is resolved against the
    ''' process's current working directory, not the template folder. Each credential goes through
    ''' QuoteArgument so spaces or quotes stay inside one argument. The output, including a start-up
    ''' error message, is appended to the output window.
    ''' </summary>
    Private Sub dropDatabase()

        Dim Msg As String
        Msg = Execute("-U " & QuoteArgument(TextBoxXUser.Text) & " -P " & QuoteArgument(TextBoxXPasswort.Text) & " -S " & QuoteArgument(TextBoxXServer.Text) & " -H " & QuoteArgument(TextBoxXHost.Text) & " -i drop.sql ")
        RichTextBox1.AppendText(Msg)

    End Sub

    ''' <summary>
    ''' Relies on createScript having written the file first. It rebuilds the same path, so
    ''' C:\sql\base.sql becomes C:\sql\createbase.sql, and passes it to sqlcmd with -i.
    ''' </summary>
    Private Sub createDatabase()

        Dim path As String
        Dim file As String
        Dim createfile As String
        Dim Msg As String

        path = PathWithoutFilename(TextBoxTemplate.Text)
        file = FileNameWithoutPath(TextBoxTemplate.Text)

        createfile = path & "\create" & file

        Msg = Execute("-U " & QuoteArgument(TextBoxXUser.Text) & " -P " & QuoteArgument(TextBoxXPasswort.Text) & " -S " & QuoteArgument(TextBoxXServer.Text) & " -H " & QuoteArgument(TextBoxXHost.Text) & " -i " & QuoteArgument(createfile))

        RichTextBox1.AppendText(Msg)

    End Sub

    ''' <summary>
    ''' Runs sqlcmd.exe with the given arguments and returns standard output followed by standard
    ''' error. If the process cannot be started, the error message is returned instead.
    ''' </summary>
    Private Function Execute(ByVal args As String) As String

        'http://stackoverflow.com/questions/1469764/run-command-prompt-commands

        Dim p As New Process()

        ' The executable path comes from application settings. Standard error is read
        ' asynchronously while standard output is read to the end, because reading both
        ' synchronously can block when the child fills the pipe that is not being drained. The
        ' result is standard output followed by standard error. If the process cannot start, only
        ' the exception message and a line break come back.
        p.StartInfo.FileName = My.Settings.SqlCmd
        p.StartInfo.Arguments = args
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.RedirectStandardError = True
        p.StartInfo.CreateNoWindow = True
        Dim output As String = ""
        Try
            p.Start()
            Dim errTask As System.Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
            output = p.StandardOutput.ReadToEnd()
            output += errTask.Result
            p.WaitForExit()
            p.Close()
        Catch ex As Exception
            output += ex.Message & vbCrLf
        End Try

        Return output

    End Function


    ''' <summary>
    ''' Builds the creation script line by line and reports whether the output file exists
    ''' afterwards. A line exactly equal to ###ERGODB###, ###ERGOLOG### or ###NAME### is replaced by
    ''' the data file clause, the log file clause or the CREATE DATABASE statement. Every other line
    ''' is copied unchanged. Any read or write exception closes whichever streams were opened and
    ''' returns False.
    ''' </summary>
    Private Function createScript() As Boolean

        Dim path As String
        Dim templateFile As String
        Dim createfile As String

        Dim NewDB As String
        Dim NewLog As String
        Dim NewName As String

        path = PathWithoutFilename(TextBoxTemplate.Text)
        templateFile = FileNameWithoutPath(TextBoxTemplate.Text)

        createfile = path & "\create" & templateFile

        ' A failed delete only shows a message. The method carries on and still writes the file.
        If File.Exists(createfile) Then
            Try
                File.Delete(createfile)
            Catch ex As Exception
                UserMessage("Die Datei " & vbCrLf & createfile & "konnte nicht gelöscht werden. Versuchen Sie die Datei manuell zu löschen!", "Script erzeugen")
            End Try
        End If

        ' Single quotes are doubled because the name and data path end up inside N'...' literals
        ' in the generated T-SQL, so O'Neil becomes O''Neil. The entered name is used for both the
        ' .mdf and the _log.ldf file under a fixed subfolder of the data path.
        NewName = Replace(TextBoxX1Dateiname.Text, "'", "''")

        NewDB = "( NAME = N'ALGE', FILENAME = N'" & Replace(TextBoxXDatenpfad.Text, "'", "''") & "\MSSQL12.ALGE\MSSQL\DATA\" & NewName & ".mdf' , SIZE = 12288KB , MAXSIZE = UNLIMITED, FILEGROWTH = 1024KB )"
        NewLog = "( NAME = N'ALGE_log', FILENAME = N'" & Replace(TextBoxXDatenpfad.Text, "'", "''") & "\MSSQL12.ALGE\MSSQL\DATA\" & NewName & "_log.ldf' , SIZE = 5184KB , MAXSIZE = 2048GB , FILEGROWTH = 10%)"
        ' NewName is reused here. After serving as the file name inside NewDB and NewLog, it now
        ' holds the statement for the ###NAME### marker, so the database name itself stays fixed
        ' whatever file name was entered.
        NewName = "CREATE DATABASE [ALGE]"

        Dim fstemplate As FileStream = Nothing
        Dim fsout As FileStream = Nothing

        Try
            fstemplate = New FileStream(path & "\" & templateFile, FileMode.Open, FileAccess.Read)
            fsout = New FileStream(createfile, FileMode.OpenOrCreate, FileAccess.Write)
            Dim srtemplate As StreamReader = New StreamReader(fstemplate)
            Dim sw As StreamWriter = New StreamWriter(fsout)
            Dim s As String

            srtemplate.BaseStream.Seek(0, SeekOrigin.Begin)

            ' Peek returns -1 at end of stream, so the loop ends after the last line. Markers must
            ' fill the whole line with no extra spaces, since the comparison is exact.
            While srtemplate.Peek() > -1
                s = srtemplate.ReadLine()
                If s = "###ERGODB###" Then s = NewDB
                If s = "###ERGOLOG###" Then s = NewLog
                If s = "###NAME###" Then s = NewName
                sw.WriteLine(s)
            End While

            ' Closing the writer flushes its buffered text to the file; without that the script
            ' could be left incomplete.
            srtemplate.Close()
            sw.Close()

            fstemplate.Close()
            fsout.Close()
        Catch ex As Exception
            If fstemplate IsNot Nothing Then fstemplate.Close()
            If fsout IsNot Nothing Then fsout.Close()
            Return False
        End Try

        If (File.Exists(createfile)) Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' The wait cursor covers the whole run. sqlcmd is started only when createScript returns True;
    ''' otherwise the user gets a message hinting at missing administrator rights.
    ''' </summary>
    Private Sub ButtonXErzeugen_Click(sender As Object, e As EventArgs) Handles ButtonXErzeugen.Click

        Me.UseWaitCursor = True

        If createScript() = True Then

            createDatabase()

        Else
            UserMessage("Das Script zum Erstellen der Datenbank konnte nicht erzeugtwerden " & vbCrLf & "Haben Sie den Einrichtungsasistenten mit Administratorrechten gestartet ?", "Script erzeugen")

        End If

        Me.UseWaitCursor = False

    End Sub


    ''' <summary>
    ''' Dropping requires the confirmation box to be ticked. The box is not cleared afterwards, so
    ''' it stays ticked for later clicks.
    ''' </summary>
    Private Sub ButtonXDeleteDB_Click(sender As Object, e As EventArgs) Handles ButtonXDeleteDB.Click

        If CheckBoxLoeschenBestaetigen.Checked = True Then
            dropDatabase()
        Else
            UserMessage("Bitte bestätigen Sie das Löschen der Datenbank", "Bestätigung erforderlich")
        End If

    End Sub

    Private Sub ButtonXNeueDB_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Opens an OLE DB connection, runs the query and returns the first column of the first row as
    ''' text. A single space marks failure. Any exception, including reading Item(0) when the query
    ''' returned no rows, closes the connection and shows the full exception. It also writes the
    ''' exception to TextBoxX4Msg and leaves result at " ".
    ''' </summary>
    Private Function runSelectAtomicSql(conString As String, Sqlcmd As String) As String

        Dim OleDBCon As OleDbConnection = New OleDbConnection()
        Dim OleDBCmmd As OleDbCommand = New OleDbCommand()
        Dim result As String

        result = " "

        OleDBCon.ConnectionString = conString
        OleDBCmmd.Connection = OleDBCon

        Try

            OleDBCon.Open()
            OleDBCmmd.CommandText = Sqlcmd
            Dim reader As OleDbDataReader = OleDBCmmd.ExecuteReader()
            reader.Read()
            result = reader.Item(0).ToString
            OleDBCon.Close()

        Catch ex As Exception

            OleDBCon.Close()
            UserMessage(ex.ToString, "Datenbank Fehler")
            TextBoxX4Msg.Text = ex.ToString

        End Try

        Return result

    End Function

    ''' <summary>
    ''' Builds the connectionString attribute text with every field passed through
    ''' SecurityElement.Escape. Characters such as &amp;, &lt; or a double quote in the password
    ''' become XML entities, so the attribute stays well-formed. The file is loaded with no
    ''' resolver, so external references are not fetched. Load, edit and save each have their own
    ''' catch and message, and each returns False.
    ''' </summary>
    Private Function writeERGOXMLConfig() As Boolean

        Dim connectionString As String

        connectionString = "connectionString= ""Provider=SQLNCLI11;Data Source=" & System.Security.SecurityElement.Escape(TextBoxX1Host.Text) & ";Persist Security Info=True;Password=" & System.Security.SecurityElement.Escape(TextBoxXPass.Text) & ";User ID=" & System.Security.SecurityElement.Escape(TextBoxX1UserID.Text) & ";Initial Catalog=" & System.Security.SecurityElement.Escape(TextBoxX3DB.Text) & """"

        Dim xml As New XmlDocument
        xml.XmlResolver = Nothing

        Try
            xml.Load(TextBoxXJalnevanConfigFile.Text)
        Catch ex As Exception
            UserMessage("Das Jalnevan Konfigurationsfile konnte nicht geöffnet werden", "Dateifehler")
            Return False
        End Try

        Try

            Dim xmlNode As XmlNode = xml.DocumentElement

            ' Only direct children of the root are examined, and xmlNode doubles as the loop
            ' variable. A matching connectionStrings element has its whole content replaced by one
            ' add element, so other entries inside it are dropped. The Chr(13) characters only
            ' separate attributes as whitespace.
            For Each xmlNode In xmlNode.ChildNodes

                If xmlNode.Name = "connectionStrings" Then

                    Dim ConString As String = "<add name=" & Chr(34) & "Minezo.My.MySettings.MinezoConnectionString" & Chr(34) & Chr(13) & connectionString & Chr(13) & "providerName=" & Chr(34) & "System.Data.OleDb" & Chr(34) & " /> " & Chr(13)

                    xmlNode.InnerXml = ConString

                End If

            Next

        Catch ex As Exception
            UserMessage("Das ALGE Konfigurationsfileist ist beschädigt", "Dateifehler")
            Return False
        End Try


        Try
            xml.Save(TextBoxXJalnevanConfigFile.Text)
        Catch ex As Exception
            UserMessage("Das ALGE Konfigurationsfile konnte nicht gespeichert werden", "Dateifehler")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Finds the add element whose name attribute matches strSettingName. It replaces that
    ''' element's connectionString value with the Base64 of its ASCII bytes and saves the file back,
    ''' so "ab" becomes "YWI=". The ASCII encoding turns non-ASCII characters into "?" before
    ''' encoding. A missing element throws, and that ends in False just like a load or save error.
    ''' </summary>
    Private Function csencrypt(ConfigPath As String) As Boolean

        ' Load our configuration
        Dim xmlConfig As New XmlDocument
        Dim xmlConnString As XmlNode
        Dim strSettingName As String = "Minezo.My.MySettings.MinezoConnectionString"

        xmlConfig.XmlResolver = Nothing

        Try
            xmlConfig.Load(ConfigPath)

            ' Verify the connection string is stored in the correct location
            xmlConnString = xmlConfig.SelectSingleNode("//add[@name=""" & strSettingName & """]")
            If IsNothing(xmlConnString) Then
                ' not found
                Throw New ApplicationException("Required '" & strSettingName & "' Setting not found")
            End If

            ' Loop through all attributes we found
            For Each setAttribute As XmlAttribute In xmlConnString.Attributes
                ' Each call encodes whatever text the attribute holds at the time. A second call
                ' without a fresh writeERGOXMLConfig therefore encodes the Base64 text again.
                If setAttribute.Name = "connectionString" Then
                    ' we found it, encode it
                    setAttribute.Value = Convert.ToBase64String(System.Text.ASCIIEncoding.ASCII.GetBytes(setAttribute.Value))
                End If
            Next

            ' Save the result
            xmlConfig.Save(ConfigPath)

        Catch ex As Exception
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' count collects failures. A failed write counts once and skips encoding. Encoding is
    ''' attempted only after a successful write with the check box ticked. Any non-zero count shows
    ''' one generic error, on top of any specific message the called method already showed.
    ''' </summary>
    Private Sub ButtonX2Speichern_Click(sender As Object, e As EventArgs) Handles ButtonX2Speichern.Click

        Dim count As Integer

        count = 0

        If writeERGOXMLConfig() = True Then
            If CheckBoxVerschluesseltSpeichern.Checked = True Then
                If csencrypt(TextBoxXJalnevanConfigFile.Text) = False Then
                    count += 1
                End If
            End If
        Else
            count += 1
        End If

        If count > 0 Then
            UserMessage("Fehler beim Speichern der Datenbankverbindung", "Dateifehler")
        Else
            UserMessage("Datenbankverbindung wurde erfolgreich gespeichert", "Datenbankverbindung")
        End If

    End Sub

    ''' <summary>
    ''' Checks the connection by reading DB_Version from the DB_Version table. Text in
    ''' TextBoxXConnString is used unchanged. Only when that box is empty is a SQL Server Native
    ''' Client string assembled from the host, password, user and database boxes, without the XML
    ''' escaping used by writeERGOXMLConfig.
    ''' </summary>
    Private Sub ButtonX1Testen_Click(sender As Object, e As EventArgs) Handles ButtonX1Testen.Click

        Dim conString As String
        Dim sqlcmd As String
        Dim result As String

        If TextBoxXConnString.Text = "" Then
            conString = "Provider=SQLNCLI11;Data Source=" & TextBoxX1Host.Text & ";Persist Security Info=True;Password=" & TextBoxXPass.Text & ";User ID=" & TextBoxX1UserID.Text & ";Initial Catalog=" & TextBoxX3DB.Text
        Else
            conString = TextBoxXConnString.Text
        End If

        sqlcmd = "SELECT DB_Version FROM DB_Version"
        result = runSelectAtomicSql(conString, sqlcmd)

        ' " " is the failure marker from runSelectAtomicSql. A genuine version value of a single
        ' space would also be reported as failure. On success, trailing spaces are trimmed for
        ' display.
        If result = " " Then
            TextBoxX4Msg.ForeColor = Color.Red
            TextBoxX4Msg.Text = "Es konnte keine Verbindung zur angegebenen Datenbank hergestellt werden: Result =" + result
        Else
            TextBoxX4Msg.ForeColor = Color.Green
            TextBoxX4Msg.Text = "Verbindung zur ALGE Datenbank Version " + result.TrimEnd() + " hergestellt"
        End If

    End Sub

    Private Sub TextBoxXJalnevanConfigFile_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXJalnevanConfigFile.ButtonCustomClick

        Dim filename As String

        Dim OpenFileDialog As New OpenFileDialog()

        OpenFileDialog.Title = "ALGE Konfigurationsfile"
        OpenFileDialog.InitialDirectory = "C:\"

        ' The filter matches one fixed file name, so only a config file with exactly that name is
        ' offered.
        OpenFileDialog.Filter = "Config Files (alge.exe.config) |alge.exe.config"
        OpenFileDialog.FilterIndex = 1
        OpenFileDialog.RestoreDirectory = True

        If (OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            filename = OpenFileDialog.FileName

            TextBoxXJalnevanConfigFile.Text = filename

        End If

    End Sub

    ''' <summary>
    ''' Subscribed to sql.SQL.logEvent in Form1_Load. It joins the two message parts with a space
    ''' and adds no line break.
    ''' </summary>
    Public Sub Log(sender As Object, e As LogEventArgs)
        printOutputWindow(e.msg + " " + e.msg1)
    End Sub



    ''' <summary>
    ''' Adds one Formulare row and returns the value insertIntoSql gives back. ButtonXInstall passes
    ''' that value to insertProperty as IDX_Formulare. Columns and values are matched by array
    ''' position, and each array holds three entries, 0 to 2. The string values are wrapped in
    ''' single quotes with inner quotes doubled because they go into the statement as SQL literals.
    ''' </summary>
    Private Function insertTemplate(path As String, file As String, useFor As String) As Integer

        Dim table As String
        Dim columns(2) As String
        Dim values(2) As String
        Dim IDX As Integer

        table = "[ALGE].[dbo].[Formulare]"

        columns(0) = "Path"
        columns(1) = "Name"
        columns(2) = "UseFor"

        values(0) = "'" & Replace(path, "'", "''") & "'"
        values(1) = "'" & Replace(file, "'", "''") & "'"
        values(2) = "'" & Replace(useFor, "'", "''") & "'"

        IDX = sql.SQL.insertIntoSql("Minezo", table, columns, values)

        Return IDX

    End Function

    ''' <summary>
    ''' Quotes the strings the same way as insertTemplate. The form index is written as a bare
    ''' number, and the result of insertIntoSql is ignored.
    ''' </summary>
    Private Sub insertProperty(FormularIDX As Integer, name As String, link As String)

        Dim table As String
        Dim columns(2) As String
        Dim values(2) As String

        table = "[ALGE].[dbo].[Property]"

        columns(0) = "IDX_Formulare"
        columns(1) = "Name"
        columns(2) = "LinkTo"

        values(0) = FormularIDX.ToString()
        values(1) = "'" & Replace(name, "'", "''") & "'"
        values(2) = "'" & Replace(link, "'", "''") & "'"

        sql.SQL.insertIntoSql("Minezo", table, columns, values)

    End Sub


    ''' <summary>
    ''' Runs only when SuperValidatorTemplates accepts the inputs. It initialises the sql module
    ''' with a connection string built from the connection boxes and reads the database version. It
    ''' then registers four templates in turn, each as a Formulare row plus Property rows that map a
    ''' placeholder name to a data field. Finally the four .rtf files are copied from the initFiles
    ''' folder of the install path into the template folder. A copy error does not remove rows
    ''' already inserted.
    ''' </summary>
    Private Sub ButtonXInstall_Click(sender As Object, e As EventArgs) Handles ButtonXInstall.Click

        Dim conString As String
        Dim path As String
        Dim useFor As String
        Dim file As String
        Dim Dest As String
        Dim formularIDX As Integer
        Dim result As Boolean

        result = SuperValidatorTemplates.Validate()

        If result = True Then

            conString = "Provider=SQLNCLI11;Data Source=" & TextBoxX1Host.Text & ";Persist Security Info=True;Password=" & TextBoxXPass.Text & ";User ID=" & TextBoxX1UserID.Text & ";Initial Catalog=" & TextBoxX3DB.Text

            sql.SQL.Init(conString)

            sql.SQL.sqlReadBDVersion()


            ' Ausfallrechnung

            ' RG:Vorname - Rechnungsteller:Vorname
            ' RG:Name - Rechnungsteller:Name
            ' RG:Strasse - Rechnungsteller:Strasse
            ' RG:PLZ - Rechnungsteller:PLZ
            ' RG:Ort - Rechnungsteller:Ort

            ' E:Vorname - Empfaenger:Vorname
            ' E:Name - Empfaenger:Name
            ' E:Strasse - Empfaenger:Strasse
            ' E:PLZ - Empfaenger:PLZ
            ' E:Ort - Empfaenger:Ort


            Dest = TextBoxXAblageTemplates.Text

            useFor = "Ausfallrechnung"
            file = "Ausfallrechnung.rtf"
            ' The stored path is the template folder plus file name. It is the same destination
            ' the copy step uses at the end, so the row points to where the file will be after
            ' copying.
            path = Dest & "\" & file

            printOutputWindow("Installiere Template " & useFor)

            formularIDX = insertTemplate(path, file, useFor)

            insertProperty(formularIDX, "RG:Vorname", "Rechnungsteller:Vorname")
            insertProperty(formularIDX, "RG:Name", "Rechnungsteller:Name")
            insertProperty(formularIDX, "RG:Strasse", "Rechnungsteller:Strasse")
            insertProperty(formularIDX, "RG:PLZ", "Rechnungsteller:PLZ")
            insertProperty(formularIDX, "RG:Ort", "Rechnungsteller:Ort")

            insertProperty(formularIDX, "E:Vorname", "Empfaenger:Vorname")
            insertProperty(formularIDX, "E:Name", "Empfaenger:Name")
            insertProperty(formularIDX, "E:Strasse", "Empfaenger:Strasse")
            insertProperty(formularIDX, "E:PLZ", "Empfaenger:PLZ")
            insertProperty(formularIDX, "E:Ort", "Empfaenger:Ort")

            insertProperty(formularIDX, "Datum", "Rechnung:Datum")
            insertProperty(formularIDX, "Nummer", "Rechnung:Nummer")

            ' Names beginning with an asterisk are stored as written, asterisk included, on both
            ' sides of the mapping.
            insertProperty(formularIDX, "*R:Pos", "*R:Pos")
            insertProperty(formularIDX, "*R:Menge", "*R:Menge")
            insertProperty(formularIDX, "*R:Leistung", "*R:Leistung")
            insertProperty(formularIDX, "*R:Beschr", "*R:Beschr")
            insertProperty(formularIDX, "*R:Epreis", "*R:Epreis")
            insertProperty(formularIDX, "*R:Gpresi", "*R:Gpresi")
            insertProperty(formularIDX, "R:GesamtNetto", "R:GesamtNetto")
            insertProperty(formularIDX, "R:GesamtMehrwert", "R:GesamtMehrwertst")
            insertProperty(formularIDX, "R:GesamtBrutto", "R:GesamtBrutto")

            ' Begleitschein

            useFor = "Begleitschein"
            file = "Begleitschein.rtf"
            path = Dest & "\" & file

            printOutputWindow("Installiere Template " & useFor)

            formularIDX = insertTemplate(path, file, useFor)

            insertProperty(formularIDX, "Rechnungsnummer", "Begleitschein:Rechnungsnummer")
            insertProperty(formularIDX, "Rechnungsdatum", "Begleitschein:Rechnungsdatum")
            insertProperty(formularIDX, "Anzahl_Anlagen", "Begleitschein:Anzahl_Anlagen")
            insertProperty(formularIDX, "Anrede", "Begleitschein:Anrede_Adresse")
            insertProperty(formularIDX, "Kasse", "Begleitschein:Name_Adresse")
            insertProperty(formularIDX, "Strasse", "Begleitschein:Strasse_Adresse")
            insertProperty(formularIDX, "PLZ", "Begleitschein:PLZ_Adresse")
            insertProperty(formularIDX, "Ort", "Begleitschein:Ort_Adresse")
            insertProperty(formularIDX, "IK_Kasse", "Begleitschein:IK_Kasse")
            insertProperty(formularIDX, "Name_Kasse", "Begleitschein:Name_Kasse")
            insertProperty(formularIDX, "Name_LE", "Begleitschein:Name_LE")
            insertProperty(formularIDX, "Vorname_LE", "Begleitschein:Vorname_LE")
            insertProperty(formularIDX, "Strasse_LE", "Begleitschein:Strasse_LE")
            insertProperty(formularIDX, "PLZ_LE", "Begleitschein:PLZ_LE")
            insertProperty(formularIDX, "Ort_LE", "Begleitschein:Ort_LE")
            insertProperty(formularIDX, "IK_LE", "Begleitschein:IK_LE")

            ' Kassenrechnung

            useFor = "Kassenrechnung"
            ' The file name carries a 2, and the copy step copies a file of that same name, so the
            ' row and the copied file match.
            file = "Kassenrechnung2.rtf"
            path = Dest & "\" & file

            printOutputWindow("Installiere Template " & useFor)

            formularIDX = insertTemplate(path, file, useFor)

            insertProperty(formularIDX, "AbsenderName1", "Rechnungsteller:Vorname")
            insertProperty(formularIDX, "AbsenderName2", "Rechnungsteller:Name")
            insertProperty(formularIDX, "AbsenderStrasse", "Rechnungsteller:Strasse")
            insertProperty(formularIDX, "AbsenderPLZ", "Rechnungsteller:PLZ")
            insertProperty(formularIDX, "AbsenderOrt", "Rechnungsteller:Ort")

            insertProperty(formularIDX, "RG:Name", "Empfaenger:Name")
            insertProperty(formularIDX, "RG:Strasse", "Empfaenger:Strasse")
            insertProperty(formularIDX, "RG:PLZ", "Empfaenger:PLZ")
            insertProperty(formularIDX, "RG:Ort", "Empfaenger:Ort")

            insertProperty(formularIDX, "Datum", "Rechnung:Datum")
            insertProperty(formularIDX, "Nummer", "Rechnung:Nummer")

            insertProperty(formularIDX, "*Patient", "*Leistung:Patient")
            insertProperty(formularIDX, "*Position", "*Leistung:Pos")
            insertProperty(formularIDX, "*Anzahl", "*Leistung:Anzahl")
            insertProperty(formularIDX, "*Preis", "*Leistung:EPreis")
            insertProperty(formularIDX, "*Gesamt", "*Leistung:GPreis")
            insertProperty(formularIDX, "*Zuzahlung", "*Leistung:Zuzahlung")
            insertProperty(formularIDX, "*Netto", "*Leistung:Netto")

            insertProperty(formularIDX, "R:GesamtNetto", "Rechnung:GesamtNetto")
            insertProperty(formularIDX, "R:GesamtMehrwert", "Rechnung:GesamtMehrwertst")
            insertProperty(formularIDX, "R:GesamtBrutto", "Rechnung:GesamtBrutto")

            insertProperty(formularIDX, "Steuernummer", "Rechnungsteller:Steuernummer")

            ' Privatrechnung

            useFor = "Privatrechnung"
            file = "Privatrechnung.rtf"
            path = Dest & "\" & file

            printOutputWindow("Installiere Template " & useFor)

            formularIDX = insertTemplate(path, file, useFor)

            insertProperty(formularIDX, "AbsenderName1", "Rechnungsteller:Vorname")
            insertProperty(formularIDX, "AbsenderName2", "Rechnungsteller:Name")
            insertProperty(formularIDX, "AbsenderStrasse", "Rechnungsteller:Strasse")
            insertProperty(formularIDX, "AbsenderPLZ", "Rechnungsteller:PLZ")
            insertProperty(formularIDX, "AbsenderOrt", "Rechnungsteller:Ort")

            insertProperty(formularIDX, "RG:Name", "Empfaenger:Name")
            insertProperty(formularIDX, "RG:Strasse", "Empfaenger:Strasse")
            insertProperty(formularIDX, "RG:PLZ", "Empfaenger:PLZ")
            insertProperty(formularIDX, "RG:Ort", "Empfaenger:Ort")

            insertProperty(formularIDX, "Datum", "Rechnung:Datum")
            insertProperty(formularIDX, "Nummer", "Rechnung:Nummer")

            insertProperty(formularIDX, "*Patient", "*Leistung:Patient")
            insertProperty(formularIDX, "*Position", "*Leistung:Pos")
            insertProperty(formularIDX, "*Anzahl", "*Leistung:Anzahl")
            insertProperty(formularIDX, "*Preis", "*Leistung:EPreis")
            insertProperty(formularIDX, "*Gesamt", "*Leistung:GPreis")
            insertProperty(formularIDX, "*Netto", "*Leistung:Netto")

            insertProperty(formularIDX, "R:GesamtNetto", "Rechnung:GesamtNetto")
            insertProperty(formularIDX, "R:GesamtMehrwert", "Rechnung:GesamtMehrwertst")
            insertProperty(formularIDX, "R:GesamtBrutto", "Rechnung:GesamtBrutto")

            insertProperty(formularIDX, "Steuernummer", "Rechnungsteller:Steuernummer")

            ' The copies run in order inside one Try, so the first failure stops the rest and a
            ' single message covers them all.
            printOutputWindow("Kopiere Templates nach " + TextBoxXAblageTemplates.Text)

            Dim src As String

            Try
                src = TextBoxXDrabenorInstallpath.Text + "\initFiles\Ausfallrechnung.rtf"
                Dest = TextBoxXAblageTemplates.Text + "\Ausfallrechnung.rtf"

                FileCopy(src, Dest)

                src = TextBoxXDrabenorInstallpath.Text + "\initFiles\Begleitschein.rtf"
                Dest = TextBoxXAblageTemplates.Text + "\Begleitschein.rtf"

                FileCopy(src, Dest)

                src = TextBoxXDrabenorInstallpath.Text + "\initFiles\Privatrechnung.rtf"
                Dest = TextBoxXAblageTemplates.Text + "\Privatrechnung.rtf"

                FileCopy(src, Dest)

                src = TextBoxXDrabenorInstallpath.Text + "\initFiles\Kassenrechnung2.rtf"
                Dest = TextBoxXAblageTemplates.Text + "\Kassenrechnung2.rtf"

                FileCopy(src, Dest)
            Catch ex As Exception
                UserMessage("Die Templates konnten nicht kopiert werden.", "Dateifehler")
            End Try

        End If

    End Sub

    ''' <summary>
    ''' The folder chosen here must contain an initFiles subfolder holding the four .rtf files
    ''' copied by ButtonXInstall.
    ''' </summary>
    Private Sub TextBoxXDrabenorInstallpath_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXDrabenorInstallpath.ButtonCustomClick

        Dim filename As String

        Dim FolderBrowserDialog As New FolderBrowserDialog()

        FolderBrowserDialog.ShowNewFolderButton = True

        If (FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            filename = FolderBrowserDialog.SelectedPath

            TextBoxXDrabenorInstallpath.Text = filename

        End If

    End Sub

    ''' <summary>
    ''' This folder is both the copy destination and the prefix of every Path stored by
    ''' ButtonXInstall.
    ''' </summary>
    Private Sub TextBoxXAblageTemplates_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXAblageTemplates.ButtonCustomClick

        Dim filename As String

        Dim FolderBrowserDialog As New FolderBrowserDialog()

        FolderBrowserDialog.ShowNewFolderButton = True

        If (FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            filename = FolderBrowserDialog.SelectedPath

            TextBoxXAblageTemplates.Text = filename

        End If

    End Sub

    ''' <summary>
    ''' Subscribing here routes the sql module's log events into the output window. Without it,
    ''' those events would not reach this form.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        AddHandler sql.SQL.logEvent, AddressOf Log

    End Sub

End Class
