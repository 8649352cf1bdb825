''' <summary>
''' Saves the edits of the Patienten table on FormPatienten and resolves concurrency conflicts. For
''' a failed row, CreateMessage refills TempDataTable via GetCurrentRowInDB and FormDBUpdateHandler
''' shows the stored, original and edited values. ProcessDialogResult then merges TempDataTable and
''' may save again. Other errors that arrive as OleDbException are inspected, and for one error code
''' getSQLError extracts the parenthesised part of the provider message, which is shown as the
''' duplicate key value.
''' </summary>
Public Class DBUpdateHandlerPatienten

    Private TempDataTable As ERGO32_2014DataSet.PatientenDataTable

    Sub New()
        TempDataTable = New ERGO32_2014DataSet.PatientenDataTable
    End Sub

    Private Function CreateMessage(ByVal cr As ERGO32_2014DataSet.PatientenRow) As String
        Dim strMessage As String

        Dim CurrentCR As ERGO32_2014DataSet.PatientenRow

        CurrentCR = GetCurrentRowInDB(cr)

        strMessage = "Datenbank : " & GetRowData(CurrentCR, DataRowVersion.Default) &
                    vbNewLine & "Original  : " & GetRowData(cr, DataRowVersion.Original) &
                    vbNewLine & "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
        Return strMessage

    End Function

    Private Function getSQLError(ByVal str As String) As String
        Dim retStr As String = ""
        ' The pattern matches an opening parenthesis and everything up to, but not including, the
        ' next closing one; only the first match is used, and Substring(1) drops the parenthesis.
        ' Example: "values (4711) exist" gives "4711". With no parenthesis the result is empty,
        ' and an unclosed one yields the rest of the text.
        Dim regex = New System.Text.RegularExpressions.Regex("\([^\)]*")
        Dim x = regex.Matches(str)
        If x IsNot Nothing Then
            If x.Count > 0 Then
                retStr = x.Item(0).Value.Substring(1)
            End If
        End If

        Return retStr
    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As ERGO32_2014DataSet.PatientenRow) As ERGO32_2014DataSet.PatientenRow
        FormPatienten.PatientenTableAdapter.Fill(TempDataTable)
        ' Patient rows are matched by Satz_Nr after the whole table is read. A missing stored row
        ' gives Nothing, which appears as --- in the message.
        Return (TempDataTable.FindBySatz_Nr(RowWithError.Satz_Nr))
    End Function

    Private Function GetRowData(ByVal custRow As ERGO32_2014DataSet.PatientenRow, ByVal RowVersion As DataRowVersion) As String
        Dim intTemp As Integer
        Dim strTemp As String = ""

        If (custRow IsNot Nothing) Then
            ' Columns are joined with trailing spaces in column order. Reading a version the row
            ' does not have throws, and the caller's catch handles that.
            For intTemp = 0 To custRow.ItemArray.Length - 1
                strTemp = strTemp & custRow.Item(intTemp, RowVersion).ToString & " "
            Next
        Else
            strTemp = "---"
        End If

        Return strTemp
    End Function

    Public Function UpdateDatabase() As eUpdateResult

        Try
            FormPatienten.Validate()
            ' Mono's EndEdit does not write what the Kasse button or the card comparison put into the fields.
            WriteBoundFields(FormPatienten.PatientenBindingSource)
            ' Only after EndEdit are the edits in the DataRow that UpdateAll examines for changes.
            FormPatienten.PatientenBindingSource.EndEdit()
            ' A stale row makes the adapter throw DBConcurrencyException. Other provider errors,
            ' such as a duplicate key, arrive as OleDbException in the outer catch.
            FormPatienten.TableAdapterManager.UpdateAll(FormPatienten.ERGO32_2014DataSet)
            FormPatienten.PatientenTableAdapter.Update(FormPatienten.ERGO32_2014DataSet.Patienten)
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

                    ' Besides building the text, CreateMessage reloads TempDataTable, which the
                    ' merge in ProcessDialogResult uses.
                    strTemp = CreateMessage(ex.Row)

                    Dim Dialog As New FormDBUpdateHandler

                    Dialog.setText(strTemp)
                    Dialog.ShowDialog()

                    Dim response As FormDBUpdateHandler.eResult

                    response = Dialog.getResult()
                    Dialog.Dispose()

                    Return ProcessDialogResult(response)

                Catch exceptDialog As System.Exception

                    ' A row deleted in the local table has no Current version, so CreateMessage
                    ' throws. An HResult equal to the named code returns Refresh after telling the
                    ' user that the records will be reloaded.
                    If (exceptDialog.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible) Then


                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbNewLine & "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbNewLine & "bearbeitet" &
                            vbNewLine & "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbNewLine & "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")

                        Return eUpdateResult.Refresh

                    Else
                        UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                        Return eUpdateResult.Failed
                    End If
                End Try

            End If

        Catch exceptUpdateDB As System.Exception
            ' Non-OleDb errors and OleDb errors with another code get the generic message and
            ' yield Failed.
            Dim oleDbEx As System.Data.OleDb.OleDbException = TryCast(exceptUpdateDB, System.Data.OleDb.OleDbException)
            If oleDbEx Is Nothing Then
                UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                Return eUpdateResult.Failed
            ElseIf oleDbEx.ErrorCode = -2147217873 Then
                ' For this error code, the first parenthesised part of the provider message is
                ' shown as the duplicate value. If the message has none, an empty string is shown.
                Dim err = getSQLError(oleDbEx.Message)
                UserErr("Fehler beim Updaten der Datenbank!" & vbNewLine & "Es ist ein doppelter Schlüsselwert vorhanden. " & vbNewLine & "Der doppelte Wert lautet: " & vbNewLine & err, "Datenbankfehler")
                Return eUpdateResult.Failed
            Else
                UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                Return eUpdateResult.Failed
            End If

        End Try

    End Function

    ''' <summary>
    ''' This returns Object because no type is declared. A response other than Nein or Ja returns
    ''' Nothing, which UpdateDatabase turns into Failed.
    ''' </summary>
    Private Function ProcessDialogResult(ByVal response As FormDBUpdateHandler.eResult)

        Select Case response

            Case FormDBUpdateHandler.eResult.Nein
                ' Merge without preserveChanges overwrites the local row, Current and Original
                ' alike, with the stored data, so the edits are dropped.
                FormPatienten.ERGO32_2014DataSet.Patienten.Merge(TempDataTable)

                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen

            Case FormDBUpdateHandler.eResult.Ja

                ' With preserveChanges True, the edit survives as Current while Original is set to
                ' the stored values. This lets the retried update pass the concurrency check
                ' unless the record changes once more.
                FormPatienten.ERGO32_2014DataSet.Patienten.Merge(TempDataTable, True)

                ' A second conflict is reported to the user and yields Failed.
                Try
                    FormPatienten.Validate()
                    FormPatienten.PatientenBindingSource.EndEdit()
                    FormPatienten.TableAdapterManager.UpdateAll(FormPatienten.ERGO32_2014DataSet)
                    FormPatienten.PatientenTableAdapter.Update(FormPatienten.ERGO32_2014DataSet.Patienten)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK

                Catch exUpdateDB As System.Data.DBConcurrencyException
                    UserErr("Der Datensatz konnte nicht gespeichert werden!" & vbNewLine & "Der Datensatz wurde inzwischen erneut von einem anderen Benutzer bearbeitet.", "Datenbankfehler")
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
