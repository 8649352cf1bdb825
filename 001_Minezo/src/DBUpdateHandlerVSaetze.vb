''' <summary>
''' Keeps the Verguetungssaetze_Neu edits on FormVerguetungssaetze in step with the database when
''' saving. UpdateDatabase pushes pending edits and updates. A concurrency exception carrying a row
''' leads to CreateMessage, which rereads the table into TempDataTable through GetCurrentRowInDB and
''' lists the stored, original and edited values for a FormDBUpdateHandler dialog.
''' ProcessDialogResult merges TempDataTable according to the answer, so it works only after that
''' reread, and it retries the save when the user keeps the edit. Success and cancel notices appear
''' only when ShowDBUpdateHandlerDialogMessages is set.
''' </summary>
Public Class DBUpdateHandlerVSaetze

    Public Enum eUpdateResult
        Failed = 0
        OK = 1
        Abgebrochen = 2
        Refresh = 3

    End Enum

    ''' <summary>
    ''' Filled on each conflict and reused by the Merge that follows the dialog.
    ''' </summary>
    Private TempDataTable As ERGO32_2014DataSet.Verguetungssaetze_NeuDataTable

    Public Sub New()
        TempDataTable = New ERGO32_2014DataSet.Verguetungssaetze_NeuDataTable
    End Sub

    Private Function CreateMessage(cr As ERGO32_2014DataSet.Verguetungssaetze_NeuRow) As String

        ' GetCurrentRowInDB runs first in this expression, so TempDataTable is reloaded before the
        ' row's own Original and Current versions are read.
        Return "Datenbank : " + GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) + vbCrLf +
        "Original  : " + GetRowData(cr, DataRowVersion.Original) + vbCrLf +
        "Bearbeitet: " + GetRowData(cr, DataRowVersion.Current)

    End Function


    Private Function GetCurrentRowInDB(RowWithError As ERGO32_2014DataSet.Verguetungssaetze_NeuRow) As ERGO32_2014DataSet.Verguetungssaetze_NeuRow

        'Hier das aktuelle aus der db lesen und anzeigen
        FormVerguetungssaetze.Verguetungssaetze_NeuTableAdapter.Fill(TempDataTable)
        ' Position is the lookup key. Nothing here means the row was removed in the database, and
        ' it appears as "---" in the message.
        Return TempDataTable.FindByPosition(RowWithError.Position)

    End Function

    ''' <summary>
    ''' Each value is followed by one space, so the values 3 and 12.5 give "3 12.5 ". Values go
    ''' through ToString, so the current culture decides the decimal marks.
    ''' </summary>
    Private Function GetRowData(custRow As ERGO32_2014DataSet.Verguetungssaetze_NeuRow, RowVersion As DataRowVersion) As String
        Dim rowData As String = ""
        If custRow IsNot Nothing Then
            For i As Integer = 0 To custRow.ItemArray.Length - 1
                rowData += custRow(i, RowVersion).ToString & " "
            Next
        Else
            rowData = "---"
        End If

        Return rowData
    End Function


    Public Function UpdateDatabase() As eUpdateResult

        Try
            FormVerguetungssaetze.Validate()
            FormVerguetungssaetze.Verguetungssaetze_NeuBindingSource.EndEdit()


            FormVerguetungssaetze.TableAdapterManager.UpdateAll(FormVerguetungssaetze.ERGO32_2014DataSet)
            FormVerguetungssaetze.Verguetungssaetze_NeuTableAdapter.Update(FormVerguetungssaetze.ERGO32_2014DataSet.Verguetungssaetze_Neu)

            If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If
            Return eUpdateResult.OK

        Catch ex As DBConcurrencyException

            ' A zero RowCount converts to False. The catch then ends without a Return, and the
            ' enum default, Failed (0), comes back.
            If ex.RowCount Then
                Try
                    Dim msgStr As String
                    ' For a row deleted locally, reading its Current version here throws, which is
                    ' the case checked in the catch below.
                    msgStr = CreateMessage(ex.Row)

                    Dim Dlg As New FormDBUpdateHandler()
                    Dlg.setText(msgStr)
                    Dlg.ShowDialog()

                    Dim dlr As FormDBUpdateHandler.eResult = Dlg.getResult
                    Dlg.Dispose()

                    Return (ProcessDialogResult(dlr))

                Catch ex2 As Exception
                    ' Only this error code gets the message and Refresh. Any other failure here
                    ' is reported as a database error.
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" + vbCrLf +
                                        "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" + vbCrLf +
                                        "bearbeitet" + vbCrLf +
                                        "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." + vbCrLf +
                                        "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        Return eUpdateResult.Refresh

                    End If
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed

                End Try
            End If
        Catch ex As Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try

    End Function


    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)

        Select Case response

            Case FormDBUpdateHandler.eResult.Nein

                ' Merge without preserveChanges lets the database values replace the local row, so
                ' the edit is discarded and the row matches the store again.
                FormVerguetungssaetze.ERGO32_2014DataSet.Verguetungssaetze_Neu.Merge(TempDataTable)

                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen

            Case FormDBUpdateHandler.eResult.Ja

                ' With preserveChanges, the local values stay current and the reloaded ones become
                ' the originals, so the next Update's optimistic check matches and writes the
                ' edit.
                FormVerguetungssaetze.ERGO32_2014DataSet.Verguetungssaetze_Neu.Merge(TempDataTable, True)
                Try

                    FormVerguetungssaetze.Validate()
                    FormVerguetungssaetze.Verguetungssaetze_NeuBindingSource.EndEdit()


                    FormVerguetungssaetze.TableAdapterManager.UpdateAll(FormVerguetungssaetze.ERGO32_2014DataSet)
                    FormVerguetungssaetze.Verguetungssaetze_NeuTableAdapter.Update(FormVerguetungssaetze.ERGO32_2014DataSet.Verguetungssaetze_Neu)

                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK

                Catch ex As DBConcurrencyException
                    ' The row changed again between the reload and the retry, and no second dialog
                    ' is offered.
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                    Return eUpdateResult.Failed
                Catch ex2 As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
        End Select

    End Function


End Class
