''' <summary>
''' Saves the edits of the Krankenkassen table on FormKrankenkassen and handles rows whose stored
''' version changed after they were loaded. On a DBConcurrencyException, UpdateDatabase reloads the
''' table into TempDataTable via CreateMessage and GetCurrentRowInDB. It then lists the stored,
''' original and edited values in FormDBUpdateHandler and hands the user's answer to
''' ProcessDialogResult. That method merges TempDataTable back, either taking the stored values or
''' keeping the edits and saving once more.
''' </summary>
Public Class DBUpdateHandlerKassen

    Private TempDataTable As ERGO32_2014DataSet.KrankenkassenDataTable

    Sub New()
        TempDataTable = New ERGO32_2014DataSet.KrankenkassenDataTable
    End Sub

    Private Function CreateMessage(ByVal cr As ERGO32_2014DataSet.KrankenkassenRow) As String
        Dim strMessage As String

        Dim CurrentCR As ERGO32_2014DataSet.KrankenkassenRow

        CurrentCR = GetCurrentRowInDB(cr)

        strMessage = "Datenbank : " & GetRowData(CurrentCR, DataRowVersion.Default) &
                    vbNewLine & "Original  : " & GetRowData(cr, DataRowVersion.Original) &
                    vbNewLine & "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
        Return strMessage

    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As ERGO32_2014DataSet.KrankenkassenRow) As ERGO32_2014DataSet.KrankenkassenRow
        FormKrankenkassen.KrankenkassenTableAdapter.Fill(TempDataTable)
        ' Rows are matched by Kurzbez. If the stored row is gone, the lookup yields Nothing, which
        ' appears as --- in the message.
        Return (TempDataTable.FindByKurzbez(RowWithError.Kurzbez))
    End Function

    Private Function GetRowData(ByVal custRow As ERGO32_2014DataSet.KrankenkassenRow, ByVal RowVersion As DataRowVersion) As String
        Dim intTemp As Integer
        Dim strTemp As String = ""

        If (custRow IsNot Nothing) Then
            For intTemp = 0 To custRow.ItemArray.Length - 1
                ' Item with a DataRowVersion reads that version of each column. A row that lacks
                ' the version throws here, such as a deleted row asked for Current or an added row
                ' asked for Original.
                strTemp = strTemp & custRow.Item(intTemp, RowVersion).ToString & " "
            Next
        Else
            strTemp = "---"
        End If

        Return strTemp
    End Function

    Public Function UpdateDatabase() As eUpdateResult

        Try
            FormKrankenkassen.Validate()
            ' EndEdit moves the value still held in the bound edit into the DataRow, and Validate
            ' before it lets the focused control validate first. Without these steps the last
            ' change would be missing from the update.
            FormKrankenkassen.KrankenkassenBindingSource.EndEdit()
            ' UpdateAll saves every changed table of the data set. A command that affects no row,
            ' because the record was changed or removed in the meantime, raises
            ' DBConcurrencyException.
            FormKrankenkassen.TableAdapterManager.UpdateAll(FormKrankenkassen.ERGO32_2014DataSet)
            FormKrankenkassen.KrankenkassenTableAdapter.Update(FormKrankenkassen.ERGO32_2014DataSet.Krankenkassen)
            If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If
            Return eUpdateResult.OK

        Catch ex As System.Data.DBConcurrencyException

            ' With no rows, the function ends without Return and yields 0, that is,
            ' eUpdateResult.Failed.
            If (ex.RowCount <> 0) Then

                Try
                    Dim strTemp As String

                    ' ex.Row is the row that failed. Building the message also fills TempDataTable
                    ' as a side effect.
                    strTemp = CreateMessage(ex.Row)

                    Dim Dialog As New FormDBUpdateHandler

                    Dialog.setText(strTemp)
                    Dialog.ShowDialog()

                    Dim response As FormDBUpdateHandler.eResult

                    response = Dialog.getResult()
                    Dialog.Dispose()

                    Return ProcessDialogResult(response)

                Catch exceptDialog As System.Exception

                    ' When the failing row was deleted locally, reading its Current version
                    ' throws. An HResult equal to the named code becomes Refresh, and any other
                    ' error becomes a generic message and Failed.
                    If (exceptDialog.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible) Then


                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbNewLine & "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbNewLine & "bearbeitet" &
                            vbNewLine & "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbNewLine & "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")

                        Return eUpdateResult.Refresh

                    End If
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try

            End If

        Catch exceptUpdateDB As System.Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try

    End Function

    ''' <summary>
    ''' Without an As clause the result is Object. Any response besides Nein and Ja falls through to
    ''' Nothing, which the caller converts to Failed (0).
    ''' </summary>
    Private Function ProcessDialogResult(ByVal response As FormDBUpdateHandler.eResult)

        Select Case response

            Case FormDBUpdateHandler.eResult.Nein
                ' A plain Merge lets the stored values replace both Current and Original, so the
                ' user's edits are lost and the row reverts to unchanged.
                FormKrankenkassen.ERGO32_2014DataSet.Krankenkassen.Merge(TempDataTable)

                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen

            Case FormDBUpdateHandler.eResult.Ja

                ' Keeping changes makes Original the stored state and Current the user's edit. The
                ' next update's concurrency check then passes unless someone changes the record
                ' again.
                FormKrankenkassen.ERGO32_2014DataSet.Krankenkassen.Merge(TempDataTable, True)

                ' A repeated conflict is reported to the user and yields Failed.
                Try
                    FormKrankenkassen.Validate()
                    FormKrankenkassen.KrankenkassenBindingSource.EndEdit()
                    FormKrankenkassen.TableAdapterManager.UpdateAll(FormKrankenkassen.ERGO32_2014DataSet)
                    FormKrankenkassen.KrankenkassenTableAdapter.Update(FormKrankenkassen.ERGO32_2014DataSet.Krankenkassen)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK

                Catch exUpdateDB As System.Data.DBConcurrencyException
                    UserErr("Der Datensatz wurde inzwischen erneut geändert und nicht gespeichert.", "Datenbankfehler")
                    Return eUpdateResult.Failed
                Catch exceptUpdateDB As System.Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
        End Select

    End Function

    Public Enum eUpdateResult
        Failed = 0
        OK = 1
        Abgebrochen = 2
        Refresh = 3
    End Enum

End Class
