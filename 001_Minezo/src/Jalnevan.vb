Option Explicit On
Imports System.IO
Imports KoDat
Imports egkDialog.FormEGK
Imports VerordnugVorlagen


Module Jalnevan
    Public Const TXTGruen As String = "#00bb00"
    Public Const TXTROT As String = "#ff0000"
    Public Const TXTBLAU As String = "#0000ff"
    Public Const TXTSCHWARZ As String = "#000000"
    Public Const APPDATA_PATH As String = "ALGE"
    Public Const VERSION_ROOT As String = "Welvino64."
    Public messageText As String = ""
    Public printMessageId As Integer
    Public installDirectory As String = ""

    ''' <summary>
    ''' Shared data folder for all users, for example C:\ProgramData\ALGE on a standard
    ''' installation.
    ''' </summary>
    Public AppDataPath As String = System.IO.Path.Combine( _
              System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData), APPDATA_PATH)

#Region "translate field Namen"
    ''' <summary>
    ''' UID has no initializer and so is 0, which makes the field indices run from 0 to 13.
    ''' </summary>
    Public UID As Integer
    Public NAME As Integer = 1
    Public BEMERKUNG As Integer = 2
    Public TERMIN As Integer = 3
    Public ERINNERUNG As Integer = 4
    Public EMAIL As Integer = 5
    Public TELEFON As Integer = 6
    Public ZUORDNUNG As Integer = 7
    Public STELLE As Integer = 8
    Public LT As Integer = 9
    Public N2 As Integer = 10
    Public PRIO As Integer = 11
    Public LTEXT As Integer = 12
    Public S2 As Integer = 13
#End Region

#If False Then ' AlgeMain: never called, the start routine of another program; its helpers (sqlReadConfig,
    ' sqlCreateTablePitList, writeAllIpsToFile, ...) exist nowhere. Out of the build until they are decided on.
     ''' <summary>
     ''' FormMain load
     ''' </summary>
     ''' <remarks>
     ''' Bei einem Einzelplatzsystem (nicht konfiguriert)
     ''' (__Test oder Patienten_Test) wird immer eine Neue Datenbank angelegt.
     ''' Es wird versucht eine existierende Backupdatei einzuspielen.
     ''' </remarks>
    Public Sub AlgeMain()
        If Not ExistDirectory(AppDataPath) Then
            Directory.CreateDirectory(AppDataPath)
            FileOpen(1, AppDataPath + "\sql.log", OpenMode.Output)
            WriteLine(1, "Installationsfehler setup log")
            FileClose(1)
        End If
        sql.SQL.SystemPara = True
        sqlWritePraxisInstallDate()
        ' Any error from here until the handler is switched off shows its message once and
        ' continues after the label below, so the remaining steps are skipped.
        On Error GoTo errShowMsg

DeleteSockFile:
        ' Alte Datei Löschen und neu anlegen und die Ip daraus lesen.
        sqlDeleteIp()
        sql.SQL.DeleteBackupFile()
        KoDat.FormMain.createDirectorySystem()
        sql.SQL.CheckVisstatBackup()
        sqlReadServerList()
        If Not sqlReadNewDataBaseName() Then sqlReadConfig()

        ' If an error occurs before this assignment, database stays 0 and the version steps
        ' further down are skipped.
        Dim database As Integer = sqlSelectConfig()
        If (database <> 0) Then
            Call copySystemIcon()

            sqlExchangeKomma()
            Call sqlCreateTableAufzeichnung()
            Call sqlCreateTableArvPath()
            Call sqlCreateTablePitList()
            Call sqlCreateTableWithACD()

            Call sqlCreateTableIcdCodes()
            ' The configuration is read again after the tables exist, even if it was already read
            ' above.
            Call sqlReadConfig()
            ' Damit die Ips nach dem Systemstart schneller ausgelesen werden
            If database = 1 Then
                sqlBackupWriteScript()
                writeAllIpsToFile()
            End If

            Call CheckTableIdExist()
            Call CheckTableKoStamm()
        End If

        sqlSelectKoKeys()
        ' Errors after this point are not caught here; SystemPara is reset before they leave
        ' the sub.
        On Error GoTo 0
        GoTo SkippErrShowMsg

errShowMsg:
        MsgBox(Err.Description)

SkippErrShowMsg:
        On Error GoTo -1
        On Error GoTo resetSystemPara

        If sql.SQL.sqlSelectBooleanFromPraxis("sicherungOk") = False Then

            ' Nach der Ersteinrichtung
            V.isDatabaseCreated = True
            System.Windows.Forms.MessageBox.Show("Bitte geben Sie die Einstellungen der Praxis ein.", "ALGE")
            ' Modal, so startup waits until the practice settings dialog is closed.
            FormEditPraxis.ShowDialog()
        End If
        If database > 0 Then

            sqlReadBDVersionFromSystem()
            sql.SQL.sqlSetActiveKvartalFromSystem()
            Call neueVersionDownloaded()

            ' A database name that is already stored is never overwritten.
            If Not sqlReadNewDataBaseName() Then
                sqlWriteNewDataBaseName(sql.SQL.Databasename)
            End If

         End If
         sql.SQL.SystemPara = False
        Exit Sub

resetSystemPara:
        sql.SQL.SystemPara = False
        Throw Err.GetException()
    End Sub

#End If

End Module
