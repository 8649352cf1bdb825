''' <summary>
''' Saves the edits made in a data-bound form back to the database and resolves
''' optimistic-concurrency conflicts by asking the user; four classes repeat the same logic for the
''' PKartei, Resource, smtpProfile and Standorte tables and their forms. UpdateDatabase commits
''' pending edits and sends them through the form's adapters. On a DBConcurrencyException it refills
''' a private table from the database, builds a three-line comparison of database, original and
''' edited values, shows it in FormDBUpdateHandler, and passes the user's choice to
''' ProcessDialogResult. That method merges the refreshed table, either dropping or keeping the
''' user's values, and in the second case retries the save once. The private table is the only state
''' shared between these steps, so CreateMessage must fill it before ProcessDialogResult merges it.
''' </summary>
Public Class DBUpdateHandlerPKartei
    ''' <summary>
    ''' Failed is the first member and so the zero value: every Return of a result variable that was
    ''' never assigned yields Failed.
    ''' </summary>
    Public Enum eUpdateResult
        Failed
        OK
        Abgebrochen
        Refresh
    End Enum

    ''' <summary>
    ''' Filled with fresh database rows by GetCurrentRowInDB and merged into the form's table by
    ''' ProcessDialogResult; it lives as long as the handler, so a later conflict refills the same
    ''' instance.
    ''' </summary>
    Dim TempDataTable As New DataSetPKartei.PKarteiDataTable
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The arguments are evaluated left to right, so the database is read before the local row's
    ''' versions. For example, with IDX 7 and Name "Meier" edited to "Maier" while another user
    ''' saved "Mayer", the three lines read "7 Mayer", "7 Meier" and "7 Maier".
    ''' </summary>
    Private Function CreateMessage(cr As DataSetPKartei.PKarteiRow) As String
        Return "Datenbank : " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbNewLine &
               "Original  : " & GetRowData(cr, DataRowVersion.Original) & vbNewLine &
               "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
    End Function

    ''' <summary>
    ''' FindByIDX looks the row up by its key IDX in the refilled table; it returns Nothing when the
    ''' row is no longer in the database, and GetRowData then shows "---".
    ''' </summary>
    Private Function GetCurrentRowInDB(RowWithError As DataSetPKartei.PKarteiRow) As DataSetPKartei.PKarteiRow
        Dim currentCustomer As DataSetPKartei.PKarteiRow
        ' Uses the form's own adapter, so the refilled data comes from the same query that loaded
        ' the form.
        FormPKartei.PKarteiTableAdapter.Fill(TempDataTable)
        currentCustomer = TempDataTable.FindByIDX(RowWithError.IDX)
        Return currentCustomer
    End Function

    ''' <summary>
    ''' Each column's value in the requested version is followed by one space, so the values 7,
    ''' "Mayer" and DBNull give "7 Mayer  ", because DBNull prints as empty text.
    ''' </summary>
    Private Function GetRowData(custRow As DataSetPKartei.PKarteiRow, RowVersion As DataRowVersion) As String
        Dim Text As String = ""
        If Not (custRow Is Nothing) Then
            For Index = 0 To custRow.ItemArray.Length - 1
                ' A row added locally has no Original version, and a row deleted locally has no
                ' Current version; reading either throws, and the exception ends in
                ' UpdateDatabase's inner Catch.
                Text &= custRow(Index, RowVersion).ToString & " "
            Next
        Else
            Text = "---"
        End If
        Return Text
    End Function

    Public Function UpdateDatabase() As eUpdateResult
        Dim result As eUpdateResult
        Dim Text As String
        Try
            ' FormPKartei names the form's default instance, so only edits made in that instance
            ' are saved. Validate pushes the focused control's value into its binding, and EndEdit
            ' then commits the pending row edit into the DataTable; without both, the last typed
            ' value would not reach the adapters.
            FormPKartei.Validate()
            FormPKartei.PKarteiBindingSource.EndEdit()
            ' UpdateAll writes every changed table of the data set, and the PKartei table is then
            ' passed once more to its own adapter.
            FormPKartei.TableAdapterManager.UpdateAll(FormPKartei.DataSetPKartei)
            FormPKartei.PKarteiTableAdapter.Update(FormPKartei.DataSetPKartei.PKartei)
            If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If

            result = eUpdateResult.OK
        Catch ex As DBConcurrencyException
            ' The adapter throws this when an update or delete affects no row because the stored
            ' values no longer match the row's Original version. With RowCount 0 there is no row
            ' to show, so the method falls through to Return result with Failed and no message.
            If ex.RowCount <> 0 Then
                ' Display the error.
                Try
                    ' Besides building the text, this fills TempDataTable, which
                    ' ProcessDialogResult merges afterwards.
                    Text = CreateMessage(ex.Row)
                    Dim DialogUpdateHandler As New FormDBUpdateHandler
                    DialogUpdateHandler.setText(Text)
                    ' ShowDialog blocks until the dialog closes; the answer is read before
                    ' Dispose, because a form shown modally is not disposed when it closes.
                    DialogUpdateHandler.ShowDialog()
                    Dim Response As FormDBUpdateHandler.eResult = DialogUpdateHandler.getResult
                    DialogUpdateHandler.Dispose()
                    Return ProcessDialogResult(Response)
                Catch ex2 As Exception
                    ' Only this HResult leads to the delete notice and Refresh. Any other
                    ' exception while building or showing the dialog is reported and ends in
                    ' Failed.
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbNewLine &
                                    "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbNewLine &
                                    "bearbeitet" & vbNewLine &
                                    "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbNewLine &
                                    "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        ' TempDataTable is not merged on this path, so the form's table still
                        ' holds the local deletion.
                        Return eUpdateResult.Refresh
                    End If
                    ' After this message, control leaves the Catch blocks and returns result,
                    ' which is still Failed.
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                End Try
            End If
        Catch ex As Exception
            ' Any failure other than a concurrency conflict, including one from Validate or
            ' EndEdit, is reported and ends the save.
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try
        Return result
    End Function

    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)
        Dim result As eUpdateResult
        Select Case response
            Case FormDBUpdateHandler.eResult.Nein
                ' Without preserveChanges, rows with a matching IDX take the database values as
                ' both their current and original values, so the user's edits to them are lost.
                ' Rows that exist only in the database are added.
                FormPKartei.DataSetPKartei.PKartei.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return (eUpdateResult.Abgebrochen)
            Case FormDBUpdateHandler.eResult.Ja
                ' With preserveChanges True, the user's current values stay and only the Original
                ' version comes from the database. The retry's concurrency check therefore matches
                ' the stored row and overwrites it. Example: Original "Meier", database "Mayer",
                ' edited "Maier" becomes Original "Mayer" with Current "Maier", and "Maier" is
                ' saved.
                FormPKartei.DataSetPKartei.PKartei.Merge(TempDataTable, True)
                ' A second conflict during the retry shows a message and leads to the final
                ' Return, giving Failed.
                Try
                    ' The same commit and write sequence as the first attempt, now with Original
                    ' versions taken from the database.
                    FormPKartei.Validate()
                    FormPKartei.PKarteiBindingSource.EndEdit()
                    FormPKartei.TableAdapterManager.UpdateAll(FormPKartei.DataSetPKartei)
                    FormPKartei.PKarteiTableAdapter.Update(FormPKartei.DataSetPKartei.PKartei)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If

                    Return (eUpdateResult.OK)
                Catch ex As DBConcurrencyException
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                Catch ex As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    ' Failures other than a concurrency conflict return Failed directly instead of
                    ' falling through.
                    Return eUpdateResult.Failed
                End Try
        End Select
        ' Reached only after that reported conflict or an unhandled dialog result, and then holds
        ' Failed.
        Return result
    End Function
End Class

''' <summary>
''' The same conflict handling as DBUpdateHandlerPKartei, applied to the Resource table of
''' DataSetResource on the default instance of FormResourcen.
''' </summary>
Public Class DBUpdateHandlerResourcen
    Public Enum eUpdateResult
        Failed
        OK
        Abgebrochen
        Refresh
    End Enum

    ''' <summary>
    ''' A separate instance per handler, so conflicts in the Resource table never mix with rows of
    ''' the other tables.
    ''' </summary>
    Dim TempDataTable As New DataSetResource.ResourceDataTable
    Public Sub New()
    End Sub

    Private Function CreateMessage(cr As DataSetResource.ResourceRow) As String
        ' If the row was deleted in the database meanwhile, the first line reads "Datenbank : ---"
        ' while the other two still show the local versions.
        Return "Datenbank : " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbNewLine &
               "Original  : " & GetRowData(cr, DataRowVersion.Original) & vbNewLine &
               "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
    End Function

    Private Function GetCurrentRowInDB(RowWithError As DataSetResource.ResourceRow) As DataSetResource.ResourceRow
        Dim currentCustomer As DataSetResource.ResourceRow
        ' Refills from the database through the form's ResourceTableAdapter on every conflict.
        FormResourcen.ResourceTableAdapter.Fill(TempDataTable)
        currentCustomer = TempDataTable.FindByIDX(RowWithError.IDX)
        Return currentCustomer
    End Function

    Private Function GetRowData(custRow As DataSetResource.ResourceRow, RowVersion As DataRowVersion) As String
        Dim Text As String = ""
        If Not (custRow Is Nothing) Then
            For Index = 0 To custRow.ItemArray.Length - 1
                Text &= custRow(Index, RowVersion).ToString & " "
            Next
        Else
            Text = "---"
        End If
        Return Text
    End Function

    Public Function UpdateDatabase() As eUpdateResult
        Dim result As eUpdateResult
        Dim Text As String
        Try
            FormResourcen.Validate()
            FormResourcen.ResourceBindingSource.EndEdit()
            ' If this throws a DBConcurrencyException, the write to the following Resource adapter
            ' is skipped and the conflict branch handles only the single row carried by the
            ' exception.
            FormResourcen.TableAdapterManager.UpdateAll(FormResourcen.DataSetResource)
            FormResourcen.ResourceTableAdapter.Update(FormResourcen.DataSetResource.Resource)
            If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If

            result = eUpdateResult.OK
        Catch ex As DBConcurrencyException
            ' A conflict reporting no rows skips the dialog and returns the default Failed.
            If ex.RowCount <> 0 Then
                ' Display the error.
                Try
                    Text = CreateMessage(ex.Row)
                    Dim DialogUpdateHandler As New FormDBUpdateHandler
                    DialogUpdateHandler.setText(Text)
                    DialogUpdateHandler.ShowDialog()
                    Dim Response As FormDBUpdateHandler.eResult = DialogUpdateHandler.getResult
                    DialogUpdateHandler.Dispose()
                    ' The dialog is only disposed on this path; the returned result is converted
                    ' to eUpdateResult by this Return.
                    Return ProcessDialogResult(Response)
                Catch ex2 As Exception
                    ' A row the user deleted locally has no Current version, so CreateMessage
                    ' throws while reading it, and that exception arrives here.
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbNewLine &
                                    "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbNewLine &
                                    "bearbeitet" & vbNewLine &
                                    "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbNewLine &
                                    "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        Return eUpdateResult.Refresh
                    End If
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                End Try
            End If
        Catch ex As Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try
        Return result
    End Function

    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)
        Dim result As eUpdateResult
        Select Case response
            Case FormDBUpdateHandler.eResult.Nein
                ' Merging without preserveChanges discards the user's edits to rows still present
                ' in the database, leaving the form showing the stored values.
                FormResourcen.DataSetResource.Resource.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return (eUpdateResult.Abgebrochen)
            Case FormDBUpdateHandler.eResult.Ja
                ' A row no longer in the database has no counterpart in TempDataTable, so it keeps
                ' its old Original version for the retry.
                FormResourcen.DataSetResource.Resource.Merge(TempDataTable, True)
                Try
                    FormResourcen.Validate()
                    FormResourcen.ResourceBindingSource.EndEdit()
                    FormResourcen.TableAdapterManager.UpdateAll(FormResourcen.DataSetResource)
                    FormResourcen.ResourceTableAdapter.Update(FormResourcen.DataSetResource.Resource)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If

                    ' A second conflict on this retry is reported and the method returns Failed.
                    Return (eUpdateResult.OK)
                Catch ex As DBConcurrencyException
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                Catch ex As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
        End Select
        ' Reached when the dialog returned neither Nein nor Ja, or after the reported second
        ' conflict; result was never assigned and so equals Failed.
        Return result
    End Function
End Class

''' <summary>
''' The same conflict handling, applied to the smtpProfile table of SMTPDataSet on the default
''' instance of FormSMTP.
''' </summary>
Public Class DBUpdateHandlerSMTP
    Public Enum eUpdateResult
        Failed
        OK
        Abgebrochen
        Refresh
    End Enum

    ''' <summary>
    ''' Typed for smtpProfile rows; FindByIDX below relies on IDX being this table's key.
    ''' </summary>
    Dim TempDataTable As New SMTPDataSet.smtpProfileDataTable
    Public Sub New()
    End Sub

    Private Function CreateMessage(cr As SMTPDataSet.smtpProfileRow) As String
        Return "Datenbank : " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbNewLine &
               "Original  : " & GetRowData(cr, DataRowVersion.Original) & vbNewLine &
               "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
    End Function

    Private Function GetCurrentRowInDB(RowWithError As SMTPDataSet.smtpProfileRow) As SMTPDataSet.smtpProfileRow
        Dim currentCustomer As SMTPDataSet.smtpProfileRow
        ' The fill happens inside CreateMessage, before the dialog opens, so the comparison and
        ' the later merge use the same database snapshot.
        FormSMTP.SmtpProfileTableAdapter.Fill(TempDataTable)
        currentCustomer = TempDataTable.FindByIDX(RowWithError.IDX)
        Return currentCustomer
    End Function

    Private Function GetRowData(custRow As SMTPDataSet.smtpProfileRow, RowVersion As DataRowVersion) As String
        Dim Text As String = ""
        If Not (custRow Is Nothing) Then
            For Index = 0 To custRow.ItemArray.Length - 1
                ' Indexing with a DataRowVersion throws when the row lacks that version, which is
                ' why the delete case is caught in UpdateDatabase.
                Text &= custRow(Index, RowVersion).ToString & " "
            Next
        Else
            Text = "---"
        End If
        Return Text
    End Function

    Public Function UpdateDatabase() As eUpdateResult
        Dim result As eUpdateResult
        Dim Text As String
        Try
            FormSMTP.Validate()
            ' Without EndEdit, an smtpProfile row still being edited in the binding source would
            ' be written without its latest values.
            FormSMTP.SmtpProfileBindingSource.EndEdit()
            FormSMTP.TableAdapterManager.UpdateAll(FormSMTP.SMTPDataSet)
            FormSMTP.SmtpProfileTableAdapter.Update(FormSMTP.SMTPDataSet.smtpProfile)
            If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If

            result = eUpdateResult.OK
        Catch ex As DBConcurrencyException
            ' Only the first conflicting row reaches the dialog; other rows in the same batch are
            ' not shown.
            If ex.RowCount <> 0 Then
                ' Display the error.
                Try
                    Text = CreateMessage(ex.Row)
                    Dim DialogUpdateHandler As New FormDBUpdateHandler
                    DialogUpdateHandler.setText(Text)
                    DialogUpdateHandler.ShowDialog()
                    Dim Response As FormDBUpdateHandler.eResult = DialogUpdateHandler.getResult
                    DialogUpdateHandler.Dispose()
                    Return ProcessDialogResult(Response)
                Catch ex2 As Exception
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbNewLine &
                                    "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbNewLine &
                                    "bearbeitet" & vbNewLine &
                                    "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbNewLine &
                                    "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        ' Refresh is returned only for this HResult; every other exception from
                        ' building or showing the dialog ends in Failed.
                        Return eUpdateResult.Refresh
                    End If
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                End Try
            End If
        Catch ex As Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try
        Return result
    End Function

    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)
        Dim result As eUpdateResult
        Select Case response
            Case FormDBUpdateHandler.eResult.Nein
                ' After this merge, the rows read from the database are Unchanged, so a later save
                ' does not resend the discarded edits.
                FormSMTP.SMTPDataSet.smtpProfile.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return (eUpdateResult.Abgebrochen)
            Case FormDBUpdateHandler.eResult.Ja
                ' Keeps the edited values and takes only the database's Original version, so the
                ' retry overwrites whatever the other user stored.
                FormSMTP.SMTPDataSet.smtpProfile.Merge(TempDataTable, True)
                Try
                    FormSMTP.Validate()
                    FormSMTP.SmtpProfileBindingSource.EndEdit()
                    FormSMTP.TableAdapterManager.UpdateAll(FormSMTP.SMTPDataSet)
                    FormSMTP.SmtpProfileTableAdapter.Update(FormSMTP.SMTPDataSet.smtpProfile)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If

                    ' A second conflict on this retry is reported and the method returns Failed.
                    Return (eUpdateResult.OK)
                Catch ex As DBConcurrencyException
                    ' After this message, the method falls through to Return result and returns
                    ' Failed.
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                Catch ex As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
        End Select
        Return result
    End Function
End Class

''' <summary>
''' The same conflict handling, applied to the Standorte table of DataSet2 on the default instance
''' of FormStandorte.
''' </summary>
Public Class DBUpdateHandlerStandorte
    Public Enum eUpdateResult
        Failed
        OK
        Abgebrochen
        Refresh
    End Enum

    ''' <summary>
    ''' Filled by FormStandorte.StandorteTableAdapter and merged into DataSet2.Standorte; it is not
    ''' cleared after the merge.
    ''' </summary>
    Dim TempDataTable As New DataSet2.StandorteDataTable
    Public Sub New()
    End Sub

    Private Function CreateMessage(cr As DataSet2.StandorteRow) As String
        Return "Datenbank : " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbNewLine &
               "Original  : " & GetRowData(cr, DataRowVersion.Original) & vbNewLine &
               "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
    End Function

    Private Function GetCurrentRowInDB(RowWithError As DataSet2.StandorteRow) As DataSet2.StandorteRow
        Dim currentCustomer As DataSet2.StandorteRow
        ' The refilled table gives both the "Datenbank" line of the message and the source for
        ' either merge.
        FormStandorte.StandorteTableAdapter.Fill(TempDataTable)
        currentCustomer = TempDataTable.FindByIDX(RowWithError.IDX)
        Return currentCustomer
    End Function

    Private Function GetRowData(custRow As DataSet2.StandorteRow, RowVersion As DataRowVersion) As String
        Dim Text As String = ""
        If Not (custRow Is Nothing) Then
            For Index = 0 To custRow.ItemArray.Length - 1
                Text &= custRow(Index, RowVersion).ToString & " "
            Next
        Else
            Text = "---"
        End If
        Return Text
    End Function

    Public Function UpdateDatabase() As eUpdateResult
        Dim result As eUpdateResult
        Dim Text As String
        Try
            FormStandorte.Validate()
            FormStandorte.StandorteBindingSource.EndEdit()
            FormStandorte.TableAdapterManager.UpdateAll(FormStandorte.DataSet2)
            ' The table is written a second time through its own adapter after UpdateAll has
            ' handled the whole DataSet2.
            FormStandorte.StandorteTableAdapter.Update(FormStandorte.DataSet2.Standorte)
            If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If

            result = eUpdateResult.OK
        Catch ex As DBConcurrencyException
            ' Other exceptions that carry no conflict row go to the general Catch below.
            If ex.RowCount <> 0 Then
                ' Display the error.
                Try
                    Text = CreateMessage(ex.Row)
                    Dim DialogUpdateHandler As New FormDBUpdateHandler
                    DialogUpdateHandler.setText(Text)
                    ' Modal: no further save on this handler can start until the user answers.
                    DialogUpdateHandler.ShowDialog()
                    Dim Response As FormDBUpdateHandler.eResult = DialogUpdateHandler.getResult
                    DialogUpdateHandler.Dispose()
                    Return ProcessDialogResult(Response)
                Catch ex2 As Exception
                    ' Only the deleted-row case is turned into Refresh; every other failure here
                    ' is reported as a database error.
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbNewLine &
                                    "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbNewLine &
                                    "bearbeitet" & vbNewLine &
                                    "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbNewLine &
                                    "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        Return eUpdateResult.Refresh
                    End If
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                End Try
            End If
        Catch ex As Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try
        Return result
    End Function

    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)
        Dim result As eUpdateResult
        Select Case response
            Case FormDBUpdateHandler.eResult.Nein
                ' Rows deleted in the database are not in TempDataTable, so this merge leaves
                ' their local copies as they are.
                FormStandorte.DataSet2.Standorte.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return (eUpdateResult.Abgebrochen)
            Case FormDBUpdateHandler.eResult.Ja
                ' The retry runs only once; a further conflict is not sent back to the dialog.
                FormStandorte.DataSet2.Standorte.Merge(TempDataTable, True)
                Try
                    FormStandorte.Validate()
                    FormStandorte.StandorteBindingSource.EndEdit()
                    FormStandorte.TableAdapterManager.UpdateAll(FormStandorte.DataSet2)
                    FormStandorte.StandorteTableAdapter.Update(FormStandorte.DataSet2.Standorte)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages = True Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If

                    ' A second conflict on this retry is reported and the method returns Failed.
                    Return (eUpdateResult.OK)
                Catch ex As DBConcurrencyException
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                Catch ex As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
        End Select
        ' Reached after the reported second conflict, or when the dialog returned neither Nein nor
        ' Ja; result was never set and equals Failed.
        Return result
    End Function
End Class
