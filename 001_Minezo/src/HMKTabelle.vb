' A Windows Forms editor for the hmk table, bound through HmkBindingSource to HmkDataSet. Loading
' fills the DataSet from the database, and the save button writes grid edits back. The import
' button reads a '#'-separated file of 18 fields per line and inserts each line straight into the
' database. It then refills the DataSet so that the grid shows the new rows.
Imports System.IO
Imports System.Text

Public Class HMKTabelle

    ''' <summary>
    ''' Validate commits the value still being edited in the focused control, and EndEdit pushes the
    ''' current row into the DataSet. Only after both does UpdateAll see every change. Skipping them
    ''' would leave the last edit unsaved. The grid rows are reset through setRowsClean only after
    ''' the write succeeds.
    ''' </summary>
    Private Sub HmkBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles HmkBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.HmkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.HmkDataSet)
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub HMKTabelle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fill loads the whole hmk table into the DataSet when the form opens, and the grid shows
        ' it through the binding source.
        Me.HmkTableAdapter.Fill(Me.HmkDataSet.hmk)
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim fdlg As OpenFileDialog = New OpenFileDialog()
        fdlg.Title = "Importdatei auswählen"
        fdlg.InitialDirectory = "C:\"
        fdlg.Filter = "Listendatei (*csv) |*.csv"
        fdlg.FilterIndex = 1
        fdlg.RestoreDirectory = True

        If fdlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = fdlg.FileName
            ' A missing file falls through to the message in the Else branch below.
            If File.Exists(FileName) Then
                Dim mFile As StreamReader
                Dim zeile As String()
                Dim fehler As Integer = 0
                Try
                    ' If the file cannot be opened, the user is told and the sub returns before
                    ' anything is read.
                    mFile = New StreamReader(FileName, Encoding.Default)
                Catch ex As Exception
                    Jalnevan.UserMessage("Die Datei konnte nicht geöffnet werden. Möglicherweise wird sie von einem anderen Programm benutzt!", "Dateifehler")
                    Return
                End Try
                ' Peek returns -1 at end of stream, so an empty file inserts nothing and goes
                ' straight to the refill.
                Do While mFile.Peek <> -1
                    ' Fields are split on '#', not on commas. For example, a line with 17 '#'
                    ' characters gives 18 fields, while a trailing '#' adds an empty 19th field.
                    zeile = mFile.ReadLine().Split("#"c)
                    ' A line with the wrong field count stops the whole import. Rows inserted from
                    ' earlier lines stay in the database, and because the return comes before
                    ' Fill, the grid does not show them yet.
                    If zeile.Length <> 18 Then
                        Jalnevan.UserErr("Die importierte Tabelle muss genau 18 Spalten umfassen." & vbNewLine &
                                "Bitte lesen Sie im Benutzerhandbuch nach wie die zu Importierende Tabelle aufgebaut sein muss!",
                                "Import fehlgeschlagen")
                        mFile.Close()
                        Return
                    End If
                    Try
                        ' Insert writes straight to the database, not the DataSet. If a conversion
                        ' fails (an empty numeric field, or kategorie above 255 for CByte) or the
                        ' database rejects the row, it is logged and counted and the loop goes on.
                        HmkTableAdapter.Insert(CInt(zeile(0).Trim(" "c)),    'IDX integer NOT NULL,
                                               CByte(zeile(1).Trim(" "c)),   'kategorie tinyint  NOT NULL,
                                               zeile(2).Trim(" "c),          'kapitel                  varchar(5),    NOT NULL,
                                               zeile(3).Trim(" "c),          'kapiteltext              varchar(50),
                                               zeile(4).Trim(" "c),          'gruppe                   varchar(10),
                                               zeile(5).Trim(" "c),          'gruppe_text              varchar(100),
                                               CInt(zeile(6).Trim(" "c)),    'leitsymptomatik          int,           
                                               zeile(7).Trim(" "c),          'leitsymptomatik_text     varchar(100),
                                               zeile(8).Trim(" "c),          'h_vorrangig_1            varchar(80),   
                                               zeile(9).Trim(" "c),          'h_vorrangig_2            varchar(80),  
                                               zeile(10).Trim(" "c),         'h_vorrangig_3            varchar(80),   
                                               zeile(11).Trim(" "c),         'h_optional               varchar(50),      
                                               zeile(12).Trim(" "c),         'h_ergaenzend             varchar(150),    
                                               CInt(zeile(13).Trim(" "c)),   'E_max                    smallint,      
                                               CInt(zeile(14).Trim(" "c)),   'F_max                    smallint,        
                                               CInt(zeile(15).Trim(" "c)),   'G_max                    smallint,    
                                               CInt(zeile(16).Trim(" "c)),   'freq_min                 smallint,     
                                               CInt(zeile(17).Trim(" "c)))   'freq_max                 smallint)       
                    Catch ex As Exception
                        ' The form's ToString is passed as the log source.
                        logfile.log(ToString, ex.ToString)
                        fehler += 1
                    End Try
                Loop
                ' The count of failed lines is reported once, after all lines have been tried.
                If fehler > 0 Then
                    Jalnevan.UserMessage(fehler.ToString() & " Zeile(n) konnten nicht importiert werden. Der Import ist unvollständig.", "Import unvollständig")
                End If

                Try
                    ' The refill is needed because Insert bypassed the DataSet. If it fails, the
                    ' error is only logged and the grid keeps its old rows.
                    HmkTableAdapter.Fill(HmkDataSet.hmk)
                Catch ex As Exception
                    logfile.log(ToString, ex.ToString)
                End Try
                mFile.Close()
            Else
                Jalnevan.UserMessage("Die Datei konnte nicht geöffnet werden", "Dateifehler")
            End If
        End If
    End Sub
End Class
