' Builds and sends diagnostic e-mails. compose joins exception text with operating system,
' machine, database and version details into a plain-text body. send configures the module-wide
' SmtpClient, credentials and MailMessage on every call, tags the sender name and subject with the
' level and delivers the body. It returns False instead of throwing when anything fails. The same
' three objects are reused across all calls.
Imports System.Net
Imports System.Net.Mail
Public Module debugMail

    Public Enum level As Integer
        INFO
        DEBUG
        NONFATAL
        FATAL
    End Enum

    Private Msg As MailMessage = New MailMessage()
    Private myCredentials As New NetworkCredential()
    Private mySmtpsvr As New SmtpClient

    Public Function compose(exceptionText As String, attachment As String) As String


        Dim OSversion As String = System.Environment.OSVersion.ToString

        Dim MachineName As String = System.Environment.MachineName
        Dim is64Bit As String = System.Environment.Is64BitOperatingSystem.ToString

        Dim msgText As String = ""

        Dim line As String = ReadLogFileLastLine()

        ' exceptionText is followed directly by the OS version, so any line break between them
        ' must already end exceptionText.
        msgText = exceptionText + OSversion + vbCrLf +
            "64Bit = " + is64Bit + vbCrLf +
            "MachineName = " + MachineName + vbCrLf +
            "Aktuelle Datenbank: " + Jalnevan.akuelle_Database + vbCrLf +
            "Major Version: " + getMajorVersionNr.ToString + vbCrLf +
            "Local Buildset: " + getMinorVersionNrLokal.ToString + vbCrLf +
            "Attachment: " + attachment + vbCrLf

        Return msgText

    End Function

    Public Function send(l As level, body As String, f1 As String, f2 As String) As Boolean

        ' SMTP-Host konfigurieren

        myCredentials.UserName = "bugreports@mailhost.example"
        myCredentials.Password = "<SMTP_PASSWORD>"

        ' Neue Credentials setzen

        mySmtpsvr.Host = My.Settings.DebugMailHost
        mySmtpsvr.Port = My.Settings.DebugMailPort

        ' Turning off default credentials before Credentials is assigned makes the client log in
        ' with the account set above.
        mySmtpsvr.UseDefaultCredentials = False

        mySmtpsvr.Credentials = myCredentials

        Msg.IsBodyHtml = False

        Dim mailFrom = "bugreports@mailhost.example"
        Dim displayFrom = "111111111"
        ' Each level appends its name to the fixed display name, for example FATAL adds " FATAL".
        ' This text also becomes the subject.
        Select Case l
            Case level.DEBUG

                displayFrom += " DEBUG"
            Case level.INFO
                displayFrom += " INFO"
            Case level.NONFATAL
                displayFrom += " NONFATAL"
            Case level.FATAL
                displayFrom += " FATAL"
        End Select

        Try

            Msg.From = New MailAddress(mailFrom, displayFrom)

            ' Empfängerliste leeren
            Msg.To.Clear()
            ' Msg lives as long as the module, so the clear above keeps recipients from piling up
            ' over repeated sends.
            Msg.To.Add("bugreports@mailhost.example")


            Msg.Subject = displayFrom

            Msg.Body = body

            ' MailMessage wegschicken
            mySmtpsvr.Send(Msg)
            Return True
        Catch ex As Exception


            Return False

        End Try

    End Function



End Module
