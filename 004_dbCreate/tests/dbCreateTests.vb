' Drives Form1's setup steps end to end by calling its private button handlers directly. One test
' runs the full sequence on a fresh temporary folder: it generates the creation script, writes the
' connection string into a config file both plainly and Base64-encoded, tests the connection,
' installs the templates, and deletes the database in two steps. Each step feeds the next: the
' connection string read back from the config is the one the connection test uses, and the
' database created earlier is what the delete removes. The second test checks that the connection
' test shows red text when no database exists.
Imports System.Configuration
Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class dbCreateTests

    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>
    ''' Gives each test its own empty folder and names it in MINEZO_DB_DIR, so the files the
    ''' assertions look for (createalge.sql, ALGE.db) land there and not in a folder shared with
    ''' other runs.
    ''' </summary>
    Private Shared Function NewDir() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "dbcreate_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Environment.SetEnvironmentVariable("MINEZO_DB_DIR", dir)
        Return dir
    End Function

    ''' <summary>Runs a button's handler of the form; message boxes it opens are closed.</summary>
    Private Shared Sub Click(f As Form1, handler As String)
        ' The handler is invoked on this thread, so any message box it opens blocks the Invoke;
        ' the box's modal loop still pumps this timer's Tick, which closes every open form except
        ' f and lets the handler return.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each o As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot f).ToList()
                                   o.Close()
                               Next
                           End Sub
        t.Start()
        ' The handlers are private instance methods, hence NonPublic Or Instance; f is passed as
        ' the sender.
        GetType(Form1).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
        t.Dispose()
    End Sub

    <Fact>
    Public Sub CreatesDatabaseWritesConfigInstallsTemplatesAndDrops()
        Dim dir As String = NewDir()
        Dim template As String = Path.Combine(dir, "alge.sql")
        File.Copy(Path.Combine(Bin, "template", "alge.sql"), template)
        ' Points the SqlCmd setting at the sqlcmd.exe that lies beside the test binaries.
        Global.dbCreate.My.MySettings.Default.SqlCmd = Path.Combine(Bin, "sqlcmd.exe")
        Dim config As String = Path.Combine(dir, "Minezo.exe.config")
        ' An empty connectionStrings section gives the save handler a place to add its entry.
        File.WriteAllText(config, "<configuration><connectionStrings /></configuration>")
        Using f As New Form1()
            f.TextBoxTemplate.Text = template
            Click(f, "ButtonXErzeugen_Click")
            Assert.True(File.Exists(Path.Combine(dir, "createalge.sql")))

            f.TextBoxXJalnevanConfigFile.Text = config
            Click(f, "ButtonX2Speichern_Click")
            Dim map As New ExeConfigurationFileMap With {.ExeConfigFilename = config}
            ' read reopens the mapped file on every call, so the second save is read from disk
            ' rather than from an earlier snapshot.
            Dim read = Function() ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None).
                ConnectionStrings.ConnectionStrings("Minezo.My.MySettings.MinezoConnectionString")
            Dim cs As ConnectionStringSettings = read()
            Assert.Equal("System.Data.OleDb", cs.ProviderName)
            ' Saved "verschlüsselt": Base64 of the same text, as Minezo's Base64SettingsProvider decodes it.
            f.CheckBoxVerschluesseltSpeichern.Checked = True
            Click(f, "ButtonX2Speichern_Click")
            ' The encrypted save must be the ASCII bytes of the plain connection string in Base64.
            Assert.Equal(cs.ConnectionString, Text.Encoding.ASCII.GetString(Convert.FromBase64String(read().ConnectionString)))

            f.TextBoxXConnString.Text = cs.ConnectionString
            Click(f, "ButtonX1Testen_Click")
            Assert.StartsWith("Verbindung zur ALGE Datenbank Version 6.", f.TextBoxX4Msg.Text)

            f.TextBoxXDrabenorInstallpath.Text = Bin
            f.TextBoxXAblageTemplates.Text = dir
            Click(f, "ButtonXInstall_Click")
            Assert.True(File.Exists(Path.Combine(dir, "Kassenrechnung2.rtf")))
            Assert.Contains("Installiere Template Privatrechnung", f.RichTextBox1.Text)

            Environment.CurrentDirectory = Bin
            ' Without the confirmation box checked, the delete handler must leave ALGE.db in
            ' place; only the second click, after checking it, removes the file.
            Click(f, "ButtonXDeleteDB_Click")
            Assert.True(File.Exists(Path.Combine(dir, "ALGE.db")))
            f.CheckBoxLoeschenBestaetigen.Checked = True
            Click(f, "ButtonXDeleteDB_Click")
            Assert.False(File.Exists(Path.Combine(dir, "ALGE.db")))
        End Using
    End Sub

    <Fact>
    Public Sub ConnectionTestFailsWithoutDatabase()
        NewDir()
        Using f As New Form1()
            f.TextBoxX3DB.Text = "ALGE"
            Click(f, "ButtonX1Testen_Click")
            ' A failed connection is shown by red message text.
            Assert.Equal(Color.Red, f.TextBoxX4Msg.ForeColor)
        End Using
    End Sub

End Class
