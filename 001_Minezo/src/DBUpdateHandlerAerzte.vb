''' <summary>
''' Writes the Aerzteverzeichnis edits held by FormAerzte to the database and lets the user settle
''' optimistic-concurrency conflicts. UpdateDatabase commits pending edits and saves. On a
''' DBConcurrencyException that carries a row, CreateMessage reloads the table into TempDataTable
''' and shows the database, original and edited values in a FormDBUpdateHandler dialog.
''' ProcessDialogResult then merges TempDataTable into the form's table, so it depends on that
''' reload having run first. The returned eUpdateResult tells the caller whether the save succeeded,
''' was cancelled, failed or needs a reload.
''' </summary>
Public Class DBUpdateHandlerAerzte

    Public Enum eUpdateResult
        Failed = 0
        OK = 1
        Abgebrochen = 2
        Refresh = 3

    End Enum


    Private TempDataTable As ERGO32_2014DataSet.AerzteverzeichnisDataTable

    Public Sub New()
        TempDataTable = New ERGO32_2014DataSet.AerzteverzeichnisDataTable
    End Sub

    Private Function CreateMessage(cr As ERGO32_2014DataSet.AerzteverzeichnisRow) As String
        Return "Datenbank : " + GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) + vbCrLf +
        "Original  : " + GetRowData(cr, DataRowVersion.Original) + vbCrLf +
        "Bearbeitet: " + GetRowData(cr, DataRowVersion.Current)

    End Function


    ''' <summary>
    ''' Fill reloads the whole table and Find looks the conflicting row up by satzzaehler. A row
    ''' that is gone from the database yields Nothing, which GetRowData shows as "---".
    ''' </summary>
    Private Function GetCurrentRowInDB(RowWithError As ERGO32_2014DataSet.AerzteverzeichnisRow) As ERGO32_2014DataSet.AerzteverzeichnisRow
        FormAerzte.AerzteverzeichnisTableAdapter.Fill(TempDataTable)
        Return TempDataTable.FindBysatzzaehler(RowWithError.satzzaehler)

    End Function

    ''' <summary>
    ''' Appends each column of the chosen version plus one space, so the values 7, "Berlin" and an
    ''' empty value give "7 Berlin  ".
    ''' </summary>
    Private Function GetRowData(custRow As ERGO32_2014DataSet.AerzteverzeichnisRow, RowVersion As DataRowVersion) As String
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

            FormAerzte.Validate()
            FormAerzte.AerzteverzeichnisBindingSource.EndEdit()

            FormAerzte.TableAdapterManager.UpdateAll(FormAerzte.ERGO32_2014DataSet)
            FormAerzte.AerzteverzeichnisTableAdapter.Update(FormAerzte.ERGO32_2014DataSet.Aerzteverzeichnis)

            If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If
            Return eUpdateResult.OK

        Catch ex As DBConcurrencyException

            ' Any nonzero RowCount counts as True. With zero, the catch ends without a Return and
            ' the result is the enum default, Failed.
            If ex.RowCount Then
                Try
                    Dim msgStr As String
                    msgStr = CreateMessage(ex.Row)

                    Dim Dlg As New FormDBUpdateHandler()
                    Dlg.setText(msgStr)
                    Dlg.ShowDialog()

                    Dim dlr As FormDBUpdateHandler.eResult = Dlg.getResult
                    Dlg.Dispose()

                    Return (ProcessDialogResult(dlr))

                Catch ex2 As Exception
                    ' A locally deleted row has no Current version, so building the message fails
                    ' for it. On this HResult the caller gets Refresh, so it can reload and the
                    ' user can retry the delete.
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


    ''' <summary>
    ''' Nein: Merge without preserveChanges overwrites the local row with the reloaded values, which
    ''' discards the edit. Ja: Merge with preserveChanges keeps the edited values but takes the
    ''' database values as originals, so the repeated save passes the concurrency check and
    ''' overwrites the stored row.
    ''' </summary>
    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)

        Select Case response

            Case FormDBUpdateHandler.eResult.Nein
                FormAerzte.ERGO32_2014DataSet.Aerzteverzeichnis.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen

            Case FormDBUpdateHandler.eResult.Ja
                FormAerzte.ERGO32_2014DataSet.Aerzteverzeichnis.Merge(TempDataTable, True)

                Try

                    FormAerzte.Validate()
                    FormAerzte.AerzteverzeichnisBindingSource.EndEdit()

                    ' A second conflict here is not resolved again and ends in Failed.
                    FormAerzte.TableAdapterManager.UpdateAll(FormAerzte.ERGO32_2014DataSet)
                    FormAerzte.AerzteverzeichnisTableAdapter.Update(FormAerzte.ERGO32_2014DataSet.Aerzteverzeichnis)

                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK

                Catch ex As DBConcurrencyException
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                Catch ex2 As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
        End Select

    End Function


End Class
