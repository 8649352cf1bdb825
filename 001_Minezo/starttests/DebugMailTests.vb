Imports System.IO
Imports System.Net
Imports Xunit

Public Class DebugMailTests

    <Fact>
    Public Sub SendsTheErrorReportToTheMailHostOfTheSettings()
        ' A fresh folder for each run, so the single .eml file read below can only hold this
        ' test's mail.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "minezo_mail_" & Guid.NewGuid().ToString("N"))
        ' The settings get the listener's real port from LocalEndpoint, so debugMail.send reaches
        ' this server.
        Dim server As Sockets.TcpListener = smtpd.Server.Start(0, dir)
        Try
            Global.Minezo.My.MySettings.Default.DebugMailHost = "127.0.0.1"
            Global.Minezo.My.MySettings.Default.DebugMailPort = CType(server.LocalEndpoint, IPEndPoint).Port
            Assert.True(debugMail.send(debugMail.level.FATAL, "Error ID = 7", "", ""))
            ' Single() fails the test if the send wrote no mail or more than one.
            Dim mail As String = File.ReadAllText(Directory.GetFiles(dir, "*.eml").Single())
            Assert.Contains("Subject: 111111111 FATAL", mail)
            Assert.Contains("To: bugreports@mailhost.example", mail)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub ReportsFalseWhenNoMailHostAnswers()
        ' Port 0 lets the system choose a free port; it is read back and the listener stopped, so
        ' nothing answers on it when send connects.
        Dim free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Global.Minezo.My.MySettings.Default.DebugMailHost = "127.0.0.1"
        Global.Minezo.My.MySettings.Default.DebugMailPort = port
        ' The failed connection must come back as False from send, not as an exception.
        Assert.False(debugMail.send(debugMail.level.INFO, "Feedback", "", ""))
    End Sub

End Class
