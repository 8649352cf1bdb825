Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>Help, communication and the main window's frame: start log, messenger, plug-ins, message window.</summary>
<Collection("database")>
Public Class HelpCommunicationTests

    ''' <summary>Runs the action while answer handles each modal dialog of type T that it opens.</summary>
    Friend Shared Sub Answering(Of T As Form)(answer As Action(Of T), action As Action)
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick, Sub()
                                       For Each dialog In Application.OpenForms.OfType(Of T)().Where(Function(x) x.Modal).ToList()
                                           answer(dialog)
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
    End Sub

    ''' <summary>Runs the action while closing each dialog it opens; gives the types of the dialogs closed.</summary>
    Friend Shared Function DialogsOf(action As Action) As List(Of String)
        Dim closed As New List(Of String)
        Answering(Of Form)(Sub(f)
                               closed.Add(f.GetType().FullName)
                               f.Close()
                           End Sub, action)
        Return closed
    End Function

    <Fact>
    Public Sub AboutBoxShowsTheStartLog()
        Jalnevan.StartProtokoll = "Initialisiere ALGE..." & vbLf & "Datenbank gefunden!"
        Using about As New AboutBox
            about.Show()
            Assert.Contains("Datenbank Version     : 6.", about.RichTextBoxEx1.Text)
            about.ButtonStartprotokoll.PerformClick()
        End Using
        Assert.Equal(Jalnevan.StartProtokoll, Global.Minezo.My.MyProject.Forms.FormStartprotokoll.RichTextBox1.Text)
        Global.Minezo.My.MyProject.Forms.FormStartprotokoll.Close()
    End Sub

    ''' <summary>Job 67: the fatal-error report, as UserMessageFatal fills it, holds the machine's data and the error ID.</summary>
    <Fact>
    Public Sub FatalErrorReportHoldsMachineDataAndErrorId()
        Using report As New FormSendFatalError
            report.Show()
            report.setProtokoll("Fataler Fehler beim Start" & vbCrLf, 8)
            Assert.Contains("MachineName = " & Environment.MachineName, report.RichTextBoxProtokoll.Text)
            Assert.Contains("Fataler Fehler beim Start", report.RichTextBoxProtokoll.Text)
            Assert.Contains("Error ID = 8", report.RichTextBoxProtokoll.Text)
        End Using
    End Sub

    ''' <summary>Job 68: a message is sent, another user's message comes with the next poll, "delete all" empties the Chat table.</summary>
    <Fact>
    Public Sub MessengerSendsPollsAndDeletesAll()
        Jalnevan.currentUser.UserName = "Admin"
        Jalnevan.currentUser.UserIDX = 1
        Jalnevan.Chat_Read_Head = 10
        Using chat As New FormChat
            chat.Show()
            chat.TextBoxX1.Text = "Hallo Bea"
            chat.ButtonXSenden.PerformClick()
            Assert.Equal("Hallo Bea", sql.SQL.runSelectAtomicSql("Minezo", "SELECT Message FROM [DALDEMEX].[dbo].[Chat] WHERE Absender = 1"))
            sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [DALDEMEX].[dbo].[Chat] (Absender,Message,AbsenderName) VALUES (2,'Antwort','Bea')")
            GetType(FormChat).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(chat, {Nothing, EventArgs.Empty})
            Assert.Equal({"Admin", "Bea"}, chat.flp.Controls.Cast(Of bubbleChat)().Select(Function(b) b.sender))
            chat.ToolStripButtonDelete.PerformClick()
            Assert.Empty(chat.flp.Controls)
        End Using
        Assert.Equal("0", sql.SQL.runSelectAtomicSql("Minezo", "SELECT COUNT(*) FROM [DALDEMEX].[dbo].[Chat]"))
    End Sub

    ''' <summary>A message another user posted after the last poll shows when the user sends one before the next poll.</summary>
    <Fact>
    Public Sub MessengerShowsAMessagePostedJustBeforeTheUsersOwn()
        Jalnevan.currentUser.UserName = "Admin"
        Jalnevan.currentUser.UserIDX = 1
        Jalnevan.Chat_Read_Head = 10
        sql.SQL.runUpdateAtomicSql("Minezo", "DELETE FROM [DALDEMEX].[dbo].[Chat]")
        Using chat As New FormChat
            chat.Show()
            sql.SQL.runUpdateAtomicSql("Minezo", "INSERT INTO [DALDEMEX].[dbo].[Chat] (Absender,Message,AbsenderName) VALUES (2,'Vorher','Bea')")
            chat.TextBoxX1.Text = "Hallo Bea"
            chat.ButtonXSenden.PerformClick()
            GetType(FormChat).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(chat, {Nothing, EventArgs.Empty})
            Try
                Assert.Equal({"Bea", "Admin"}, chat.flp.Controls.Cast(Of bubbleChat)().Select(Function(b) b.sender))
            Finally
                chat.ToolStripButtonDelete.PerformClick()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Job 69: the plug-ins built into Minezo's plugins folder become the plug-in menu (reloading keeps one button each) and
    ''' start page buttons; each opens its form, as the start page's key button opens 002's key management.
    ''' </summary>
    <Fact>
    Public Sub PluginsAndKeyManagementOpenFromMenuAndStartPage()
        Dim sep As String = Path.DirectorySeparatorChar
        Jalnevan.EXEC_PATH = AppDomain.CurrentDomain.BaseDirectory.Replace(sep & "tests" & sep & "bin" & sep, sep & "src" & sep & "bin" & sep)
        Dim main As mainForm = Global.Minezo.My.MyProject.Forms.mainForm
        GetType(mainForm).GetMethod("loadPlugins", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, Nothing)
        main.ButtonItemReloadPlugins.RaiseClick()
        Dim names = main.ButtonItemPlugins.SubItems.Select(Function(b) b.Text).ToList()
        Assert.Equal({"Abrechnungsverfolgung Rechenzentrum", "Rezeptarchiv"}, names.OrderBy(Function(n) n))
        Assert.Equal({"Rezeptarchiv.Form1"}, DialogsOf(Sub() main.ButtonItemPlugins.SubItems.First(Function(b) b.Text = "Rezeptarchiv").RaiseClick()))

        Using start As New FormExplorer
            start.Show()
            Dim buttons = start.TableLayoutPanelPlugIns.Controls
            Assert.Equal({"SollaRix.Form1"}, DialogsOf(Sub() buttons.OfType(Of Button)().First(Function(b) b.Text = "Abrechnungsverfolgung Rechenzentrum").PerformClick()))
            Dim key As PictureBox = buttons.OfType(Of PictureBox)().Single(Function(p) p.Name = "PictureBox7")
            Dim onClick As MethodInfo = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            Assert.Equal({"RSAEncryption.FormMain"}, DialogsOf(Sub() onClick.Invoke(key, {EventArgs.Empty})))
        End Using
    End Sub

    ''' <summary>
    ''' B1 and B9: a newer build on the update server (a folder here) is found and its setup downloaded for the start on
    ''' exit; an older or no build, or no server, gives none.
    ''' </summary>
    <Fact>
    Public Sub NewerBuildOnTheUpdateServerIsDownloaded()
        Dim server As String = Path.Combine(Path.GetTempPath(), "minezo_update_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(server)
        Dim newer As String = (changeset.changesetID + 1).ToString
        File.WriteAllText(Path.Combine(server, "setup_" & newer & ".exe"), "setup")
        Try
            Global.Minezo.My.MySettings.Default.UpdateServerPath = ""
            Assert.False(New updateManager().checkForUpdates())
            Global.Minezo.My.MySettings.Default.UpdateServerPath = server
            File.WriteAllText(Path.Combine(server, "changeset"), changeset.changesetID.ToString)
            Assert.False(New updateManager().checkForUpdates())
            File.WriteAllText(Path.Combine(server, "changeset"), newer)
            Dim updater As New updateManager
            Assert.True(updater.checkForUpdates())
            Assert.True(updater.downloadChangeset())
            Assert.Equal("setup", File.ReadAllText(updater.speicherort))
            Assert.False(updater.downloadChangeset("abc"))
        Finally
            Global.Minezo.My.MySettings.Default.UpdateServerPath = ""
        End Try
    End Sub

    ''' <summary>B8 and job 71: a log entry goes to the LogFile table (LogInDB) and the message window, whose menu empties it.</summary>
    <Fact>
    Public Sub LogReachesDatabaseAndMessageWindowWhichIsCleared()
        Dim main As mainForm = Global.Minezo.My.MyProject.Forms.mainForm
        Global.Minezo.My.MySettings.Default.LogInDB = True
        logfile.log("Test", "Meldung")
        Global.Minezo.My.MySettings.Default.LogInDB = False
        Assert.Equal("Test::Meldung", sql.SQL.runSelectAtomicSql("Minezo", "SELECT LogText FROM [ALGE].[dbo].[LogFile]"))
        Assert.Contains("Meldung", main.RichTextBoxTxt.Text)
        main.AlleMeldungenLöschenToolStripMenuItem1.PerformClick()
        Assert.Equal("", main.RichTextBoxTxt.Text)
    End Sub

    ''' <summary>Job 29: the report bar's save with no report loaded reports the error and stores no file (its target label
    ''' starts empty).</summary>
    <Fact>
    Public Sub ReportBarSaveWithoutReportStoresNoFile()
        Dim main As mainForm = Global.Minezo.My.MyProject.Forms.mainForm
        Dim folder As String = Path.Combine(Path.GetTempPath(), "minezo_bericht_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim before As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            Assert.Single(DialogsOf(Sub() main.ToolStripButtonBerichteSave.PerformClick()))
        Finally
            Environment.CurrentDirectory = before
        End Try
        Assert.Empty(Directory.GetFiles(folder))
    End Sub

End Class
