''' <summary>
''' Writes the edits made on FormDatenannahmestellen back to the database and lets the user settle
''' optimistic-concurrency conflicts. UpdateDatabase commits the edits and saves them. When a
''' DBConcurrencyException names a row, CreateMessage reloads the table into TempDataTable through
''' GetCurrentRowInDB and formats the database, original and edited values for FormDBUpdateHandler.
''' ProcessDialogResult then merges TempDataTable into the form's data set, either dropping or
''' keeping the user's edits, and in the keeping case it retries the save. For that reason
''' TempDataTable must be filled before ProcessDialogResult runs.
''' </summary>
Public Class DBUpdateHandlerDatenstellen

    Private TempDataTable As Jalnevan32DataSet.DatenannahmestellenDataTable

    Sub New()
        TempDataTable = New Jalnevan32DataSet.DatenannahmestellenDataTable
    End Sub

    Private Function CreateMessage(ByVal cr As Jalnevan32DataSet.DatenannahmestellenRow) As String
        Dim strMessage As String

        Dim CurrentCR As Jalnevan32DataSet.DatenannahmestellenRow

        CurrentCR = GetCurrentRowInDB(cr)

        ' Default on the freshly filled, unchanged row equals its stored value, while Original and
        ' Current of the local row give the values before and after editing. Example: a field
        ' edited from A to B while another user saved C prints C, A and B on the three lines.
        strMessage = "Datenbank : " & GetRowData(CurrentCR, DataRowVersion.Default) &
                    vbNewLine & "Original  : " & GetRowData(cr, DataRowVersion.Original) &
                    vbNewLine & "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
        Return strMessage

    End Function

    Private Function GetCurrentRowInDB(ByVal RowWithError As Jalnevan32DataSet.DatenannahmestellenRow) As Jalnevan32DataSet.DatenannahmestellenRow
        ' Fill reads the whole table, and the row is then looked up by its lfdnr key. If the
        ' stored row is gone, FindBylfdnr returns Nothing and GetRowData prints ---.
        FormDatenannahmestellen.DatenannahmestellenTableAdapter.Fill(TempDataTable)
        Return (TempDataTable.FindBylfdnr(RowWithError.lfdnr))
    End Function

    Private Function GetRowData(ByVal custRow As Jalnevan32DataSet.DatenannahmestellenRow, ByVal RowVersion As DataRowVersion) As String
        Dim intTemp As Integer
        Dim strTemp As String = ""

        If (custRow IsNot Nothing) Then
            ' Each column is appended with a trailing space in column order, so values 7 and
            ' Berlin give "7 Berlin ". Asking for a version the row does not have throws here.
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
            FormDatenannahmestellen.Validate()
            FormDatenannahmestellen.DatenannahmestellenBindingSource.EndEdit()
            FormDatenannahmestellen.TableAdapterManager.UpdateAll(FormDatenannahmestellen.Jalnevan32DataSet)
            FormDatenannahmestellen.DatenannahmestellenTableAdapter.Update(FormDatenannahmestellen.Jalnevan32DataSet.Datenannahmestellen)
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

                    ' CreateMessage also refills TempDataTable, which ProcessDialogResult merges,
                    ' so it has to run before the dialog answer is processed.
                    strTemp = CreateMessage(ex.Row)

                    Dim Dialog As New FormDBUpdateHandler

                    Dialog.setText(strTemp)
                    Dialog.ShowDialog()

                    Dim response As FormDBUpdateHandler.eResult

                    response = Dialog.getResult()
                    Dialog.Dispose()

                    Return ProcessDialogResult(response)

                Catch exceptDialog As System.Exception

                    ' A row deleted locally has no Current version, so CreateMessage throws
                    ' DeletedRowInaccessibleException. An HResult equal to the named code yields
                    ' Refresh with an explanation, and any other error yields Failed.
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
    ''' With no declared return type this returns Object. A response other than Nein or Ja leaves
    ''' the Select with Nothing, which UpdateDatabase converts to 0, Failed.
    ''' </summary>
    Private Function ProcessDialogResult(ByVal response As FormDBUpdateHandler.eResult)

        Select Case response

            Case FormDBUpdateHandler.eResult.Nein
                ' Merge without preserveChanges replaces both the Current and Original values of
                ' matching rows with the database copy, which discards the user's edits.
                FormDatenannahmestellen.Jalnevan32DataSet.Datenannahmestellen.Merge(TempDataTable)

                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen

            Case FormDBUpdateHandler.eResult.Ja

                ' With preserveChanges True, the edited Current values stay while Original takes
                ' the database values. The retried UPDATE therefore matches the stored row and
                ' overwrites the other user's change.
                FormDatenannahmestellen.Jalnevan32DataSet.Datenannahmestellen.Merge(TempDataTable, True)

                ' A second conflict is reported to the user and yields Failed.
                Try
                    FormDatenannahmestellen.Validate()
                    FormDatenannahmestellen.DatenannahmestellenBindingSource.EndEdit()
                    FormDatenannahmestellen.TableAdapterManager.UpdateAll(FormDatenannahmestellen.Jalnevan32DataSet)
                    FormDatenannahmestellen.DatenannahmestellenTableAdapter.Update(FormDatenannahmestellen.Jalnevan32DataSet.Datenannahmestellen)

                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK

                Catch exUpdateDB As System.Data.DBConcurrencyException
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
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
