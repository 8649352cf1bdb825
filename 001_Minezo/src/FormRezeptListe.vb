' Shows prescriptions from the Behandlungen_ERGO_64 table in a SuperGrid. After each data binding,
' it fills every row with derived data fetched through the sql helpers: patient name and birth
' date, appointment progress, missed appointments, owner, therapist and co-payment. Each non-empty
' line of TextBoxX1 is read as a record number, and genFilter turns those lines into a
' BindingSource filter that filtern applies, sharing the expression through the filter field.
' Buttons in the Ausfallrechng and Zuzahlung columns open FormAusfallRechngEinzel and then
' recompute the clicked row; their handlers are attached in Load and detached in FormClosed.
' Clicking certain checkbox columns turns the status bar to "unsaved", and the save button writes
' back through TableAdapterManager and resets it.
Imports tools

Public Class FormRezeptListe
    ''' <summary>
    ''' The patient number is appended directly after "Satz_Nr = ", so this text must end with that
    ''' comparison. It runs on the "Minezo" connection with fully qualified table names.
    ''' </summary>
    Private sqlTherapeutName As String = <sql>
                                                 SELECT  [DALDEMEX].[dbo].[Benutzer].[Vorname]
                                                FROM [DALDEMEX].[dbo].[Patienten] 
  	                                            LEFT JOIN [DALDEMEX].[dbo].[Benutzer] ON [DALDEMEX].[dbo].[Patienten].Therapeut = [DALDEMEX].[dbo].[Benutzer].lfdnr
                                                where Satz_Nr = 
                                             </sql>

    ''' <summary>
    ''' Guards the restore of the saved grid grouping so it happens only on the first Load of this
    ''' form instance.
    ''' </summary>
    Dim FirstInit As Boolean = True

    ''' <summary>
    ''' Current BindingSource filter expression. It starts as the same "IDX = 0" clause that
    ''' genFilter puts at the end of every expression it builds, so an empty text box and this
    ''' initial value select the same rows.
    ''' </summary>
    Private filter As String = "IDX = 0 "

    Private Sub FormRezeptListe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts with a green "no changes" status bar and rows marked clean, before any data is
        ' loaded.
        clearDataChangeStatus()
        enableFiltering(SuperGridControl1)
        enableRowCount(SuperGridControl1)
        enableAlternate(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

        If FirstInit Then
            LoadTableGrouping(SuperGridControl1, My.Settings.GroupingRezeptListe)
            FirstInit = False
        End If

        TextBoxX1.Focus()

        Try
            ' If the fill throws, the exception is not rethrown. Each row flagged with HasErrors
            ' is logged with its IDX and RowError text, and the form carries on with whatever rows
            ' were loaded.
            Behandlungen_ERGO_64TableAdapter.FillByActive(Me.Behandlung64DataSet1.Behandlungen_ERGO_64)

        Catch ex As Exception
            ' Goes through every row in the table, not only the failed ones, because the exception
            ' does not say which rows were rejected.
            For Counter As Integer = 0 To Behandlung64DataSet1.Behandlungen_ERGO_64.Rows.Count - 1
                If Behandlung64DataSet1.Behandlungen_ERGO_64.Rows(Counter).HasErrors() Then
                    Dim ErrorMsg As String = Behandlung64DataSet1.Behandlungen_ERGO_64.Rows(Counter).RowError
                    Dim ErrorIDX As String = CType(Behandlung64DataSet1.Behandlungen_ERGO_64.Rows(Counter), Behandlung64DataSet1.Behandlungen_ERGO_64Row).IDX
                    logfile.log("IDX = " + ErrorIDX.ToString, "Msg = " + ErrorMsg)
                End If
            Next

        End Try

        ' Swaps the Termine column's editor for the nested progress-bar class, which turns the
        ' percentage computed by checkTermine into a status text.
        SuperGridControl1.PrimaryGrid.Columns.Item("Termine").EditorType = GetType(MyGridProgressBarXEditControl)

        ' Sets the visual style on the column's edit control after the editor type has been
        ' assigned above.
        DirectCast(SuperGridControl1.PrimaryGrid.Columns.Item("Termine").EditControl, DevComponents.DotNetBar.SuperGrid.GridProgressBarXEditControl).Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007

        'Filtering Check for freigegeben/abgerechnet
        '    7 = Wartend
        '2 = freigegeben

        With SuperGridControl1.PrimaryGrid

            ' These nested checkbox editors show a text label and green or coral colouring instead
            ' of a plain tick.
            .Columns.Item("freigegeben").EditorType = GetType(MyGridCheckBoxControlFreigegeben)
            .Columns.Item("abgerechnet").EditorType = GetType(MyGridCheckBoxControlAbgerechnet)
            .Columns.Item("archivieren").EditorType = GetType(MyGridCheckBoxControlArchivieren)

        End With

        ' One edit control serves the whole column, so these handlers do not know which row was
        ' clicked; they read the grid's active row instead. FormRezeptListe_FormClosed removes the
        ' same handlers.
        AddHandler DirectCast(SuperGridControl1.PrimaryGrid.Columns.Item("Ausfallrechng").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf ausfallrechngClick_Handler
        AddHandler DirectCast(SuperGridControl1.PrimaryGrid.Columns.Item("Zuzahlung").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf zuzahlrechngClick_Handler

    End Sub


    ''' <summary>
    ''' Fills the derived cells of grid row x from the database. Returns False only when the Patient
    ''' cell fails saveCastToInteger, and then no cell is touched. The three Patienten lookups each
    ''' catch and log their own errors, so a failed query leaves only that cell empty. The later
    ''' calls have no Try, so their exceptions reach the caller.
    ''' </summary>
    Private Function loadPatientenDetailsSG(x As Integer) As Boolean
        Dim versaeumt As Integer

        Dim patientID As String
        Dim pName As String
        Dim pVorname As String
        Dim pGeburtsd As String
        Dim verbleibendeRGanzahl As String
        Dim patientIDINT As Integer
        Dim terminWerte As Integer
        Dim recordsaftafilter As Integer
        Dim sqlText As String
        Dim versaeumtTage As Integer
        Dim status As String
        Dim bz As Double
        Dim Eigentuemer As Integer
        Dim therapeutName As String
        Dim terminDaten As String()
        Dim wahrgenommen As String()

        Dim RgIDX As Integer = 0
        Dim NotCorrupt = True

        ' Patient holds the patient record number (Satz_Nr). IDX, read later, identifies the
        ' prescription row itself.
        patientID = CStr(getCellContent(SuperGridControl1, x, "Patient"))

        If saveCastToInteger(patientID) Then

            ' The patient number is put straight into the statement text and run on the "ERGO_32"
            ' connection. This only happens after the integer check above has passed.
            sqlText = "SELECT Nachname FROM Patienten WHERE Satz_Nr = " & patientID
            Try
                pName = sql.SQL.runSelectAtomicSql("ERGO_32", sqlText)
                setCellContent(SuperGridControl1, x, "PatientName", pName)
            Catch ex As Exception
                logfile.log(Me.ToString, ex.ToString)
            End Try

            sqlText = "SELECT Vorname FROM Patienten WHERE Satz_Nr = " & patientID
            Try
                pVorname = sql.SQL.runSelectAtomicSql("ERGO_32", sqlText)
                setCellContent(SuperGridControl1, x, "PatientVorname", pVorname)
            Catch ex As Exception
                logfile.log(Me.ToString, ex.ToString)
            End Try

            sqlText = "SELECT geboren FROM Patienten WHERE Satz_Nr = " & patientID
            Try
                pGeburtsd = sql.SQL.runSelectAtomicSql("ERGO_32", sqlText)
                ' Keeps the first ten characters of the returned text. A shorter or missing value
                ' makes Substring throw, and the catch below logs it.
                setCellContent(SuperGridControl1, x, "GebDatum", pGeburtsd.Substring(0, 10))
            Catch ex As Exception
                logfile.log(Me.ToString, ex.ToString)
            End Try

            ' The prescription IDX, not the patient number, is the key used for appointments,
            ' invoices and co-payment.
            patientIDINT = getCellContent(SuperGridControl1, x, "IDX")
            Dim terminListe As String(,) = sql.SQL.LoadTermineFuerPrimaeresHM(patientIDINT)
            ' Column 0 of the appointment list holds appointment date strings for checkTermine.
            ' Column 1 holds status codes, which checkVersaumt counts.
            terminDaten = sql.ArraySort.CopyArrayCollumnToArray(terminListe, 0)


            wahrgenommen = sql.ArraySort.CopyArrayCollumnToArray(terminListe, 1)
            recordsaftafilter = wahrgenommen.Length
            versaeumt = 0

            ' The progress percentage comes back through the ByRef terminWerte. The function's
            ' return value is not used.
            checkTermine(terminDaten, terminWerte)
            setCellContent(SuperGridControl1, x, "termine", terminWerte)

            ' Gets the number of entries coded "1" (missed). The ByRef argument receives the
            ' number of entries coded "2".
            versaeumtTage = checkVersaumt(wahrgenommen, versaeumt)
            verbleibendeRGanzahl = versaeumtTage.ToString & " Termine"

            setCellContent(SuperGridControl1, x, "versaeumt", verbleibendeRGanzahl)

            ' The Tag keeps the bare integer so ausfallrechngClick_Handler can read it without
            ' parsing the display text, e.g. 3 becomes "3 Termine" in the cell but 3 in the Tag.
            setCellTag(SuperGridControl1, x, "versaeumt", CObj(versaeumtTage))

            ' Colour rule for the missed count: green when nothing was missed, orange when missed
            ' appointments already have a failure invoice, red when they have none.
            If versaeumtTage > 0 Then

                ' checkPresent returns how many invoices of the named type exist for this
                ' prescription. The count is shown as, for example, "1 vorhanden".
                Dim existierendeAusfallRechng As Integer = sql.ausfallRechng.checkPresent(patientIDINT, "Ausfallrechnung")
                setCellContent(SuperGridControl1, x, "Ausfallrechng", existierendeAusfallRechng.ToString + " vorhanden")

                If existierendeAusfallRechng > 0 Then
                    RgIDX = sql.ausfallRechng.getRgNummer(patientIDINT, "Ausfallrechnung")

                    setCellContent(SuperGridControl1, x, "AusfallRgNummer", RgIDX.ToString)

                    setCellForeColor(SuperGridControl1, x, "AusfallRgNummer", Color.Green)
                    setCellForeColor(SuperGridControl1, x, "versaeumt", Color.Orange)
                Else
                    setCellForeColor(SuperGridControl1, x, "versaeumt", Color.Red)
                    setCellContent(SuperGridControl1, x, "AusfallRgNummer", "---")
                End If
            Else
                setCellForeColor(SuperGridControl1, x, "versaeumt", Color.Green)

            End If

            ' Maps the HMVTyp code to a row colour and a Typ label. For example, "18" gives a
            ' greenish row labelled "HMV 18 (Ergo)". Codes not listed here leave both the colour
            ' and the label unchanged.
            status = getCellContent(SuperGridControl1, x, "HMVTyp")

            If status = "13" Then
                setRowColor(SuperGridControl1, x, Color.FromArgb(185, 229, 251))
                setCellContent(SuperGridControl1, x, "Typ", "HMV 13 (Physio)")
            End If

            If status = "14" Then
                setRowColor(SuperGridControl1, x, Color.FromArgb(185, 229, 251))
                setCellContent(SuperGridControl1, x, "Typ", "HMV 14 (Logo)")
            End If

            If status = "18" Then
                setRowColor(SuperGridControl1, x, Color.FromArgb(197, 225, 200))
                setCellContent(SuperGridControl1, x, "Typ", "HMV 18 (Ergo)")
            End If

            If status = "3" Then
                setRowColor(SuperGridControl1, x, Color.FromArgb(238, 247, 242))
                setCellContent(SuperGridControl1, x, "Typ", "Privatrezept")
            End If


            If status = "4" Then
                setRowColor(SuperGridControl1, x, Color.Bisque)
                setCellContent(SuperGridControl1, x, "Typ", "Barverkauf")
            End If

            If status = "20" Then
                setRowColor(SuperGridControl1, x, Color.Bisque)
                setCellContent(SuperGridControl1, x, "Typ", "BVG")
            End If

            ' A missing or non-numeric owner cell comes out as 0 and is shown as "Eigentümer nicht
            ' zugeordnet". So does an owner number for which LoadNameForUser returns Nothing.
            Eigentuemer = saveCastToInteger(CStr(getCellContent(SuperGridControl1, x, "Eigentuemer")))


            If Eigentuemer <> 0 Then
                Dim eigName As String = sql.user.LoadNameForUser(Eigentuemer)

                If eigName IsNot Nothing Then
                    setCellContent(SuperGridControl1, x, "EigentuemerName", eigName)
                Else
                    setCellContent(SuperGridControl1, x, "EigentuemerName", "Eigentümer nicht zugeordnet")
                End If

            Else
                setCellContent(SuperGridControl1, x, "EigentuemerName", "Eigentümer nicht zugeordnet")
            End If

            ' Appends the patient number to the statement that ends with "Satz_Nr =". A Nothing
            ' result is shown as "Therapeut nicht zugeordnet".
            therapeutName = sql.SQL.runSelectAtomicSql("Minezo", sqlTherapeutName + patientID)
            If therapeutName IsNot Nothing Then
                setCellContent(SuperGridControl1, x, "TherapeutName", therapeutName)
            Else
                setCellContent(SuperGridControl1, x, "TherapeutName", "Therapeut nicht zugeordnet")
            End If

            Dim pid As Integer = saveCastToInteger(patientID)

            ' Types "3" (Privatrezept) and "4" (Barverkauf) get no co-payment. They get "---" and
            ' a Tag of zero, so zuzahlrechngClick_Handler will refuse to open the invoice dialog
            ' for them.
            If status = "3" Or status = "4" Then
                setCellContent(SuperGridControl1, x, "Zuzahlung", "---")
                setCellTag(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(0))
            Else
                ' The colour of the patient's name shows the co-payment status returned for this
                ' prescription: green when true, red when false.
                If sql.verordnung.LoadZuzahlstatusVerordnungFromID(patientIDINT) Then
                    setCellForeColor(SuperGridControl1, x, "PatientName", Color.Green)
                    setCellForeColor(SuperGridControl1, x, "PatientVorname", Color.Green)
                Else
                    setCellForeColor(SuperGridControl1, x, "PatientName", Color.Red)
                    setCellForeColor(SuperGridControl1, x, "PatientVorname", Color.Red)
                End If
                ' Both branches fill bz through calcZuzahlungVerordnung and store the formatted
                ' amount in the cell text and its Tag. With ZuzahlTermingenau set, the Boolean
                ' result colours the cell white or orange. Otherwise the result is ignored, and an
                ' existing Zuzahlungsrechnung is looked up instead.
                If My.Settings.ZuzahlTermingenau Then

                    Dim zuzahlErmittelt = sql.zuzahlung.calcZuzahlungVerordnung(pid, patientIDINT, bz)
                    If zuzahlErmittelt Then
                        setCellContent(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(bz))
                        setCellTag(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(bz))
                        setCellColor(SuperGridControl1, x, "Zuzahlung", Color.White)
                        ' A successful calculation removes the PatientAbrechenbarUeberschritten
                        ' notice from StaticText.
                        StaticText.RemoveHinweisText(StaticText.enumHinweise.PatientAbrechenbarUeberschritten)
                    Else
                        setCellContent(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(bz))
                        setCellTag(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(bz))
                        setCellColor(SuperGridControl1, x, "Zuzahlung", Color.Orange)
                    End If
                Else

                    Dim zuzahlErmittelt = sql.zuzahlung.calcZuzahlungVerordnung(pid, patientIDINT, bz)
                    setCellContent(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(bz))
                    setCellTag(SuperGridControl1, x, "Zuzahlung", ReformatDoubleDE(bz))
                    ' Shows the number of an existing co-payment invoice in green, or "---" in red
                    ' when there is none.
                    If sql.ausfallRechng.checkPresent(patientIDINT, "Zuzahlungsrechnung") > 0 Then

                        RgIDX = sql.ausfallRechng.getRgNummer(patientIDINT, "Zuzahlungsrechnung")

                        setCellContent(SuperGridControl1, x, "ZuzahlRgNummer", RgIDX.ToString)
                        setCellForeColor(SuperGridControl1, x, "ZuzahlRgNummer", Color.Green)

                    Else
                        setCellContent(SuperGridControl1, x, "ZuzahlRgNummer", "---")
                        setCellForeColor(SuperGridControl1, x, "ZuzahlRgNummer", Color.Red)
                    End If
                End If

            End If
        Else
            ' Reported to SuperGridControl1_DataBindingComplete, which collects the results of all
            ' rows.
            NotCorrupt = False
        End If

        Return (NotCorrupt)
    End Function

    ''' <summary>
    ''' Builds an OR chain from the non-empty lines of TextBoxX1. Example: lines "12", "", "57" give
    ''' "IDX = 12 Or IDX = 57 Or IDX = 0". The final "IDX = 0" closes the trailing " Or ". Lines are
    ''' inserted exactly as typed, so text that is not a number makes an expression the
    ''' BindingSource cannot parse.
    ''' </summary>
    Private Sub genFilter()
        Dim lineCount As Integer

        Dim FilterLines = TextBoxX1.Lines
        filter = ""

        For lineCount = 0 To FilterLines.Length - 1
            If (FilterLines(lineCount) <> "") Then
                filter = filter + "IDX = " + FilterLines(lineCount) + " Or "
            End If

        Next

        filter = filter + "IDX = 0"


    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so half-typed input will often give an invalid expression. The
    ''' exception from the Filter setter is dropped so typing is not interrupted.
    ''' </summary>
    Private Sub filtern()
        Try
            Behandlungen_ERGO_64BindingSource.Filter = filter
        Catch ex As Exception
        End Try


    End Sub


    ''' <summary>
    ''' Removes the BindingSource filter but leaves the filter field as it is. The next text change
    ''' or filter click applies it again.
    ''' </summary>
    Private Sub allesAnzeigen()
        Behandlungen_ERGO_64BindingSource.RemoveFilter()

    End Sub

    ''' <summary>
    ''' überprüft, wieviel Termine versäumt wurden
    ''' </summary>
    Private Function checkVersaumt(terminArray As String(), ByRef wahrgenommen As Integer) As Integer
        Dim counter As Integer = 0
        Dim versaeumt As Integer = 0

        ' The ByRef counter is reset here, so the caller's previous value never leaks into the
        ' result.
        wahrgenommen = 0

        For counter = 0 To terminArray.Length - 1
            If terminArray(counter) = "1" Then
                versaeumt += 1
            End If
            If terminArray(counter) = "2" Then
                wahrgenommen += 1
            End If
        Next

        Return versaeumt
    End Function


    ''' <summary>
    ''' 100% = alle Termine sind in der Vergangenheit
    ''' 0% = ohne Termine oder alle sind in der Zukunft
    ''' </summary>
    Private Function checkTermine(terminArray As String(), ByRef pValue As Integer) As Integer
        Dim counter As Integer
        Dim nixTermin As Integer = 0
        Dim DTjetzt = Now
        Dim Wert As Integer
        For counter = 0 To terminArray.Length - 1

            ' Entries that are Nothing, empty, or dated after the current moment all count as not
            ' yet held.
            If terminArray(counter) Is Nothing Then
                nixTermin = nixTermin + 1
            ElseIf terminArray(counter) = "" Then
                nixTermin = nixTermin + 1
            Else
                ' CDate parses with the current culture. A string it cannot parse throws, and
                ' nothing in this function catches it.
                If CDate(terminArray(counter)) > DTjetzt Then
                    nixTermin = nixTermin + 1
                End If
            End If
        Next

        If terminArray.Length = 0 Then
            pValue = 0
            checkTermine = Wert
        ElseIf nixTermin = 0 Then
            pValue = 100
            checkTermine = Wert
        Else
            ' Example: 4 appointments with 1 in the future gives 100 - 25 = 75. With 3
            ' appointments and 1 open, 100 - 33.33 gives 66.67, and assigning it to the Integer
            ' rounds it to 67.
            pValue = 100 - (100 / terminArray.Length * nixTermin)
            checkTermine = Wert
        End If

    End Function

    ''' <summary>
    ''' Order matters: Validate commits the focused control's pending edit, EndEdit pushes the
    ''' current row into the DataSet, and only then does UpdateAll write the changes to the
    ''' database.
    ''' </summary>
    Private Sub Behandlungen_ERGO_64BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.Behandlungen_ERGO_64BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Behandlung64DataSet1)
    End Sub


    Private Sub ToolStripButtonBeenden_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBeenden.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Same save sequence as above. The status bar returns to green only after UpdateAll has
    ''' finished without throwing.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.Validate()
        Me.Behandlungen_ERGO_64BindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Behandlung64DataSet1)
        clearDataChangeStatus()
    End Sub

    Private Sub ToolStripButtonAllesAnzeigen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonAllesAnzeigen.Click
        allesAnzeigen()
    End Sub

    Private Sub ToolStripButtonFiltern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonFiltern.Click

        genFilter()
        filtern()
    End Sub

    ''' <summary>
    ''' Clearing a non-empty text box raises TextChanged, which rebuilds and applies the filter from
    ''' the now empty text.
    ''' </summary>
    Private Sub ToolStriButtonFilterReset_Click(sender As Object, e As EventArgs) Handles ToolStriButtonFilterReset.Click
        filter = "IDX = 0 "
        TextBoxX1.Clear()
    End Sub

    ''' <summary>
    ''' Filters live: each edit rebuilds the expression and applies it right away.
    ''' </summary>
    Private Sub TextBoxX1_TextChanged(sender As Object, e As EventArgs) Handles TextBoxX1.TextChanged
        genFilter()
        filtern()
    End Sub

    ''' <summary>
    ''' Calls loadPatientenDetailsSG for every grid row. The call stands before the
    ''' non-short-circuit And, so rows after a corrupt one are still processed. If any row reports
    ''' False, the user is warned and the form closes.
    ''' </summary>
    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete

        Dim recCounter As Integer
        Dim NotCorrupt As Boolean = True
        For recCounter = 0 To SuperGridControl1.PrimaryGrid.Rows.Count - 1
            NotCorrupt = loadPatientenDetailsSG(recCounter) And NotCorrupt
        Next
        If Not NotCorrupt Then
            Jalnevan.UserMessage("Achtung, mindestens ein fehlerhafter Datensatz gefunden" + vbCrLf + "Bitte führen Sie eine Integritätsprüfung der Datenbank durch!", "Datenbankfehler")
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Opens the failure-invoice dialog for the active row, passing the missed count stored in the
    ''' versaeumt Tag. If IDX cannot be read, UID becomes 0. The row is recomputed afterwards even
    ''' when no dialog was shown, so a new invoice number appears at once.
    ''' </summary>
    Private Sub ausfallrechngClick_Handler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim activerow As Integer = getActiveRowIdx(SuperGridControl1)

        Dim versaeumtTage As Integer = saveCastToInteger(getCellTag(SuperGridControl1, activerow, "versaeumt"))

        Dim UID As Integer

        Try
            UID = getCellContent(SuperGridControl1, activerow, "IDX")

        Catch ex As Exception
            UID = 0
        End Try

        If versaeumtTage > 0 Then

            Dim aufAusfRechng As Form = New FormAusfallRechngEinzel(UID, versaeumtTage, FormAusfallRechngEinzel.eRgTyp.Ausfallrechnung, 0)
            aufAusfRechng.Text = "Ausfallrechnung erzeugen"
            aufAusfRechng.ShowDialog()
            aufAusfRechng.Dispose()
        Else
            Jalnevan.UserMessage("Für diese Verordnung sind keine Termine als 'versäumt' gekennzeichnet", "Hinweis")
        End If

        loadPatientenDetailsSG(activerow)
    End Sub

    ''' <summary>
    ''' Opens the co-payment invoice dialog with a count of 1 and the remaining amount parsed back
    ''' from the Zuzahlung Tag. A Tag of zero, as set for types 3 and 4, only shows a notice. The
    ''' row is recomputed afterwards.
    ''' </summary>
    Private Sub zuzahlrechngClick_Handler(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim activerow As Integer = getActiveRowIdx(SuperGridControl1)

        Dim verbleibendeZuzahlung As Double = saveCastToDouble(getCellTag(SuperGridControl1, activerow, "Zuzahlung"))
        Dim UID As Integer

        Try
            UID = getCellContent(SuperGridControl1, activerow, "IDX")

        Catch ex As Exception
            UID = 0
        End Try

        If verbleibendeZuzahlung > 0 Then
            Dim zuzahlRechng As Form = New FormAusfallRechngEinzel(UID, 1, FormAusfallRechngEinzel.eRgTyp.Zuzahlungsrechnung, verbleibendeZuzahlung)
            zuzahlRechng.Text = "Zuzahlungsrechnung erzeugen"
            zuzahlRechng.ShowDialog()
            zuzahlRechng.Dispose()
        Else
            Jalnevan.UserMessage("Für diese Verordnung ist keine Zuzahlung vorgesehen", "Hinweis")
        End If

        Me.loadPatientenDetailsSG(activerow)
    End Sub

    ''' <summary>
    ''' Detaches the column button handlers added in Load and stores the current grid grouping,
    ''' which LoadTableGrouping restores on the next first Load.
    ''' </summary>
    Private Sub FormRezeptListe_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        RemoveHandler DirectCast(SuperGridControl1.PrimaryGrid.Columns.Item("Ausfallrechng").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf ausfallrechngClick_Handler
        RemoveHandler DirectCast(SuperGridControl1.PrimaryGrid.Columns.Item("Zuzahlung").EditControl, DevComponents.DotNetBar.SuperGrid.GridButtonXEditControl).MouseClick, AddressOf zuzahlrechngClick_Handler
        SaveTableGrouping(SuperGridControl1, My.Settings.GroupingRezeptListe)
    End Sub


    Dim txtNoChanges As String = "Es sind keine Änderungen an Datensätzen vorhanden."
    Dim txtChangesMade As String = "Es sind ungespeicherte Änderungen an Datensätzen vorhanden"

    ''' <summary>
    ''' Coral bar and warning text. Only SuperGridControl1_CellClick calls this, for the checkbox
    ''' columns listed there.
    ''' </summary>
    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub
    ''' <summary>
    ''' Also marks all grid rows clean through setRowsClean, so this has to run after a save as well
    ''' as on load.
    ''' </summary>
    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        setRowsClean(SuperGridControl1)

    End Sub
    ''' <summary>
    ''' prüfen, ob Daten im Datensatz geändert wurden
    ''' Solche Checkboxen, welche Änderungen
    ''' an Datenbankinhalten hervorrufen, sind die 26, die 27 und die 42
    ''' wenn diese angeklickt werden, dann Statusanzeige
    ''' anpassen
    ''' </summary>
    Private Sub SuperGridControl1_CellClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellClickEventArgs) Handles SuperGridControl1.CellClick

        If e.GridCell.ColumnIndex = 26 Then
            showDataChangeStatus()
        End If
        If e.GridCell.ColumnIndex = 27 Then
            showDataChangeStatus()
        End If

        ' Column 42 also updates the Rezeptstatus bit of the status string in column 41. The text
        ' is read, passed to HMVStatus.setBit with 1 or 0 according to the checkbox in column 42,
        ' and written back into column 41 so it reaches the bound row.
        If e.GridCell.ColumnIndex = 42 Then
            showDataChangeStatus()
            Dim Status As String = ""
            Dim row As Integer = getActiveRowIdx(SuperGridControl1)
            Dim istTrue As Boolean = getCellContent(SuperGridControl1, row, 42)

            Status = getCellContent(SuperGridControl1, row, 41)

            If istTrue Then
                HMVStatus.setBit(HMVStatus.eStatusBit.Rezeptstatus, 1, Status)
            Else

                HMVStatus.setBit(HMVStatus.eStatusBit.Rezeptstatus, 0, Status)
            End If
            setCellContent(SuperGridControl1, row, 41, Status)

        End If

    End Sub

    ''' <summary>
    ''' Progress editor for the Termine column. A value of 100 shows "Behandlung abgeschlossen" in
    ''' the normal colour. Any other value shows "Behandlung in Gang" in the error colour. Values
    ''' below 10 then override that with the paused colour and "Behandlung noch nicht begonnen",
    ''' e.g. 75 is in progress and 5 is not started.
    ''' </summary>
    Private Class MyGridProgressBarXEditControl
        Inherits DevComponents.DotNetBar.SuperGrid.GridProgressBarXEditControl

        Sub New()
            MyBase.New()
            ' Makes the bar draw its Text property, which InitializeContext replaces with a status
            ' phrase.
            MyBase.TextVisible() = True
        End Sub

        Public Overrides Sub InitializeContext(ByVal cell As DevComponents.DotNetBar.SuperGrid.GridCell, ByVal style As DevComponents.DotNetBar.SuperGrid.Style.CellVisualStyle)
            MyBase.InitializeContext(cell, style)
            Me.Text() = Me.Value.ToString
            Select Case Me.Value
                Case 100
                    ColorTable() = DevComponents.DotNetBar.eProgressBarItemColor.Normal
                    cell.InfoText = "Behandlung abgeschlossen"
                    Me.Text() = "Behandlung abgeschlossen"
                Case Else
                    ColorTable() = DevComponents.DotNetBar.eProgressBarItemColor.Error
                    Me.Text() = "Behandlung in Gang"
            End Select


            If MyBase.Value < 10 Then
                ColorTable() = DevComponents.DotNetBar.eProgressBarItemColor.Paused
                Me.Text() = "Behandlung noch nicht begonnen"

            End If

        End Sub

    End Class
    ''' <summary>
    ''' Checkbox editor for the archivieren column. A true cell value shows "archiviert" on green;
    ''' anything else shows "aktiv" in red on coral.
    ''' </summary>
    Private Class MyGridCheckBoxControlArchivieren
        Inherits DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl

        Sub New()
            MyBase.New()
            MyBase.TextVisible() = True
        End Sub

        Public Overrides Sub InitializeContext(ByVal cell As DevComponents.DotNetBar.SuperGrid.GridCell, ByVal style As DevComponents.DotNetBar.SuperGrid.Style.CellVisualStyle)
            MyBase.InitializeContext(cell, style)

            If cell.Value = True Then

                Me.Text = "archiviert"
                cell.CellStyles.Default.TextColor = Color.Green
                cell.CellStyles.Default.Background.Color1 = Color.Green
                cell.CellStyles.Default.Background.Color2 = Color.Green

            Else

                Me.Text = "aktiv"
                cell.CellStyles.Default.TextColor = Color.Red
                cell.CellStyles.Default.Background.Color1 = Color.Coral
                cell.CellStyles.Default.Background.Color2 = Color.Coral

            End If
        End Sub

    End Class

    ''' <summary>
    ''' Checkbox editor for the freigegeben column. A true value shows "freigegeben" on green;
    ''' otherwise it shows "wartend" in red on coral.
    ''' </summary>
    Private Class MyGridCheckBoxControlFreigegeben
        Inherits DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl

        Sub New()
            MyBase.New()
            MyBase.TextVisible() = True
        End Sub

        Public Overrides Sub InitializeContext(ByVal cell As DevComponents.DotNetBar.SuperGrid.GridCell, ByVal style As DevComponents.DotNetBar.SuperGrid.Style.CellVisualStyle)
            MyBase.InitializeContext(cell, style)

            If cell.Value = True Then

                Me.Text = "freigegeben"
                cell.CellStyles.Default.TextColor = Color.Green
                cell.CellStyles.Default.Background.Color1 = Color.Green
                cell.CellStyles.Default.Background.Color2 = Color.Green

            Else

                Me.Text = "wartend"
                cell.CellStyles.Default.TextColor = Color.Red
                cell.CellStyles.Default.Background.Color1 = Color.Coral
                cell.CellStyles.Default.Background.Color2 = Color.Coral

            End If
        End Sub

    End Class

    ''' <summary>
    ''' Checkbox editor for the abgerechnet column. A true value shows "abgerechnet" on green;
    ''' otherwise it shows "nicht abgerechnet" in red on coral.
    ''' </summary>
    Private Class MyGridCheckBoxControlAbgerechnet
        Inherits DevComponents.DotNetBar.SuperGrid.GridCheckBoxXEditControl

        Sub New()
            MyBase.New()
            MyBase.TextVisible() = True
        End Sub

        Public Overrides Sub InitializeContext(ByVal cell As DevComponents.DotNetBar.SuperGrid.GridCell, ByVal style As DevComponents.DotNetBar.SuperGrid.Style.CellVisualStyle)
            MyBase.InitializeContext(cell, style)

            If cell.Value = True Then

                Me.Text = "abgerechnet"
                cell.CellStyles.Default.TextColor = Color.Green
                cell.CellStyles.Default.Background.Color1 = Color.Green
                cell.CellStyles.Default.Background.Color2 = Color.Green

            Else

                Me.Text = "nicht abgerechnet"
                cell.CellStyles.Default.TextColor = Color.Red
                cell.CellStyles.Default.Background.Color1 = Color.Coral
                cell.CellStyles.Default.Background.Color2 = Color.Coral
            End If
        End Sub
    End Class

End Class
