' Lists invoice files found in two folder trees in two SuperGrid tables and lets the user open or
' print each file. On Load each grid gets filtering, row count, sorting, alternating colours and
' its saved grouping, its button columns get click handlers, and then the matching scan fills it;
' FormClosed saves the grouping back. Both scans walk exactly four folder levels below their root
' and add one row per fourth-level folder, storing the file path as the tag of the open cell. The
' four button handlers read that tag back from cell 7 of the clicked row and pass it to the shell.
Imports DevComponents.DotNetBar.SuperGrid

Public Class FormDateiExplorer

    ''' <summary>
    ''' Both roots are read from My.Settings when the form is constructed; set RootPathPrivRechng or
    ''' RootPath302 before the form loads, because the scans in Load read them only once.
    ''' </summary>
    Private mRootPathPrivRechng As String = My.Settings.PrivRechngPath
    Private mRootPath302 As String = My.Settings.MainDTAPath

    Property RootPathPrivRechng() As String
        Get
            Return mRootPathPrivRechng
        End Get
        Set(value As String)
            mRootPathPrivRechng = value
        End Set
    End Property

    Property RootPath302() As String
        Get
            Return mRootPath302
        End Get
        Set(value As String)
            mRootPath302 = value
        End Set
    End Property

    ''' <summary>
    ''' Writes each grid's current grouping into the same settings entries that Load reads, so
    ''' grouping chosen by the user comes back the next time the form opens.
    ''' </summary>
    Private Sub FormDateiExplorer_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        tools.SuperGrid.SaveTableGrouping(Me.SuperGridControlPrivatrechng, My.Settings.TableGroupDateiExplorerPrivatrechnung)
        tools.SuperGrid.SaveTableGrouping(Me.SuperGridControl302, My.Settings.TableGroupDateiExplorer302)
    End Sub

    ''' <summary>
    ''' Each grid is fully prepared (options, restored grouping, button handlers) before its scan
    ''' adds rows, and the private-invoice grid is filled before the 302 grid is set up.
    ''' </summary>
    Private Sub FormDateiExplorer_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        tools.SuperGrid.enableFiltering(Me.SuperGridControlPrivatrechng)
        tools.SuperGrid.enableRowCount(Me.SuperGridControlPrivatrechng)
        tools.SuperGrid.enableSorting(Me.SuperGridControlPrivatrechng)
        tools.SuperGrid.enableAlternate(Me.SuperGridControlPrivatrechng, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        tools.SuperGrid.LoadTableGrouping(Me.SuperGridControlPrivatrechng, My.Settings.TableGroupDateiExplorerPrivatrechnung)

        'Click-Event for Buttoncontrol
        Dim btnOpen As GridButtonXEditControl = Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns("open").EditControl
        ' The column named "open" must use a GridButtonXEditControl; the handler is attached to
        ' that column's one edit control, so a single subscription serves the button in every row.
        AddHandler btnOpen.MouseClick, AddressOf Me.GridButtonOpenPrivRechngEvent

        Dim btnPrint As GridButtonXEditControl = Me.SuperGridControlPrivatrechng.PrimaryGrid.Columns("print").EditControl
        AddHandler btnPrint.MouseClick, AddressOf Me.GridButtonPrintPrivRechngEvent

        Call scannPrivatrechnungen()

        tools.SuperGrid.enableFiltering(Me.SuperGridControl302)
        tools.SuperGrid.enableRowCount(Me.SuperGridControl302)
        tools.SuperGrid.enableSorting(Me.SuperGridControl302)
        tools.SuperGrid.enableAlternate(Me.SuperGridControl302, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        tools.SuperGrid.LoadTableGrouping(Me.SuperGridControl302, My.Settings.TableGroupDateiExplorer302)

        'Click-Event for Buttoncontrol
        Dim btnOpen302 As GridButtonXEditControl = Me.SuperGridControl302.PrimaryGrid.Columns("open302").EditControl
        AddHandler btnOpen302.MouseClick, AddressOf Me.GridButtonOpen302Event

        Dim btnPrint302 As GridButtonXEditControl = Me.SuperGridControl302.PrimaryGrid.Columns("print302").EditControl
        AddHandler btnPrint302.MouseClick, AddressOf Me.GridButtonPrint302Event

        Call scann302()
    End Sub

    ''' <summary>
    ''' Walks RootPath302 as root / IK folder / date folder / recipient folder / invoice folder and
    ''' adds one grid row for every invoice folder, whether or not it holds an invoice file. Deeper
    ''' folders and files at the upper levels are ignored. The date column shows the second-level
    ''' folder's creation time in the current culture, not a value taken from its name.
    ''' </summary>
    Private Sub scann302()
        '*************************************************************************************************************
        '*          Rekursives Scannen des Hauptverzeichnisses für GKV Abrechnungsnachfrage
        '*          Achtung hart kodiert auf Ebene eines Filters
        '*
        '*
        'Hauptverzeichnis
        Dim dirParentInfo As New System.IO.DirectoryInfo(RootPath302)

        ' iRow is the index of the row just added; setCellContent addresses cells by this index,
        ' so it stays correct only while the grid held no rows before the scan and rows are added
        ' here one at a time.
        Dim iRow As Integer = 0

        'Alle Verzeichnisse auf Ebene 1 (Eigentümer) IK
        For Each MySystem In dirParentInfo.GetDirectories()
            Dim PathIKParent As String = MySystem.FullName
            Dim nameIK As String = MySystem.Name

            Dim dirIKParentInfo As New System.IO.DirectoryInfo(PathIKParent)

            'Alle Verzeichnisse auf Ebene 2 (Berichtsverzeichnisse) Datum
            For Each MyFolderP In dirIKParentInfo.GetDirectories
                Dim pathDir As String = MyFolderP.FullName
                Dim dirDirDate As String = MyFolderP.CreationTime.ToString

                Dim dirInfo As New System.IO.DirectoryInfo(pathDir)
                'Unterverzeichnisse auf Ebene 3 Empfänger und Ebene 4 Rechnungen
                For Each myFolderP3 In dirInfo.GetDirectories
                    Dim PathEmpfaenger As String = myFolderP3.FullName
                    Dim nameEmpfaenger As String = myFolderP3.Name

                    Dim dirInfo3 As New System.IO.DirectoryInfo(PathEmpfaenger)

                    For Each myFolderP4 In dirInfo3.GetDirectories
                        Dim pathRechngFolder As String = myFolderP4.FullName
                        Dim nameRechngFolder As String = myFolderP4.Name

                        ' Writes one trace line per invoice folder to the console; it has no
                        ' effect on the grid.
                        Console.WriteLine(nameIK & " " & dirDirDate & " " & nameEmpfaenger & " " & nameRechngFolder)

                        ' Defaults for a folder with no matching file: the row is still added,
                        ' showing "nicht vorhanden!" and "---", and its open tag stays Nothing, so
                        ' both buttons report the missing file.
                        Dim PathRechng As String = Nothing
                        Dim FileName As String = "nicht vorhanden!"
                        Dim Nummer As String = "---"

                        ' Only the file listing is guarded. Either caught exception ends the whole
                        ' scan, keeping the rows added so far and skipping every remaining folder.
                        Try
                            For Each sFilePDF As String In System.IO.Directory.GetFiles(pathRechngFolder)
                                ' The match runs on the full path. If several files match, the
                                ' last one returned by GetFiles wins. The number is the text
                                ' between the first underscore and the first dot of the file name,
                                ' e.g. "Rechnung_4711.pdf" gives "4711"; a matching name without
                                ' an underscore gives "---".
                                If sFilePDF.Contains("Rechnung") Then
                                    PathRechng = sFilePDF
                                    Dim s() As String = PathRechng.Split(IO.Path.DirectorySeparatorChar)
                                    FileName = s(s.Length - 1)
                                    'Rechnungsnummer aus Dateiname extrahieren
                                    Nummer = If(FileName.Contains("_"), FileName.Split("_")(1).Split(".")(0), "---")
                                End If
                            Next sFilePDF
                        Catch ex As UnauthorizedAccessException
                            Jalnevan.UserErr("Zugriff auf das Verzeichnis verweigert", "Dateifehler")
                            Exit Sub
                        Catch ex As IO.PathTooLongException
                            Jalnevan.UserErr("Pfad zu lang", "Dateifehler")
                            Exit Sub
                        End Try

                        ' Seven empty cells plus the two button captions, which land at positions
                        ' 7 and 8. The handlers read the path tag from cell 7, so this column
                        ' order must keep the "open302" column at that position.
                        Dim row As New DevComponents.DotNetBar.SuperGrid.GridRow("", "", "", "", "", "", "", "öffnen", "drucken")
                        SuperGridControl302.PrimaryGrid.Rows.Add(row)

                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "EignerIK302", nameIK)
                        ' The owner name is looked up again for every row, so an IK folder with
                        ' many invoice folders triggers one lookup per row.
                        Dim nameEigner As String = sql.user.LoadNameForUser(nameIK)
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "Eigner302", nameEigner)
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "Datum302", dirDirDate)
                        ' Underscores in the recipient folder name become commas, e.g. "A_B" is
                        ' shown as "A,B".
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "Empfaenger302", nameEmpfaenger.Replace("_", ","))
                        ' The fourth-level folder name is what appears in the Email302 column.
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "Email302", nameRechngFolder)
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "Nummer302", Nummer)
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControl302, iRow, "Rechnung302", FileName)
                        ' Only the open cell carries the path; the print handler reads it from
                        ' here too. A Nothing tag marks a row without an invoice file.
                        Call tools.SuperGrid.setCellTag(Me.SuperGridControl302, iRow, "open302", PathRechng)
                        iRow += 1 'Anzahl Datensätze erhöhen
                    Next
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Prints the file whose path is tagged on cell 7 of the clicked button's row. The button's
    ''' Parent is the EditorPanel hosting it, which leads to its GridCell and that cell's row. With
    ''' the "print" verb the shell asks the file's associated application to print it; if no such
    ''' verb is registered or the file is gone, Start throws and the error message is shown instead.
    ''' </summary>
    Private Sub GridButtonPrint302Event(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim [global] As GridButtonXEditControl = CType(sender, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)

        Dim ArrayGridCells As Primitives.CustomCollection(Of GridCell) = CType([global].Parent, EditorPanel).GridCell.GridRow.Cells
        Dim rechnungsPath As String = CType(ArrayGridCells(7), GridCell).Tag
        If rechnungsPath IsNot Nothing Then
            Dim PrintPRec As New System.Diagnostics.Process()
            With PrintPRec
                .StartInfo.FileName = rechnungsPath
                .StartInfo.Verb = "print"
                .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                Try
                    .Start()
                Catch ex As Exception
                    Jalnevan.UserErr("Datei konnte nicht gedruckt werden", "Dateifehler")
                End Try
            End With
        Else
            Jalnevan.UserMessage("Belegdatei ist nicht vorhanden.", "Datei nicht gefunden")
        End If
    End Sub

    ''' <summary>
    ''' Opens the tagged file with its associated application through Process.Start; a missing tag
    ''' means the scan found no "Rechnung" file for this row.
    ''' </summary>
    Private Sub GridButtonOpen302Event(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim [global] As GridButtonXEditControl = CType(sender, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)

        Dim ArrayGridCells As Primitives.CustomCollection(Of GridCell) = CType([global].Parent, EditorPanel).GridCell.GridRow.Cells
        Dim rechnungsPath As String = CType(ArrayGridCells(7), GridCell).Tag
        If rechnungsPath IsNot Nothing Then
            Try
                Process.Start(rechnungsPath)
            Catch ex As Exception
                Jalnevan.UserErr("Datei konnte nicht geöffnet werden", "Dateifehler")
            End Try
        Else
            Jalnevan.UserMessage("Belegdatei ist nicht vorhanden.", "Datei nicht gefunden")
        End If
    End Sub

    ''' <summary>
    ''' Performs the same four-level walk as scann302, but over RootPathPrivRechng, adding one row
    ''' per fourth-level folder. It differs in the date, which is parsed from the second-level
    ''' folder's name instead of taken from its creation time, and in the extra "link" cell.
    ''' </summary>
    Private Sub scannPrivatrechnungen()
        '*************************************************************************************************************
        '*          Rekursives Scannen des Privatabrechnung Verzeichnisses
        '*          Achtung hart kodiert auf Ebene eines Filters
        '*
        '*
        'Hauptverzeichnis
        Dim dirParentInfo As New System.IO.DirectoryInfo(RootPathPrivRechng)

        ' Row index counter under the same rule as iRow in scann302: it must match the index of
        ' the row just added.
        Dim i As Integer = 0

        'Alle Verzeichnisse auf Ebene 1 (Eigentümer) IK
        For Each MySystem In dirParentInfo.GetDirectories()
            Dim PathIKParent As String = MySystem.FullName
            Dim nameIK As String = MySystem.Name

            Dim dirIKParentInfo As New System.IO.DirectoryInfo(PathIKParent)

            'Alle Verzeichnisse auf Ebene 2 (Berichtsverzeichnisse) Datum
            For Each MyFolderP In dirIKParentInfo.GetDirectories
                Dim pathDir As String = MyFolderP.FullName
                Dim dirDirName As String = MyFolderP.Name

                Dim dirInfo As New System.IO.DirectoryInfo(pathDir)
                'Unterverzeichnisse auf Ebene 3 Empfänger und Ebene 4 Rechnungen
                For Each myFolderP3 In dirInfo.GetDirectories
                    Dim path3 As String = myFolderP3.FullName
                    Dim nameEmpfaenger As String = myFolderP3.Name

                    Dim dirInfo3 As New System.IO.DirectoryInfo(path3)

                    For Each myFolderP4 In dirInfo3.GetDirectories
                        Dim pathRechngFolder As String = myFolderP4.FullName
                        Dim nameRechngFolder As String = myFolderP4.Name

                        Console.WriteLine(nameIK & " " & dirDirName & " " & nameEmpfaenger & " " & nameRechngFolder)

                        Dim PathRechng As String = Nothing
                        Dim FileName As String = "nicht vorhanden!"
                        Dim Nummer As String = "---"

                        ' As in scann302, a denied or over-long path aborts the whole scan, and
                        ' the last matching file in a folder wins.
                        Try
                            For Each sFilePDF As String In System.IO.Directory.GetFiles(pathRechngFolder)
                                ' The test is case-sensitive and runs on the full path, so
                                ' "rechnung_1.pdf" is skipped, while a parent folder containing
                                ' "Rechnung" makes every file match. For the number only the piece
                                ' after the first underscore counts: "Rechnung_12_a.pdf" gives
                                ' "12", and "Rechnung.pdf" gives "---".
                                If sFilePDF.Contains("Rechnung") Then
                                    PathRechng = sFilePDF
                                    Dim s() As String = PathRechng.Split(IO.Path.DirectorySeparatorChar)
                                    FileName = s(s.Length - 1)
                                    'Rechnungsnummer aus Dateiname extrahieren
                                    Nummer = If(FileName.Contains("_"), FileName.Split("_")(1).Split(".")(0), "---")
                                End If
                            Next sFilePDF
                        Catch ex As UnauthorizedAccessException
                            Jalnevan.UserErr("Zugriff auf das Verzeichnis verweigert", "Dateifehler")
                            Exit Sub
                        Catch ex As IO.PathTooLongException
                            Jalnevan.UserErr("Pfad zu lang", "Dateifehler")
                            Exit Sub
                        End Try

                        Dim row As New DevComponents.DotNetBar.SuperGrid.GridRow("", "", "", "", "", "", "", "öffnen", "drucken")
                        SuperGridControlPrivatrechng.PrimaryGrid.Rows.Add(row)

                        Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "EignerIK", nameIK)
                        Dim nameEigner As String = sql.user.LoadNameForUser(nameIK)
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "Eigner", nameEigner)

                        ' The folder name must be exactly 14 digits in the pattern yyyyMMddHHmmss,
                        ' parsed with the invariant culture; the parsed value is then shown with
                        ' DateTime.ToString in the current culture. Any other name, such as 12
                        ' digits or letters, throws FormatException, and the cell shows "falsches
                        ' Datumsformat!" while the row is kept.
                        Dim dateInfo As Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
                        Try
                            Dim d = DateTime.ParseExact(dirDirName, "yyyyMMddHHmmss", dateInfo)
                            Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "Datum", d.ToString)
                        Catch ex As System.FormatException
                            Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "Datum", "falsches Datumsformat!")
                        End Try

                        Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "Patient", nameEmpfaenger.Replace("_", ","))
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "Nummer", Nummer)
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "Rechnung", FileName)
                        ' The link cell is set to an empty string for every row.
                        Call tools.SuperGrid.setCellContent(Me.SuperGridControlPrivatrechng, i, "link", "")
                        Call tools.SuperGrid.setCellTag(Me.SuperGridControlPrivatrechng, i, "open", PathRechng)
                        i += 1 'Anzahl Datensätze erhöhen
                    Next
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' Same steps as GridButtonPrint302Event, but for the private grid; it relies on the "open"
    ''' column being cell 7 of each row, where scannPrivatrechnungen stores the path.
    ''' </summary>
    Private Sub GridButtonPrintPrivRechngEvent(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim [global] As GridButtonXEditControl = CType(sender, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)

        Dim ArrayGridCells As Primitives.CustomCollection(Of GridCell) = CType([global].Parent, EditorPanel).GridCell.GridRow.Cells
        Dim rechnungsPath As String = CType(ArrayGridCells(7), GridCell).Tag
        If rechnungsPath IsNot Nothing Then
            Dim PrintPRec As New System.Diagnostics.Process()
            With PrintPRec
                .StartInfo.FileName = rechnungsPath
                .StartInfo.Verb = "print"
                .StartInfo.WindowStyle = ProcessWindowStyle.Normal
                Try
                    .Start()
                Catch ex As Exception
                    Jalnevan.UserErr("Datei konnte nicht gedruckt werden", "Dateifehler")
                End Try
            End With
        Else
            Jalnevan.UserMessage("Belegdatei ist nicht vorhanden.", "Datei nicht gefunden")
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Opens the tagged file of the clicked private-invoice row with its associated application;
    ''' rows whose folder held no "Rechnung" file have no tag and only get the not-found message.
    ''' </summary>
    Private Sub GridButtonOpenPrivRechngEvent(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim [global] As GridButtonXEditControl = CType(sender, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl)

        Dim ArrayGridCells As Primitives.CustomCollection(Of GridCell) = CType([global].Parent, EditorPanel).GridCell.GridRow.Cells
        Dim rechnungsPath As String = CType(ArrayGridCells(7), GridCell).Tag
        If rechnungsPath IsNot Nothing Then
            Try
                Process.Start(rechnungsPath)
            Catch ex As Exception
                Jalnevan.UserErr("Datei konnte nicht geöffnet werden", "DAteifehler")
            End Try
        Else
            Jalnevan.UserMessage("Belegdatei ist nicht vorhanden.", "Datei nicht gefunden")
        End If
        Exit Sub
    End Sub

End Class
