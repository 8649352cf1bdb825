' Handles the patient form's actions: reading a card through egkDialog.FormEGK, importing patients
' from a 37-column CSV list, running three data checks, and opening the related record,
' prescription, export and cost-bearer dialogs. Card data is kept in the class-level eGK object.
' From there it is either inserted as a new patient with PatientenTableAdapter.Insert or compared
' field by field with the bound controls of the patient the form shows. Inserts go straight to the
' database through the table adapter, so ERGO32_2014DataSet.Patienten is refilled afterwards
' before PatientenBindingSource is repositioned. The edit-tracking handlers all call
' showDataChangeStatus and then setRowDirty, colouring the status strip and marking the active
' SuperGrid row; clearDataChangeStatus undoes both.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Text
Imports DevComponents.DotNetBar.Validator
Imports DevComponents.Editors.DateTimeAdv
Imports egkDialog.FormEGK

Partial Public Class FormPatienten
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements ALGEForm

    ''' <summary>
    ''' Runs a whole card read: shows the reader dialog, then shows raw data for a "KVK" card,
    ''' rejects an "Other" card, creates a missing patient from the card fields, or compares the
    ''' card with the displayed patient. The card is stored in the class-level eGK, so it stays
    ''' available after this method returns.
    ''' </summary>
    Public Sub ReadEGK()
        ' Stays True while every compared card field equals the form's value; any mismatch sets it
        ' to False, and only then is the inconsistency dialog shown.
        Dim EGKFehler As Boolean = True

        Dim myres As Object

        ' The Using block disposes the reader dialog on every exit, including the Exit Sub paths
        ' below.
        Using eGKForm As New egkDialog.FormEGK

        ' Sends the dialog's log messages to main.logMain while the card is read.
        AddHandler eGKForm.logEvent, AddressOf main.logMain

        eGKForm.ShowDialog()
        ' When ReaderResult is False, nothing below runs and no data changes.
        If eGKForm.ReaderResult Then
            eGK = eGKForm.getEGK()

            ' For a "KVK" card only the raw kvkData text is shown, with no lookup or insert. The
            ' viewer is disposed by hand because it is not in a Using block.
            If eGK.cardType = "KVK" Then
                Dim FormKVKDaten As New egkDialog.FormKVKDaten
                FormKVKDaten.RichTextBox2.AppendText(eGK.kvkData)
                FormKVKDaten.ShowDialog()
                FormKVKDaten.Dispose()
                Exit Sub
            End If

            If eGK.cardType = "Other" Then
                UserMessage("Die Karte ist beschädigt, oder es handelt sich nicht um eine Krankenversichertenkarte", "Kartenfehler")
                Exit Sub
            End If

            'Patient anlegen oder editieren

            Dim queryString As String = "SELECT Nachname FROM Patienten WHERE Mitgliedsnr = '" & Replace(eGK.Versichertennummer, "'", "''") & "'"
            ' The query looks up the patient by Mitgliedsnr, with single quotes doubled so a quote
            ' in the number stays inside the SQL literal. Only whether a row comes back matters,
            ' not the name returned.
            myres = sql.SQL.runSelectSql("ERGO_32", queryString)

            ' A Nothing result is handled as no patient with this number and leads to the create
            ' path; any other result leads to the comparison path.
            If myres Is Nothing Then
                ' If the user declines, nothing is inserted, but the positioning step after this
                ' If still runs.
                If UserMessageYesNo("Patient neu anlegen ?", "Patient ist nicht vorhanden") Then
                    Try
                        Dim BefreitOK As Boolean = True
                        Dim BefreitAb As Nullable(Of Date) = Nothing
                        ' The exemption flag is False when the card status is "0" or missing and
                        ' True for any other value, so "1" gives True. Or evaluates both sides; a
                        ' Nothing status compares unequal to "0" without throwing and is caught by
                        ' the Is Nothing test. BefreitAb is always left empty.
                        If eGK.Zuzahlungsstatus = "0" Or eGK.Zuzahlungsstatus Is Nothing Then
                            BefreitOK = False
                        End If

                        ' Arguments follow the adapter's column order. Street and house number are
                        ' joined with one space, the same form the comparison branch checks. The
                        ' call also passes a fixed 1, a fixed date literal, and False and 0 for
                        ' the last columns.
                        Me.PatientenTableAdapter.Insert(Nothing, eGK.Name, eGK.Vorname, eGK.Gebdatum,
                                                        eGK.Strasse & " " & eGK.HNR, eGK.PLZ, eGK.Ort,
                                                        Nothing, Nothing, eGK.Versichertenart, _
                                                        BefreitOK, _
                                                        eGK.Kostentraeger, Nothing, eGK.Versichertennummer,
                                                        1, False, Nothing, Nothing, Nothing,
                                                        Nothing, Nothing, Nothing, Nothing,
                                                        eGK.Rechtskreis, eGK.AbrechnenderKostentraeger, BefreitAb,
                                                        CDate("01.01.1970"), Nothing, Nothing, eGK.Geschlecht, Nothing,
                                                        Nothing, Nothing, Nothing, Nothing, Nothing, False, 0)

                    Catch ex As Exception
                        ' An insert failure is logged and reported, and the method stops before
                        ' refilling or positioning.
                        logfile.log(Me.ToString, ex.ToString)
                        UserMessage("Der Patient konnte nicht angelegt werden.", "Fehler beim Anlegen")
                        Exit Sub
                    End Try
                    Try
                        ' Reloads the bound table so the new row is there for the Find below; a
                        ' failure is only logged.
                        Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)
                    Catch ex As Exception
                        logfile.log(Me.ToString, ex.ToString)
                    End Try

                    'Kostentraegerdatum pruefen
                    queryString = "SELECT Kassennr FROM Krankenkassen WHERE Kassennr = '" & Replace(eGK.AbrechnenderKostentraeger, "'", "''") & "'"
                    ' Checks whether the card's AbrechnenderKostentraeger exists in Krankenkassen.
                    ' The result of runSelectAtomicSql is compared with a single space.
                    myres = sql.SQL.runSelectAtomicSql("ERGO_32", queryString)
                    ' A single-space result leads to the offer to search the KoDat file for that
                    ' IK.
                    If myres = " " Then
                        If UserMessageYesNo("Kostenträger in der Kostenträgerdatei suchen ?", "Abrechnender Kostenträger ist nicht vorhanden") Then
                            ' The KoDat dialog is preset with the file from settings, the card's
                            ' IK, the KV_Bezirk and Bundesland settings and the current user's
                            ' LEGruppe. Nothing is read back from it here.
                            Dim KoDatForm As New KoDat.FormMain
                            KoDatForm.SetKoDat(My.Settings.KoDatXMLFile)
                            KoDatForm.SetStartIK(eGK.AbrechnenderKostentraeger)
                            KoDatForm.setStartKVBezirk(My.Settings.KV_Bezirk)
                            KoDatForm.setStartBundesland(My.Settings.Bundesland)
                            KoDatForm.setStartLEGruppe(currentUser.LEGruppe)
                            KoDatForm.ShowDialog()
                            KoDatForm.Dispose()
                        End If

                    End If
                End If
                ' Runs in both the created and the declined case. Find returns -1 when no row
                ' matches, and any exception while positioning is only logged.
                Try
                    Dim index As Integer = PatientenBindingSource.Find("Mitgliedsnr", eGK.Versichertennummer)
                    PatientenBindingSource.Position = index
                Catch ex As Exception
                    logfile.log(Me.ToString, ex.ToString)
                End Try
            Else

                'Suche ob der Patient schon da ist, wenn ja verglichen

                Dim index As Integer = PatientenBindingSource.Find("Mitgliedsnr", eGK.Versichertennummer)
                ' Moves the form to the stored patient so the bound controls hold the values
                ' compared below.
                PatientenBindingSource.Position = index


                ' Each check can only clear EGKFehler, never set it back to True, so the order of
                ' the checks does not matter.
                If eGK.Name <> NachnameTextBoxX.Text Then EGKFehler = False
                If eGK.Vorname <> VornameTextBoxX.Text Then EGKFehler = False
                ' The displayed birth date text is converted with CDate, using the current
                ' culture, before it is compared with the card date.
                If eGK.Gebdatum <> CDate(GeborenDateTimeInput.Text) Then EGKFehler = False
                If eGK.Ort <> OrtTextBoxX.Text Then EGKFehler = False
                ' Gender is compared case-insensitively only for M and W. Card "m" with form "M"
                ' matches, while card "W" with form "m" clears the flag. Any other card value is
                ' not compared.
                If (eGK.Geschlecht = "M" Or eGK.Geschlecht = "m") AndAlso (GeschlechtComboBoxEx.Text <> "M" And GeschlechtComboBoxEx.Text <> "m") Then EGKFehler = False
                If (eGK.Geschlecht = "W" Or eGK.Geschlecht = "w") AndAlso (GeschlechtComboBoxEx.Text <> "W" And GeschlechtComboBoxEx.Text <> "w") Then EGKFehler = False

                'Mitgliedsnr
                If eGK.Versichertennummer <> MitgliedsnrTextBoxX.Text Then EGKFehler = False

                'PLZ
                If eGK.PLZ <> PLZTextBoxX.Text Then EGKFehler = False

                'Ort
                If eGK.Ort <> OrtTextBoxX.Text Then EGKFehler = False

                'Strasse
                If eGK.Strasse & " " & eGK.HNR <> StrasseTextBoxX.Text Then EGKFehler = False


                'Kassenname
                If eGK.Kostentraeger <> KasseTextBoxX.Text Then EGKFehler = False
                'Abrechnender Kostenträger
                If eGK.AbrechnenderKostentraeger <> IKKostentrTextBoxX.Text Then EGKFehler = False
                'Versichertenstatus
                If eGK.Versichertenart <> ComboBoxExStatus.SelectedValue Then EGKFehler = False

                ' Rechtskreis, like Versichertenart above, is compared with the combo box's
                ' SelectedValue, not its displayed text.
                If eGK.Rechtskreis <> ComboBoxExRechtskreis.SelectedValue Then EGKFehler = False

                ' A mismatch only opens FormEGKInkonsistent modally; the stored record is not
                ' changed here.
                If Not EGKFehler Then
                    FormEGKInkonsistent.ShowDialog()
                End If
            End If
        End If
        End Using

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        'remove temporary files created by read from eGK card
        Try
            ' All four deletions share one Try. If one throws, for example because its file is
            ' missing, the deletions after it are skipped. The exception is swallowed and ReadEGK
            ' runs either way.
            My.Computer.FileSystem.DeleteFile(APPDATA_PATH & "\EF_PD.xml")
            My.Computer.FileSystem.DeleteFile(APPDATA_PATH & "\EF_VD.xml")
            My.Computer.FileSystem.DeleteFile(APPDATA_PATH & "\EF_GVD.xml")
            My.Computer.FileSystem.DeleteFile(APPDATA_PATH & "\vcard.txt")
        Catch ex As Exception
        End Try

        ReadEGK()
    End Sub

    ''' <summary>
    ''' Imports patients from a comma-separated file with one patient per line, inserting each line
    ''' directly into the database. Lines that fail to convert or insert are counted and reported at
    ''' the end instead of stopping the import.
    ''' </summary>
    Private Sub ToolStripButtonListeImport_Click(sender As Object, e As EventArgs) Handles ToolStripButtonListeImport.Click
        Dim OpenFileDialogImport As New OpenFileDialog

        OpenFileDialogImport.Title = "Importdatei auswählen"
        OpenFileDialogImport.InitialDirectory = "C:\"
        OpenFileDialogImport.Filter = "Listendatei (*csv) |*.csv"
        OpenFileDialogImport.FilterIndex = 1
        OpenFileDialogImport.RestoreDirectory = True

        If OpenFileDialogImport.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim FileName As String = OpenFileDialogImport.FileName
            If IO.File.Exists(FileName) Then
                Dim words() As String
                Dim datensatz As IO.StreamReader
                Try
                    ' Encoding.Default reads the file in the system ANSI code page. If the file
                    ' cannot be opened, the import ends before any line is read.
                    datensatz = New IO.StreamReader(FileName, System.Text.Encoding.Default)
                Catch ex As Exception
                    UserMessage("Die Datei konnte nicht geöffnet werden. Möglicherweise wird sie von einem anderen Programm benutzt!", "Dateifehler")
                    Exit Sub
                End Try

                Dim fehlerAnzahl As Integer = 0
                While datensatz.Peek <> -1
                    ' Lines are split on every comma with no quote handling, so a value that
                    ' contains a comma shifts the column count.
                    words = datensatz.ReadLine.Split(CChar(","))
                    ' A line with any field count other than 37 aborts the whole import. Lines
                    ' already inserted stay in the database, and on this path the table is not
                    ' refilled and no error count is shown.
                    If words.Length <> 37 Then
                        UserErr("Die importierte Tabelle muss genau 37 Spalten umfassen." & vbCrLf _
                                       & "Bitte lesen Sie im Benutzerhandbuch nach wie die zu Importierende Tabelle aufgebaut sein muss!", _
                                       "Import fehlgeschlagen")
                        datensatz.Close()
                        Exit Sub
                    End If
                    Try
                        Dim NullableDate As Nullable(Of Date) = Nothing

                        ' Field i goes to argument i, trimmed of spaces only, with these
                        ' exceptions: field 14 is replaced by 1, and fields 25 and 26 by empty
                        ' dates. Fields 3, 10, 15 and 36 pass through Convert.ToDateTime or
                        ' ToBoolean, which throw on text such as "ja" or an empty field and send
                        ' the line to the error count. The last argument is always 0.
                        Me.PatientenTableAdapter.Insert(words(0).Trim(Chr(32)), words(1).Trim(Chr(32)),
                                                            words(2).Trim(Chr(32)), Convert.ToDateTime(words(3).Trim(Chr(32))),
                                                            words(4).Trim(Chr(32)), words(5).Trim(Chr(32)),
                                                            words(6).Trim(Chr(32)), words(7).Trim(Chr(32)),
                                                            words(8).Trim(Chr(32)), words(9).Trim(Chr(32)),
                                                            Convert.ToBoolean(words(10).Trim(Chr(32))),
                                                            words(11).Trim(Chr(32)), words(12).Trim(Chr(32)),
                                                            words(13).Trim(Chr(32)), 1, Convert.ToBoolean(words(15).Trim(Chr(32))),
                                                            words(16).Trim(Chr(32)), words(17).Trim(Chr(32)), words(18).Trim(Chr(32)),
                                                            words(19).Trim(Chr(32)), words(20).Trim(Chr(32)), words(21).Trim(Chr(32)),
                                                            words(22).Trim(Chr(32)), words(23).Trim(Chr(32)), words(24).Trim(Chr(32)),
                                                            NullableDate, NullableDate, words(27).Trim(Chr(32)),
                                                            words(28).Trim(Chr(32)), words(29).Trim(Chr(32)),
                                                            words(30).Trim(Chr(32)), words(31).Trim(Chr(32)),
                                                            words(32).Trim(Chr(32)), words(33).Trim(Chr(32)),
                                                            words(34).Trim(Chr(32)), words(35).Trim(Chr(32)),
                                                            Convert.ToBoolean(words(36).Trim(Chr(32))), 0)
                    Catch ex As Exception
                        ' A failed line is logged and counted, and the loop continues with the
                        ' next line.
                        logfile.log(Me.ToString, ex.ToString)
                        fehlerAnzahl += 1
                    End Try
                End While
                Try
                    ' Refills once after the loop so all imported rows appear, then moves to the
                    ' last row; both failures are only logged.
                    Me.PatientenTableAdapter.Fill(Me.ERGO32_2014DataSet.Patienten)
                Catch ex As Exception
                    logfile.log(Me.ToString, ex.ToString)
                End Try
                Try
                    PatientenBindingSource.MoveLast()
                Catch ex As Exception
                    logfile.log(Me.ToString, ex.ToString)
                End Try
                datensatz.Close()
                ' Only a non-zero count produces a message; a fully successful import ends
                ' silently.
                If fehlerAnzahl > 0 Then
                    UserMessage(fehlerAnzahl.ToString & " Datensätze konnten nicht importiert werden.", "Import unvollständig")
                End If
            Else
                UserMessage("Die Datei konnte nicht geöffnet werden", "Dateifehler")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs three counting queries on Patienten through the "Minezo" connection. Each one writes a
    ''' red count or a green no-errors line into the main form's RichTextBoxTxt. SelectionColor is
    ''' set just before each AppendText because that colour applies to the text appended next.
    ''' </summary>
    Private Sub ToolStripButtonDatencheck_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDatencheck.Click
        Dim TestResult As Integer

        mainForm.RichTextBoxTxt.SelectionColor = Color.Black
        mainForm.RichTextBoxTxt.AppendText("Datencheck Patienten..." & vbCr)
        mainForm.RichTextBoxTxt.AppendText("prüfe Mitgliedsnummern...")

        Dim queryString As String = "SELECT [Nachname],[Vorname],[geboren]  " & _
            " FROM [ALGE].[dbo].[Patienten] WHERE Mitgliedsnr = '' "

        ' Counts rows with an empty Mitgliedsnr; getAnzahlDatensaetze turns the three-column
        ' result into a row count. A NULL Mitgliedsnr does not match = ''.
        TestResult = sql.SQL.getAnzahlDatensaetze(sql.SQL.runSelectMultiColSql("Minezo", queryString, 3))

        If TestResult > 0 Then
            mainForm.RichTextBoxTxt.SelectionColor = Color.Red
            mainForm.RichTextBoxTxt.AppendText("...es sind " & TestResult.ToString & " Datensätze ohne gültige Mitgliedsnummer vorhanden!")
        Else
            mainForm.RichTextBoxTxt.SelectionColor = Color.Green
            mainForm.RichTextBoxTxt.AppendText("...keine Fehler festgestellt")
        End If

        mainForm.RichTextBoxTxt.AppendText(vbCr)

        mainForm.RichTextBoxTxt.AppendText("prüfe Versichertenstatus...")

        ' The second check counts rows whose Status is NULL or not 1, 3 or 5, leaving out
        ' Mitgliedsnr '0' and '1'.
        queryString = "SELECT [Nachname],[Vorname],[geboren] " & _
            "FROM [ALGE].[dbo].[Patienten] WHERE (Status is null or Status NOT IN(1,3,5)) and Mitgliedsnr not in ('0', '1')"
        TestResult = sql.SQL.getAnzahlDatensaetze(sql.SQL.runSelectMultiColSql("Minezo", queryString, 3))
        If TestResult > 0 Then
            mainForm.RichTextBoxTxt.SelectionColor = Color.Red
            mainForm.RichTextBoxTxt.AppendText("...es gibt " & TestResult.ToString & " Datensätze mit fehlerhaftem Versichertenstatus!")
        Else
            mainForm.RichTextBoxTxt.SelectionColor = Color.Green
            mainForm.RichTextBoxTxt.AppendText("...keine Fehler festgestellt")
        End If
        mainForm.RichTextBoxTxt.AppendText(vbCr)

        mainForm.RichTextBoxTxt.AppendText("prüfe Versichertenstatus...")

        ' The third check, under the same heading text as the second, counts rows (again without
        ' Mitgliedsnr '0' and '1') where Kasse and IKKostentr are both NULL or empty. Having
        ' either one is enough to pass.
        queryString = "SELECT [Nachname],[Vorname],[geboren] " &
            "FROM [ALGE].[dbo].[Patienten] WHERE Mitgliedsnr not in ('0', '1') and ((Kasse is null or Kasse = '') and (IKKostentr is null or IKKostentr = '')) "
        TestResult = sql.SQL.getAnzahlDatensaetze(sql.SQL.runSelectMultiColSql("Minezo", queryString, 3))
        If TestResult > 0 Then
            mainForm.RichTextBoxTxt.SelectionColor = Color.Red
            mainForm.RichTextBoxTxt.AppendText("...es gibt " & TestResult.ToString & " Datensätze mit fehlerhafte Kassen/Kostenträgern!")
        Else
            mainForm.RichTextBoxTxt.SelectionColor = Color.Green
            mainForm.RichTextBoxTxt.AppendText("...keine Fehler festgestellt")
        End If
        mainForm.RichTextBoxTxt.AppendText(vbCr)

        mainForm.RichTextBoxTxt.SelectionColor = Color.Black
        mainForm.RichTextBoxTxt.AppendText("...Datencheck beendet" & vbCr)
        ' Scrolls so the last written line is visible.
        mainForm.RichTextBoxTxt.ScrollToCaret()
    End Sub


    Private Sub ToolStripButtonPatientenKartei_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPatientenKartei.Click
        ' A Satz_Nr of -1 or lower marks a row that has not been saved yet, so it has no record to open.
        If (Convert.ToInt32(Satz_NrTextBox.Text) <= -1) Then
            UserMessage("Für den neu angelegten Patienten existiert noch keine Patientenakte. Speichern Sie zuerst den Datensatz!", "Patientenakte nicht vorhanden")
            Exit Sub
        End If
        ' Passes the saved Satz_Nr to the default FormPKartei instance before the main form opens
        ' it as an MDI child.
        FormPKartei.Patient_IDX = Convert.ToInt32(Satz_NrTextBox.Text)
        mainForm.openMdiChildForm(FormPKartei)
    End Sub

    Private Sub ToolStripButtonVerordnungenAnzeigen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonVerordnungenAnzeigen.Click
        ' The dialog gets the current Satz_Nr and the display name "Vorname Nachname".
        Dim pName As String = VornameTextBoxX.Text & " " & NachnameTextBoxX.Text
        FormRezepteAnzeigen.SetPatientIDX(Convert.ToInt32(Satz_NrTextBox.Text), pName)
        FormRezepteAnzeigen.ShowDialog()
    End Sub

    Private Sub ToolStripButtonListeExportieren_Click(sender As Object, e As EventArgs) Handles ToolStripButtonListeExportieren.Click
        Dim formExport As New Global.import.FormExport

        ' The export dialog works on SuperGridControl1 as handed over here.
        formExport.SetGrid(SuperGridControl1)
        formExport.ShowDialog()
    End Sub
    ''' <summary>
    ''' A coral strip with txtChangesMade signals unsaved edits. clearDataChangeStatus turns the
    ''' strip green and also clears the dirty marks on the grid rows.
    ''' </summary>
    Private Sub showDataChangeStatus()
        StatusStrip1.BackColor = Color.Coral
        ToolStripStatusLabel1.Text = txtChangesMade
    End Sub

    Private Sub clearDataChangeStatus()
        StatusStrip1.BackColor = Color.Green
        ToolStripStatusLabel1.Text = txtNoChanges
        tools.SuperGrid.setRowsClean(SuperGridControl1)
    End Sub

    Private Sub SuperGridControl1_CellValueChanged(sender As Object, e As GridCellValueChangedEventArgs) Handles SuperGridControl1.CellValueChanged
        ' Every edit-tracking handler below calls the same pair: status strip set to changed, then
        ' the active grid row marked dirty.
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub AnredeTextBoxX_KeyDown(sender As Object, e As KeyEventArgs) Handles AnredeTextBoxX.KeyDown, BemerkungRichTextBoxEx.KeyDown, OrtTextBoxX.KeyDown, PLZTextBoxX.KeyDown, StrasseTextBoxX.KeyDown, VornameTextBoxX.KeyDown, NachnameTextBoxX.KeyDown, MitgliedsnrTextBoxX.KeyDown, TelefonTextBoxX.KeyDown, EMailTextBoxX.KeyDown, Telefon_2TextBoxX.KeyDown, AngehoerTextBoxX.KeyDown, EMail_2TextBoxX.KeyDown, HandyTextBoxX.KeyDown, Handy_2TextBoxX.KeyDown, Ort_2TextBoxX.KeyDown, PLZ_2TextBoxX.KeyDown, Strasse_2TextBoxX.KeyDown, Vorname_2TextBoxX.KeyDown, Nachname_2TextBoxX.KeyDown, Anrede_2TextBoxX.KeyDown, AnschreibenTextBoxX.KeyDown, Anschreiben_2TextBoxX.KeyDown, ComboBoxExTherapeut.KeyDown
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub ComboBoxEx_Enter(sender As Object, e As EventArgs) Handles ComboBoxExFrei.Enter, ComboBoxExKasse.Enter, ComboBoxExRechtskreis.Enter,
        ComboBoxExStatus.Enter, ComboBoxExTherapeut.Enter
        ' Merely entering these combo boxes counts as a change, even if the value stays the same;
        ' the date inputs below behave the same way.
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles PrivatpatientCheckBox.Click, CheckBox1.Click
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub DateTimePicker_Enter(sender As Object, e As EventArgs) Handles GeborenDateTimeInput.Enter, Befreit_abDateTimeInput.Enter
        showDataChangeStatus()
        setRowDirty()
    End Sub

    Private Sub setRowDirty()
        ' The active row is looked up at call time, so the mark goes to whichever grid row is
        ' active then.
        Dim idx As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, idx)
    End Sub


    Private Sub KasseTextBoxX_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles KasseTextBoxX.ButtonCustomClick
        ' Nothing changes unless the selection dialog reports resultValid.
        FormKasseSelectOnly.ShowDialog()

        If FormKasseSelectOnly.resultValid Then
            Dim forwardResult As FormKasseSelectOnly.sResult
            forwardResult = FormKasseSelectOnly.GetResult

            ' IKKostentr gets the cost bearer IK, while KasseTextBoxX and ComboBoxExKasse both get
            ' the Kasse IK.
            IKKostentrTextBoxX.Text = forwardResult.kotraegerIK
            KasseTextBoxX.Text = forwardResult.kasseIK
            ComboBoxExKasse.SelectedValue = forwardResult.kasseIK

            'Patientenart (Kasse / Fremdkasse automatisch setzen)

            If forwardResult.kasseIK.Substring(0, 2) = "10" Then
                ' The first two characters of kasseIK decide the patient type. Prefix "10" unticks
                ' Privatpatient and enables Mitgliedsnr; any other prefix ticks it and disables
                ' Mitgliedsnr. kasseIK needs at least two characters, or Substring throws.
                PrivatpatientCheckBox.Checked = False
                PrivatpatientCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
                MitgliedsnrTextBoxX.Enabled = True
            Else
                PrivatpatientCheckBox.Checked = True
                PrivatpatientCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
                MitgliedsnrTextBoxX.Enabled = False
            End If
            ' Called last so it runs after the checkbox and IK fields hold their new values.
            EnableDisableBefreiung()
        End If
    End Sub

    Private Sub ButtonXTherapeutDefault_Click(sender As Object, e As EventArgs) Handles ButtonXTherapeutDefault.Click
        ' Stores the chosen therapist in My.Settings and makes it the default of the Therapeut
        ' column, so rows created afterwards start with it.
        My.Settings.PatientDefaultTherapeutIfdnr = CInt(ComboBoxExTherapeut.SelectedValue)
        ERGO32_2014DataSet.Patienten.TherapeutColumn.DefaultValue = My.Settings.PatientDefaultTherapeutIfdnr
    End Sub

    ''' <summary>
    ''' True highlights the three exemption controls in green and shows the automatic copay label;
    ''' False removes the highlight and hides the label. The automatic exemption for minors turns it
    ''' on.
    ''' </summary>
    Public Sub setHighlightBefreiung(ByVal onOff As Boolean)
        If onOff Then
            HighlighterCheckBefreiung.SetHighlightColor(ComboBoxExFrei, eHighlightColor.Green)
            HighlighterCheckBefreiung.SetHighlightColor(ComboBoxExStatus, eHighlightColor.Green)
            HighlighterCheckBefreiung.SetHighlightColor(Befreit_abDateTimeInput, eHighlightColor.Green)
            ToolStripStatusLabelZuzahlungAutomatisch.Visible = True
        Else
            HighlighterCheckBefreiung.SetHighlightColor(ComboBoxExFrei, eHighlightColor.None)
            HighlighterCheckBefreiung.SetHighlightColor(ComboBoxExStatus, eHighlightColor.None)
            HighlighterCheckBefreiung.SetHighlightColor(Befreit_abDateTimeInput, eHighlightColor.None)
            ToolStripStatusLabelZuzahlungAutomatisch.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Counts as adult once the date 18 years after birth is today or earlier: someone whose 18th
    ''' birthday is today is adult, and someone whose 18th birthday is tomorrow is not. Only the
    ''' date part of today is used.
    ''' </summary>
    Public Function istVolljaehrig(gebdatum As Date) As Boolean
        Dim volljaehrig As Date = gebdatum.AddYears(18)
        Dim heute As Date = Today.Date
        If volljaehrig <= heute Then
            istVolljaehrig = True
        Else
            istVolljaehrig = False
        End If


    End Function

    ''' <summary>
    ''' Returns the first day of the current year by subtracting DayOfYear − 1 days from today. On
    ''' day 45, for example, 44 days are subtracted, giving day 1.
    ''' </summary>
    Public Function thisYear() As Date
        Dim startYear As Date = Today.Date

        Dim timeSpan As New TimeSpan(startYear.DayOfYear - 1, 0, 0, 0)

        thisYear = startYear.Subtract(timeSpan)

    End Function

    Private Sub GeborenDateTimeInput_TextChanged(sender As Object, e As EventArgs) Handles GeborenDateTimeInput.TextChanged
        ' Reacts only while the field has focus, so value changes made by binding during record
        ' navigation are ignored.
        If GeborenDateTimeInput.Focused Then
            'Patient Neuanlage
            Dim id As Integer = tools.tools.saveCastToInteger(Satz_NrTextBox.Text)
            ' Only unsaved rows, with Satz_Nr -1 or lower, get the automatic exemption.
            If id <= -1 Then
                ' A birth date less than 18 years back sets Frei to 1, Status to 3 and the
                ' exemption start to the first day of this year, then highlights those fields.
                ' Changing the date back to an adult one does not undo these values.
                If Not istVolljaehrig(GeborenDateTimeInput.Value) Then
                    'Patient ist minderjährig, also automatisch befreien
                    ComboBoxExFrei.SelectedValue = 1
                    ComboBoxExStatus.SelectedValue = 3
                    Befreit_abDateTimeInput.Value = thisYear()
                    setHighlightBefreiung(True)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Duplicates the current patient as a new row in the in-memory Patienten table only. Nothing
    ''' is written to the database here; showDataChangeStatus flags the pending change.
    ''' </summary>
    Private Sub copyPatient()
        Dim id As Integer = tools.tools.saveCastToInteger(Satz_NrTextBox.Text)
        Dim olRow As ERGO32_2014DataSet.PatientenRow = ERGO32_2014DataSet.Patienten.FindBySatz_Nr(id)
        ' If no row has this Satz_Nr, the method does nothing.
        If olRow IsNot Nothing Then
            Dim aRow As ERGO32_2014DataSet.PatientenRow = DirectCast(ERGO32_2014DataSet.Patienten.NewRow, ERGO32_2014DataSet.PatientenRow)
            ' NewRow has already given the new row its own Satz_Nr, and copying ItemArray
            ' overwrites it with the source key, so the new key is saved and restored. Without
            ' this, Rows.Add would fail on the duplicate primary key that FindBySatz_Nr is built
            ' on.
            Dim id_this As Integer = aRow.Satz_Nr
            aRow.ItemArray = olRow.ItemArray.ToArray
            aRow.Satz_Nr = id_this
            ERGO32_2014DataSet.Patienten.Rows.Add(aRow)
            showDataChangeStatus()
        End If
    End Sub

    Private Sub ToolStripButtonCopy_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCopy.Click
        ' Runs copyPatient for the patient currently shown.
        copyPatient()
    End Sub

End Class
