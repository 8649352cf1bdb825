''' <summary>
''' Saves edits to the Formulare table on FormFormulare and settles concurrency conflicts with the
''' user. UpdateDatabase commits pending edits and writes them through the table adapters. When a
''' DBConcurrencyException names a row, CreateMessage reloads the table into TempDataTable and
''' builds a three-line comparison of database, original and edited values, which
''' FormDBUpdateHandler shows. ProcessDialogResult then merges TempDataTable back into the form's
''' data set, either keeping the edits and saving again or discarding them. TempDataTable is shared
''' state, so CreateMessage must fill it before ProcessDialogResult merges it.
''' </summary>
Public Class DBUpdateHandlerFormulare
    ''' <summary>
    ''' Scratch copy of the whole table as it now stands in the database; it is filled only in
    ''' GetCurrentRowInDB and read by the merges in ProcessDialogResult.
    ''' </summary>
    Private TempDataTable As FormulareDataSet.FormulareDataTable
    ''' <summary>
    ''' Outcome reported to the caller; Refresh is returned only when reading the conflicting row
    ''' hits a deleted row, asking the caller to reload the records.
    ''' </summary>
    Public Enum eUpdateResult
        Failed
        OK
        Abgebrochen
        Refresh
    End Enum

    Sub New()
        TempDataTable = New FormulareDataSet.FormulareDataTable
    End Sub
    Private Function CreateMessage(ByVal cr As FormulareDataSet.FormulareRow) As String
        ' The database line uses Default, which for a freshly filled row is its Current version;
        ' the other two lines read the local row's Original and Current versions, for example
        ' database "7 B ", original "7 A ", edited "7 C ".
        Return "Datenbank : " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbCrLf &
                "Original  : " & GetRowData(cr, DataRowVersion.Original) & vbCrLf &
                "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
    End Function
    Private Function GetCurrentRowInDB(ByVal RowWithError As FormulareDataSet.FormulareRow) As FormulareDataSet.FormulareRow
        ' Fill reloads the entire table, not just the conflicting row; FindByIDX then finds the
        ' row by its IDX key and yields Nothing if the row no longer exists in the database.
        FormFormulare.FormulareTableAdapter.Fill(TempDataTable)
        Return TempDataTable.FindByIDX(RowWithError.IDX)
    End Function
    Private Function GetRowData(ByVal custRow As FormulareDataSet.FormulareRow, ByVal RowVersion As DataRowVersion) As String
        Dim str As String = ""
        If Not custRow Is Nothing Then
            ' Joins every column value of the chosen version, each followed by a space, so values
            ' 5, Antrag, True give "5 Antrag True ". Reading a version the row lacks, such as
            ' Current of a deleted row, throws, and UpdateDatabase catches that.
            For i As Integer = 0 To custRow.ItemArray.Length - 1
                str &= custRow(i, RowVersion).ToString() & " "
            Next
        Else
            ' A row missing from the database, for example deleted by another user, is shown as
            ' three dashes.
            str = "---"
        End If
        Return str
    End Function
    Public Function UpdateDatabase() As eUpdateResult
        Try
            ' Validate and EndEdit push pending control and binding-source edits into the data
            ' set; without them the last edited value would not be saved.
            FormFormulare.Validate()
            FormFormulare.FormulareBindingSource.EndEdit()
            ' UpdateAll writes all tables of the data set; the adapter Update that follows targets
            ' the Formulare table again.
            FormFormulare.TableAdapterManager.UpdateAll(FormFormulare.FormulareDataSet)
            FormFormulare.FormulareTableAdapter.Update(FormFormulare.FormulareDataSet.Formulare)
            If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If
            Return eUpdateResult.OK
        Catch ex As System.Data.DBConcurrencyException
            ' Handled only when the exception carries a row; ex.Row is the local row whose update
            ' matched no database record.
            If ex.RowCount <> 0 Then
                Try
                    Dim message As String = CreateMessage(ex.Row)
                    Dim fdb As New FormDBUpdateHandler
                    fdb.setText(message)
                    ' The dialog is modal, so execution waits here until the user chooses, and the
                    ' result is read before the dialog is disposed.
                    fdb.ShowDialog()
                    Dim response As FormDBUpdateHandler.eResult = fdb.getResult()
                    fdb.Dispose()
                    Return ProcessDialogResult(response)
                Catch ex2 As Exception
                    ' Building the message reads the Current version, which throws for a row
                    ' marked deleted; this case means a local delete collided with another user's
                    ' change.
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbCrLf & "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbCrLf & "bearbeitet" & vbCrLf & "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbCrLf & "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        Return eUpdateResult.Refresh
                    Else
                        UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                        Return eUpdateResult.Failed
                    End If
                End Try
            End If

        Catch ex As Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try
    End Function
    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)
        Select Case response
            Case FormDBUpdateHandler.eResult.Ja
                'Save TempDataset in Database
                FormFormulare.FormulareDataSet.Formulare.Merge(TempDataTable, True)
                Try
                    'Daten in der DB updateen
                    FormFormulare.Validate()
                    FormFormulare.FormulareBindingSource.EndEdit()
                    FormFormulare.TableAdapterManager.UpdateAll(FormFormulare.FormulareDataSet)
                    FormFormulare.FormulareTableAdapter.Update(FormFormulare.FormulareDataSet.Formulare)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK
                Catch ex2 As Data.DBConcurrencyException
                    'Datensatz wurde erneut geändert oder gelöscht
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                    ' A second conflict is reported rather than shown in the dialog again.
                    Return eUpdateResult.Failed

                Catch ex As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
            Case FormDBUpdateHandler.eResult.Nein
                'Cancel Saveing
                FormFormulare.FormulareDataSet.Formulare.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen
        End Select
    End Function
End Class

''' <summary>
''' Same conflict handling as DBUpdateHandlerFormulare, applied to the Property table through
''' PropertyTableAdapter, PropertyBindingSource and the data set's _Property table; its
''' TempDataTable and eUpdateResult are separate from those of the Formulare handler.
''' </summary>
Public Class DBUpdateHandlerProperty
    Private TempDataTable As FormulareDataSet.PropertyDataTable
    Public Enum eUpdateResult
        Failed
        OK
        Abgebrochen
        Refresh
    End Enum

    Sub New()
        TempDataTable = New FormulareDataSet.PropertyDataTable
    End Sub
    Private Function CreateMessage(ByVal cr As FormulareDataSet.PropertyRow) As String
        Return "Datenbank : " & GetRowData(GetCurrentRowInDB(cr), DataRowVersion.Default) & vbCrLf &
            "Original  : " & GetRowData(cr, DataRowVersion.Original) & vbCrLf &
            "Bearbeitet: " & GetRowData(cr, DataRowVersion.Current)
    End Function
    Private Function GetCurrentRowInDB(ByVal RowWithError As FormulareDataSet.PropertyRow) As FormulareDataSet.PropertyRow
        ' Reloads the whole Property table into TempDataTable; ProcessDialogResult relies on this
        ' fill having happened during CreateMessage.
        FormFormulare.PropertyTableAdapter.Fill(TempDataTable)
        Return TempDataTable.FindByIDX(RowWithError.IDX)
    End Function
    Private Function GetRowData(ByVal custRow As FormulareDataSet.PropertyRow, ByVal RowVersion As DataRowVersion) As String
        Dim str As String = ""
        If Not custRow Is Nothing Then
            For i As Integer = 0 To custRow.ItemArray.Length - 1
                str &= custRow(i, RowVersion).ToString() & " "
            Next
        Else
            str = "---"
        End If
        Return str
    End Function
    Public Function UpdateDatabase() As eUpdateResult
        Try
            FormFormulare.Validate()
            FormFormulare.PropertyBindingSource.EndEdit()
            FormFormulare.TableAdapterManager.UpdateAll(FormFormulare.FormulareDataSet)
            ' Writes the Property table again after UpdateAll, mirroring the Formulare handler.
            FormFormulare.PropertyTableAdapter.Update(FormFormulare.FormulareDataSet._Property)
            If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                UserMessage("Datensatz gespeichert", "Hinweis")
            End If
            Return eUpdateResult.OK
        Catch ex As System.Data.DBConcurrencyException
            If ex.RowCount <> 0 Then
                Try
                    Dim message As String = CreateMessage(ex.Row)
                    Dim fdb As New FormDBUpdateHandler
                    fdb.setText(message)
                    fdb.ShowDialog()
                    Dim response As FormDBUpdateHandler.eResult = fdb.getResult()
                    fdb.Dispose()
                    Return ProcessDialogResult(response)
                Catch ex2 As Exception
                    ' Same deleted-row check as in the Formulare handler: the conflict came from a
                    ' delete, so the caller is asked to refresh.
                    If ex2.HResult = errorCodes.eHResult.COR_E_DataDeletedRowInaccessible Then
                        UserMessage("Der Datensatz konnte nicht gelöscht werden!" & vbCrLf & "Möglicherweise wird oder wurde der Datensatz von einem anderen Benutzer" & vbCrLf & "bearbeitet" & vbCrLf & "Wenn Sie diesen Hinweis schliessen werden die Datensätze aktualisiert." & vbCrLf & "Sie können dann versuchen den Datensatz erneut zu löschen.", "Datensatz kann nicht gelöscht werden")
                        Return eUpdateResult.Refresh
                    Else
                        UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                        Return eUpdateResult.Failed
                    End If
                End Try
            End If

        Catch ex As Exception
            UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
            Return eUpdateResult.Failed
        End Try
    End Function
    Private Function ProcessDialogResult(response As FormDBUpdateHandler.eResult)
        Select Case response
            Case FormDBUpdateHandler.eResult.Ja
                'Save TempDataset in Database
                FormFormulare.FormulareDataSet._Property.Merge(TempDataTable, True)
                Try
                    'Daten in der DB updateen
                    FormFormulare.Validate()
                    FormFormulare.PropertyBindingSource.EndEdit()
                    FormFormulare.TableAdapterManager.UpdateAll(FormFormulare.FormulareDataSet)
                    FormFormulare.PropertyTableAdapter.Update(FormFormulare.FormulareDataSet._Property)
                    If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                        UserMessage("Datensatz gespeichert", "Hinweis")
                    End If
                    Return eUpdateResult.OK
                Catch ex2 As Data.DBConcurrencyException
                    'Datensatz wurde erneut geändert oder gelöscht
                    UserErr("Der Datensatz wurde inzwischen erneut geändert oder gelöscht und konnte nicht gespeichert werden.", "Datenbankfehler")
                    Return eUpdateResult.Failed

                Catch ex As Exception
                    UserErr("Fehler beim Updaten der Datenbank", "Datenbankfehler")
                    Return eUpdateResult.Failed
                End Try
            Case FormDBUpdateHandler.eResult.Nein
                'Cancel Saveing
                FormFormulare.FormulareDataSet._Property.Merge(TempDataTable)
                If My.Settings.ShowDBUpdateHandlerDialogMessages Then
                    UserMessage("Der Speichervorgang wurde abgebrochen", "Hinweis")
                End If
                Return eUpdateResult.Abgebrochen
        End Select
    End Function
End Class
