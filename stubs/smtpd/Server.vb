' Stands in for the mail server (SMTP) that the program sends its mail to. Listens on 127.0.0.1 at the port given as
' the first argument, else MINEZO_SMTP_PORT, else 2525; stores each received message as a .eml file in the folder that
' MINEZO_MAIL_DIR names (else the current folder). Any AUTH LOGIN/PLAIN is accepted.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module Server

    Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    Private count As Integer

    Public Sub Main(args As String())
        Dim port As String = If(args.Length > 0, args(0), If(Environment.GetEnvironmentVariable("MINEZO_SMTP_PORT"), "2525"))
        Dim dir As String = If(Environment.GetEnvironmentVariable("MINEZO_MAIL_DIR"), Directory.GetCurrentDirectory())
        Start(CInt(port), dir)
        Console.WriteLine("smtpd: 127.0.0.1:" & port & " -> " & dir)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Starts listening and serves each connection on a background thread.</summary>
    Public Function Start(port As Integer, dir As String) As TcpListener
        Directory.CreateDirectory(dir)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim accept As New Thread(Sub()
                                     Try
                                         Do
                                             Dim client As TcpClient = listener.AcceptTcpClient()
                                             Dim t As New Thread(Sub() Session(client, dir)) With {.IsBackground = True}
                                             t.Start()
                                         Loop
                                     Catch ex As SocketException ' listener stopped
                                     End Try
                                 End Sub) With {.IsBackground = True}
        accept.Start()
        Return listener
    End Function

    Private Sub Session(client As TcpClient, dir As String)
        Using stream As NetworkStream = client.GetStream(),
              r As New StreamReader(stream, Latin1), w As New StreamWriter(stream, Latin1)
            w.NewLine = vbCrLf
            w.AutoFlush = True
            w.WriteLine("220 localhost ESMTP smtpd")
            Dim line As String = r.ReadLine()
            While line IsNot Nothing
                Dim verb As String = line.Split(" "c)(0).ToUpperInvariant()
                ' Commands are answered in whatever order they come, so DATA is accepted even
                ' before MAIL and RCPT, where an SMTP server following RFC 5321 replies 503, and
                ' sender and recipient addresses are never checked.
                Select Case verb
                    Case "EHLO"
                        w.WriteLine("250-localhost")
                        w.WriteLine("250 AUTH LOGIN PLAIN")
                    Case "HELO", "MAIL", "RCPT", "RSET", "NOOP"
                        w.WriteLine("250 OK")
                    Case "AUTH"
                        Dim parts As String() = line.Split(" "c)
                        If parts(1).ToUpperInvariant() = "LOGIN" Then
                            If parts.Length < 3 Then w.WriteLine("334 VXNlcm5hbWU6") : r.ReadLine()
                            w.WriteLine("334 UGFzc3dvcmQ6") : r.ReadLine()
                        ElseIf parts.Length < 3 Then
                            w.WriteLine("334 ") : r.ReadLine()
                        End If
                        w.WriteLine("235 Authentication successful")
                    Case "DATA"
                        w.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                        Dim mail As New StringBuilder()
                        Dim l As String = r.ReadLine()
                        While l IsNot Nothing AndAlso l <> "."
                            mail.Append(If(l.StartsWith("."), l.Substring(1), l)).Append(vbCrLf)
                            l = r.ReadLine()
                        End While
                        Dim name As String = Date.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Interlocked.Increment(count) & ".eml"
                        File.WriteAllText(Path.Combine(dir, name), mail.ToString(), Latin1)
                        w.WriteLine("250 OK")
                    Case "QUIT"
                        w.WriteLine("221 Bye")
                        Exit While
                    Case Else
                        w.WriteLine("502 Command not implemented")
                End Select
                line = r.ReadLine()
            End While
        End Using
        client.Close()
    End Sub

End Module
