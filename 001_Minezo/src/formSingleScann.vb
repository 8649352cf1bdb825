''' <summary>
''' Collects images as Verordnungen, either from a TWAIN scanner or from chosen JPEG files, lists
''' them in the grid and shows them in the picture box. It reads a value from each image through
''' FullScanPage, then copies each file to the storage folder and writes the new path into the
''' database row with that value. The images array is kept index-aligned with the grid rows:
''' LoadImage grows it and clearAll disposes and empties it. The intended order is load or scan,
''' then analyse, then save, because save takes the row key from column 1, which only analyse fills.
''' RowActivated is detached while rows are being added and re-attached afterwards.
''' </summary>
Public Class FormSingleScann
    ''' <summary>
    ''' Set by PictureBox1_LoadCompleted and polled by the wait loop in the load handler.
    ''' </summary>
    Dim loadCompleted As Boolean = False
    ''' <summary>
    ''' Starts as an empty array; entry x holds the image for grid row x.
    ''' </summary>
    Dim images(-1) As Image

    Private Sub FormSingleScann_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' The id must parse as a Long or no query runs, so texts such as "Fehler!" or "analysiere..."
    ''' are skipped. Single quotes in the path are doubled so the path stays inside the SQL string
    ''' literal.
    ''' </summary>
    Private Sub UpdateVerordnung(id As String, path As String)
        Dim sqlstring As String
        Dim idValue As Long
        If Not Long.TryParse(id, idValue) Then Exit Sub
        sqlstring = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET Rezept_Link = '" & path.Replace("'", "''") & "' where IDX = " & idValue.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", sqlstring)
    End Sub

    ''' <summary>
    ''' Each path returned by ScanImages gets its own row, with the path in column 0 and its image
    ''' at the same index i.
    ''' </summary>
    Private Sub ToolStripButtonStart_Click(sender As Object, e As EventArgs) Handles ToolStripButtonStart.Click
        Dim i As Integer = 0
        clearAll()
        RemoveHandler SuperGridControl1.RowActivated, AddressOf SuperGridControl1_RowActivated

        For Each s As String In TwainLib.TwainOperations.ScanImages(".jpg", True, My.Settings.DefaultScanner)
            SuperGridControl1.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow("", ""))
            Call tools.SuperGrid.setCellContent(SuperGridControl1, i, 0, (s))
            LoadImage(s, i)
            i = i + 1
        Next
        AddHandler SuperGridControl1.RowActivated, AddressOf SuperGridControl1_RowActivated
    End Sub

    Private Sub ToolStripButtonLoadAndAnalyse_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLoadAndAnalyse.Click
        SuperGridControl1.Enabled = False
        RemoveHandler SuperGridControl1.RowActivated, AddressOf SuperGridControl1_RowActivated
        Dim [OF] As New OpenFileDialog
        Dim selected As String()
        Dim i As Integer = 0
        Dim imagecount As Integer = 0
        [OF].Title = "Imagedateien auswählen"
        [OF].InitialDirectory = My.Settings.ScannLastImportDir
        [OF].Filter = "Imagedatei (*jpg) |*.jpg"
        [OF].FilterIndex = 1
        [OF].RestoreDirectory = True
        [OF].Multiselect = True
        If [OF].ShowDialog() = DialogResult.OK Then
            selected = [OF].FileNames
            ' Old rows and images are cleared only when at least one file was chosen.
            If selected.Length > 0 Then
                My.Settings.ScannLastImportDir = Jalnevan.PathWithoutFilename(selected(0))
                My.Settings.Save()
                clearAll()
            End If

            imagecount = selected.Length
            For Each choosedFile As String In selected
                Try
                    loadCompleted = False
                    ToolStripStatusLabelLoad.Text = "Lade Verordnung " & (i + 1).ToString & "von " & imagecount.ToString
                    Application.DoEvents()
                    LoadImage(choosedFile, i)
                    Application.DoEvents()
                    SuperGridControl1.PrimaryGrid.Rows.Add(New DevComponents.DotNetBar.SuperGrid.GridRow("", ""))
                    Application.DoEvents()
                    ' Waits until LoadAsync raises LoadCompleted; DoEvents lets that event, and
                    ' the progress events, be processed meanwhile.
                    Do
                        Application.DoEvents()
                    Loop While Not loadCompleted
                    ' i advances only after all steps for a file have run, so a file that throws
                    ' leaves its index for the next file.
                    Call tools.SuperGrid.setCellContent(SuperGridControl1, i, 0, (choosedFile))
                    i = i + 1
                Catch ex As Exception
                    UserErr("Entweder Sie haben nicht die notwendige Berechtigung zum lesen der Datei oder es liegt ein Dateifehler vor.", "Dateifehler")
                End Try
            Next
        End If
        [OF].Dispose()
        ToolStripStatusLabelLoad.Text = "Laden Beendet"
        SuperGridControl1.Enabled = True
        AddHandler SuperGridControl1.RowActivated, AddressOf SuperGridControl1_RowActivated

    End Sub

    ''' <summary>
    ''' For each row, a single result from FullScanPage goes into column 1 and the row turns green.
    ''' No result or several results give "Fehler!" and a red row. The pass count comes from the
    ''' ScannPases setting.
    ''' </summary>
    Private Sub ToolStripButtonAnalyse_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAnalyse.Click
        Dim tempArray As ArrayList
        Dim zeit As DateTime

        Dim pases As Integer
        SuperGridControl1.PrimaryGrid.IsSelected = False

        For i As Integer = 0 To SuperGridControl1.PrimaryGrid.VisibleRowCount - 1
            showImage(i)

            Call tools.SuperGrid.setCellContent(SuperGridControl1, i, 1, ("analysiere..."))

            Application.DoEvents()

            tempArray = New ArrayList
            zeit = Date.Now
            pases = My.Settings.ScannPases

            Call BarcodeImaging.FullScanPage(tempArray, images(i), pases)
            If tempArray.Count = 1 Then

                Call tools.SuperGrid.setCellContent(SuperGridControl1, i, 1, (tempArray(0).ToString))
                Call tools.SuperGrid.setRowColor(SuperGridControl1, i, Color.LightGreen)
            Else

                Call tools.SuperGrid.setCellContent(SuperGridControl1, i, 1, ("Fehler!"))
                Call tools.SuperGrid.setRowColor(SuperGridControl1, i, Color.LightCoral)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Needs a storage folder and at least one row before anything is copied.
    ''' </summary>
    Private Sub ToolStripButtonSave_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSave.Click
        If Jalnevan.ScannVerordnung_Path = "" Then
            UserErr("Kein Ablageordner für gescannte Verordnungen angegeben.", "Fehler")
            Exit Sub
        End If

        If SuperGridControl1.PrimaryGrid.VisibleRowCount = 0 Then
            UserMessage("Es sind keine gescannten Verordnungen vorhanden.", "Hinweis")
            Exit Sub
        End If

        Dim i As Integer = 0
        Dim zielName As String = Jalnevan.ScannVerordnung_Path & "\"
        Dim VerordnungsID As String
        Dim ZielPfad As String
        Dim Pfad As String
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Maximum = SuperGridControl1.PrimaryGrid.VisibleRowCount

        For i = 0 To SuperGridControl1.PrimaryGrid.VisibleRowCount - 1
            Pfad = tools.SuperGrid.getCellContent(SuperGridControl1, i, 0)
            VerordnungsID = tools.SuperGrid.getCellContent(SuperGridControl1, i, 1)
            ' The target has no extension; for example, if column 1 holds 4711, the target becomes
            ' folder\Verordnung_4711.
            ZielPfad = zielName & "Verordnung_" & VerordnungsID
            If System.IO.File.Exists(Pfad) = True Then
                Try
                    ' Overwrite is on, so saving the same value again replaces the earlier copy
                    ' before the database row is updated.
                    System.IO.File.Copy(Pfad, ZielPfad, True)
                    Call UpdateVerordnung(VerordnungsID, ZielPfad)
                Catch ex As Exception
                    UserErr(ex.ToString, "Es ist ein Fehler aufgetreten")
                End Try
                ' Advances only for rows whose source file still exists, so the bar can stop short
                ' of its maximum.
                ToolStripProgressBar1.Value += 1
            End If
        Next
    End Sub

    Private Sub ToolStripButtonSelectScanner_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSelectScanner.Click
        ' The chosen source is kept in settings and passed to ScanImages on the next scan.
        My.Settings.DefaultScanner = TwainLib.TwainOperations.GetScanSource()
        My.Settings.Save()
    End Sub

    Private Sub showImage(x As Integer)

        PictureBox1.Image = images(x)
    End Sub

    ''' <summary>
    ''' ReDim Preserve grows the array to x+1 entries and keeps the earlier ones. FromFile gives the
    ''' in-memory image used for analysis, while LoadAsync loads the file again for display and
    ''' raises the load events.
    ''' </summary>
    Private Sub LoadImage(ByVal file As String, x As Integer)
        ReDim Preserve images(x)
        images(x) = Image.FromFile(file)
        PictureBox1.LoadAsync(file)


    End Sub

    ''' <summary>
    ''' Images are disposed before the array is reset, which releases the file locks that
    ''' Image.FromFile holds. The handler is detached here, so callers must re-attach it.
    ''' </summary>
    Private Sub clearAll()
        Call tools.SuperGrid.deleteAllVisibleRows(SuperGridControl1)
        PictureBox1.Image = Nothing
        For Each img As Image In images
            If img IsNot Nothing Then img.Dispose()
        Next
        ReDim images(-1)
        RemoveHandler SuperGridControl1.RowActivated, AddressOf SuperGridControl1_RowActivated
        Application.DoEvents()
    End Sub

    Private Sub PictureBox1_LoadCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox1.LoadCompleted
        loadCompleted = True
    End Sub

    Private Sub PictureBox1_LoadProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles PictureBox1.LoadProgressChanged
        ' The bar is shared with saving, which sets its own maximum, so it is reset to percent
        ' scale here.
        ToolStripProgressBar1.Maximum = 100
        ToolStripProgressBar1.Value = e.ProgressPercentage
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Uses the active row index directly as the images index, which relies on rows and images
    ''' staying aligned.
    ''' </summary>
    Private Sub SuperGridControl1_RowActivated(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridRowActivatedEventArgs)
        If SuperGridControl1.PrimaryGrid.VisibleRowCount > 0 Then
            Dim rowIndex As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
            Dim path As String = tools.SuperGrid.getCellContent(SuperGridControl1, rowIndex, 0)
            Call showImage(rowIndex)

        End If
    End Sub

    ''' <summary>
    ''' Leaves RowActivated detached until the next scan or load re-attaches it.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButtonClear.Click
        clearAll()
    End Sub
End Class
