' Runs the program's update handling and periodic UI refreshes on two BackgroundWorker threads. In
' manual update mode, startBackground runs a one-time update check on the first worker. In
' automatic mode it only raises the download flag instead. The second worker loops forever,
' handling pending download requests once a second and reporting progress codes. Its
' ProgressChanged handler turns these codes into second, minute and ten-minute ticks. The flag
' Jalnevan.sema_download_requestet is shared with other code; the loop clears it before acting, so
' each request is handled once.
Imports System.ComponentModel

Public Class tasking

    Dim bg1 As BackgroundWorker
    Dim bg2 As BackgroundWorker
    ''' <summary>
    ''' Pass counters for the second worker's loop; they are read and written only on that worker
    ''' thread.
    ''' </summary>
    Dim countSek_60 As Integer = 0
    Dim countMin_10 As Integer = 0
    Dim countSek_10 As Integer = 0
    Public Sub startBackground()
        bg1 = New BackgroundWorker
        bg2 = New BackgroundWorker

        ' In manual mode the first worker only checks and announces updates; in automatic mode no
        ' check runs here and the loop downloads at once because the flag is set.
        If Not My.Settings.UpdateAuto Then
            AddHandler bg1.DoWork, AddressOf BackgroundWorker1_DoWork
            AddHandler bg1.RunWorkerCompleted, AddressOf BackgroundWorker1_RunWorkerCompleted
            bg1.RunWorkerAsync()
        Else
            Jalnevan.sema_download_requestet = True
        End If
        AddHandler bg2.DoWork, AddressOf BackgroundWorker2_DoWork
        AddHandler bg2.ProgressChanged, AddressOf BackgroundWorker2_ProgressChanged
        AddHandler bg2.RunWorkerCompleted, AddressOf BackgroundWorker2_RunWorkerCompleted
        ' ReportProgress throws unless this is set, so it must precede RunWorkerAsync.
        bg2.WorkerReportsProgress = True
        bg2.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Runs on a worker thread and passes the check outcome as a Boolean in e.Result.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs)
        Dim updater = New updateManager
        If updater.checkForUpdates() Then
            e.Result = True
        Else
            e.Result = False
        End If
    End Sub

    ''' <summary>
    ''' RunWorkerCompleted is raised through the starting thread's synchronization context, so on a
    ''' WinForms UI thread the balloon is shown from that thread.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
        If e.Result = True Then
            Dim updater = New updateManager
            updater.startBallon(My.Forms.mainForm)
        End If
    End Sub

    Private Sub UpdateAuto()
        If Jalnevan.sema_download_requestet Then
            ' The flag is cleared before checking, so a failed check or download is not retried
            ' until the flag is set again.
            Jalnevan.sema_download_requestet = False
            Dim updater = New updateManager
            If updater.checkForUpdates() Then
                If updater.downloadChangeset() Then
                    Jalnevan.UpdateRequired = True
                    ' The path is kept for later use; the next second tick makes the status label
                    ' visible.
                    Jalnevan.UpdatreLocation = updater.speicherort
                Else
                    Jalnevan.UserErr("Das Update konnte nicht geladen werden", "Fehler")
                End If
            End If
        End If
    End Sub

    Private Sub UpdateManual()
        If Jalnevan.sema_download_requestet Then
            Jalnevan.sema_download_requestet = False
            Dim updater = New updateManager
            If updater.checkForUpdates() Then
                If updater.downloadChangeset() Then
                    If Jalnevan.UserMessageYesNo("Wollen Sie das Update installieren", "Download abgeschlossen") Then
                        ' Starts the downloaded file only after the user agrees.
                        System.Diagnostics.Process.Start(updater.speicherort)
                    End If
                Else
                    Jalnevan.UserErr("Das Update konnte nicht geladen werden", "Fehler")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Never leaves the loop, so the worker never completes. Each pass sleeps one second, so the
    ''' tick intervals are approximate.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs)
        Do While True
            System.Threading.Thread.Sleep(1000)
            If Not My.Settings.UpdateAuto Then
                UpdateManual()
            Else
                UpdateAuto()
            End If
            Try
                bg2.ReportProgress(0)
            Catch ex As Exception

            End Try
            countSek_10 += 1
            If countSek_10 = 9 Then
                countSek_10 = 0
            End If

            countSek_60 += 1
            ' The minute tick fires every 59 passes, i.e. roughly every 59 seconds.
            If countSek_60 = 59 Then
                Try
                    bg2.ReportProgress(1)
                Catch ex As Exception

                End Try
                countSek_60 = 0
                countMin_10 += 1
            End If

            ' After ten minute ticks, roughly 590 seconds, code 2 triggers the licence check.
            If countMin_10 = 10 Then
                Try
                    bg2.ReportProgress(2)
                Catch ex As Exception

                End Try
                countMin_10 = 0
            End If

        Loop
    End Sub

    Private Sub ShowLizenzInfo()
        ' Static flag that keeps a second tick from showing another message while this call is
        ' still inside UserErr.
        Static showLizenz As Boolean = False
        If lizenzmanager.JalnevanLicInfo.inNervMode = True And showLizenz = False Then
            showLizenz = True
            Jalnevan.UserErr("Bitte Installieren Sie eine gültige Lizenz!", "Testzeitraum abgelaufen")
            showLizenz = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on the thread that started the worker, so the forms can be updated here. Code 0 means
    ''' second tick, 1 minute tick, 2 ten-minute tick.
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(sender As Object, e As ProgressChangedEventArgs)
        Static PageUpdateCount As Integer = 0
        Select Case e.ProgressPercentage
            Case 0
                'Sekunden Tick
                My.Forms.FormExplorer.InitExplorerContent()

                ' Counts seconds in a cycle of 0 to 9, but only while a calendar update time is
                ' configured.
                If My.Settings.KalenderUpdateTime > 0 Then
                    PageUpdateCount += 1
                    If PageUpdateCount >= 10 Then
                        PageUpdateCount = 0
                    End If
                End If

                ' Once set, the update-required label stays visible; nothing here hides it.
                If Jalnevan.UpdateRequired Then
                    My.Forms.mainForm.ToolStripStatusLabelUpdateRequired.Visible = True
                End If
            Case 1
                'Minuten Tick
                My.Forms.FormExplorer.InitKalenderUebersicht()
                My.Forms.FormKalender.initTagesansicht(filter._standort)
            Case 2
                ShowLizenzInfo()
        End Select


    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs)
    End Sub

End Class
