''' <summary>
''' Saves the Benutzer table bound on FormUser and asks the user how to handle concurrency
''' conflicts. UpdateDatabase commits pending edits, including fields set in code, and updates the
''' data set. If the row was changed elsewhere, CreateMessage refills TempDataTable from the
''' database, and a FormDBUpdateHandler dialog shows the stored, original and edited values.
''' ProcessDialogResult merges that refilled table to either drop or force the local edit, so the
''' message must be built before the answer is processed. Callers act on the returned eUpdateResult.
''' </summary>
Public Class DBUpdateHandlerUser

    Public Enum eUpdateResult
        Failed = 0
        OK = 1
        Abgebrochen = 2
        Refresh = 3

    End Enum


    ''' <summary>
    ''' Holds the last database reload and lives as long as the handler, so the reload made for one
    ''' conflict is the one the following Merge uses.
    ''' </summary>
    Private TempDataTable As Jalnevan32DataSet.BenutzerDataTable

    Public Sub New()
        TempDataTable = New Jalnevan32DataSet.BenutzerDataTable
    End Sub

    Private Function CreateMessage(cr As Jalnevan32DataSet.BenutzerRow) As String
        Return "Datenbank : " + GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) + vbCrLf +
        "Original  : " + GetRowData(cr, DataRowVersion.Original) + vbCrLf +
        "Bearbeitet: " + GetRowData(cr, DataRowVersion.Current)
    End Function


    ''' <summary>
    ''' Refills TempDataTable and finds the conflicting row by lfdnr. The result is Nothing when the
    ''' row was deleted in the database in the meantime.
    ''' </summary>
    Private Function GetCurrentRowInDB(RowWithError As Jalnevan32DataSet.BenutzerRow) As Jalnevan32DataSet.BenutzerRow
        FormUser.BenutzerTableAdapter.Fill(TempDataTable)
        Return TempDataTable.FindBylfdnr(RowWithError.lfdnr)
    End Function

    ''' <summary>
    ''' Reads each column in the given version. DataRowVersion.Default is used for the reloaded row,
    ''' which has no pending changes. A Nothing row prints "---" instead.
    ''' </summary>
    Private Function GetRowData(custRow As Jalnevan32DataSet.BenutzerRow, RowVersion As DataRowVersion) As String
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

            ' Validate and EndEdit push pending control edits into the data set. Without them the
            ' last typed value would not be saved. Mono's EndEdit, unlike .NET's, does not write the bound
            ' fields set in code (password hash, rights), so they are written here.
            FormUser.Validate()
            WriteBoundFields(FormUser.BenutzerBindingSource)
            FormUser.BenutzerBindingSource.EndEdit()

            FormUser.TableAdapterManager.UpdateAll(FormUser.Jalnevan32DataSet)
            FormUser.BenutzerTableAdapter.Update(FormUser.Jalnevan32DataSet.Benutzer)

            If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If
            Return eUpdateResult.OK

        Catch ex As DBConcurrencyException

            ' RowCount is converted to Boolean implicitly. A zero count leaves the handler without
            ' a Return, so the caller receives Failed (0).
            If ex.RowCount Then
                Try
                    Dim msgStr As String
                    msgStr = CreateMessage(ex.Row)

                    Dim Dlg As New FormDBUpdateHandler()
                    Dlg.setText(msgStr)
                    Dlg.ShowDialog()

                    ' The answer is read before Dispose releases the dialog. Nein and Ja are the
                    ' answers ProcessDialogResult acts on.
                    Dim dlr As FormDBUpdateHandler.eResult = Dlg.getResult
                    Dlg.Dispose()

                    Return (ProcessDialogResult(dlr))

                Catch ex2 As Exception
                    ' Locally deleted rows keep only their Original version, so formatting the
                    ' Current version throws. This HResult is reported as a failed delete and
                    ' returns Refresh so the caller reloads.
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
                ' A plain Merge replaces the local row and its state with the reloaded values, so
                ' the user's edit is dropped and nothing is written.
                FormUser.Jalnevan32DataSet.Benutzer.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen

            Case FormDBUpdateHandler.eResult.Ja
                ' With preserveChanges set to True, the edited values are kept while the originals
                ' become the reloaded ones, so the retried Update's concurrency check matches the
                ' stored row.
                FormUser.Jalnevan32DataSet.Benutzer.Merge(TempDataTable, True)

                Try

                    FormUser.Validate()
                    FormUser.BenutzerBindingSource.EndEdit()

                    FormUser.TableAdapterManager.UpdateAll(FormUser.Jalnevan32DataSet)
                    FormUser.BenutzerTableAdapter.Update(FormUser.Jalnevan32DataSet.Benutzer)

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
