' Handles the editing life cycle of a Verordnung on this form: loading a grid row into the detail
' controls, creating, changing, cancelling, deleting and saving, and pricing single services. The
' Verordnung id from grid column 0 drives the loading of remedies, appointments and the barcode.
' Patient, doctor and owner ids come from columns 1, 2 and 31. The flags _NeueVerordnung and
' _GeaenderteVerordnung are set by the New and Edit buttons, read by save() to choose insert or
' update, and cleared again by save() and Cancel. The __HeilmittelIDX_* fields hold database ids
' of the remedy rows, where 0 means no row exists yet, and the service buttons fill unit price,
' total and co-payment boxes from tariff data.
Imports DevComponents.DotNetBar.SuperGrid
Imports Minezo.sql
Imports Minezo.tools

Partial Public Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form


    ''' <summary>
    ''' Kopiert die Daten aus dem Grid in die Detailansicht
    ''' </summary>
    Private Sub copyGridDataIntoDetail(gridRow As Integer)
        ' On an empty grid nothing happens, so callers may pass any index then. Otherwise gridRow
        ' must name an existing row, and every column index below must match the grid's column
        ' layout.
        If Me.SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            Dim dtDate As Date
            ' This id is read first because it is needed at the very end to load remedies and
            ' appointments and to build the barcode.
            Dim VerordnungIDX As Integer = SuperGrid.getCellContent(SuperGridControl1, gridRow, 0)
            Dim PatientIDX As Integer = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 1))
            ' The free flag is kept in __FreiVerordnung and mirrored into two checkboxes that are
            ' always set opposite to each other. CheckBoxGebPflichtig later decides whether the
            ' pricing handlers charge a co-payment.
            Dim freiVerordnung As Boolean = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 32))
            __FreiVerordnung = freiVerordnung
            If (freiVerordnung = True) Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True
            End If
            ' The patient is loaded before the doctor and owner. Each loader gets only the id read
            ' from its own column.
            LoadPatientDataIntoDetail(PatientIDX)
            Dim ArztIDX As Integer = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 2))
            LoadArztDataIntoDetail(ArztIDX)
            'Eigentuemer###################################################################################
            Dim EigentuemerIDX As Integer
            Try
                ' If the owner cell is missing or not numeric, Convert throws and the catch falls
                ' back to 0. LoadEigentuemerIntoDetail is then still called with 0.
                EigentuemerIDX = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 31))
            Catch ex As Exception
                EigentuemerIDX = 0
            End Try

            LoadEigentuemerIntoDetail(EigentuemerIDX)
            'End Eigentuemer###################################################################################
            'LSVEG###################################################################################
            dtDate = Date.Parse(SuperGrid.getCellContent(SuperGridControl1, gridRow, 3))
            ' The date from column 3 is parsed without a guard, so a cell Date.Parse cannot read
            ' throws out of this method before the remaining controls are filled.
            TextBoxRezeptDatum.Value = dtDate
            TextBoxIndikationsschluessel.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 8)
            TextBoxICD10.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 9)
            TextBoxDiagnose.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 10)
            TextBoxBefund.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 15)

            ' Column 26 is parsed the same way for the treatment start date.
            dtDate = Date.Parse(SuperGrid.getCellContent(SuperGridControl1, gridRow, 26))
            TextBoxBehandlungsbegin.Value = dtDate

            ' Cell contents are assigned straight to Checked and rely on Visual Basic's implicit
            ' conversion to Boolean.
            CheckBoxBVG.Checked = SuperGrid.getCellContent(SuperGridControl1, gridRow, 25)
            CheckBoxUnfall.Checked = SuperGrid.getCellContent(SuperGridControl1, gridRow, 24)
            ComboBoxErstFolgeVerordnung.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 14)
            CheckBoxGruppentherapie.Checked = SuperGrid.getCellContent(SuperGridControl1, gridRow, 23)
            CheckBoxAusserhalbRegelfall.Checked = SuperGrid.getCellContent(SuperGridControl1, gridRow, 22)
            CheckBoxArztbericht.Checked = SuperGrid.getCellContent(SuperGridControl1, gridRow, 6)
            TextBoxArztbericht.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 7)
            ' Whether a therapy report exists is judged only by column 7 being empty. That choice
            ' switches both the label and the button between create and change wording.
            If CType(TextBoxArztbericht, TextBox).Text = "" Then
                LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
            Else
                LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"

            End If
            ' The home visit flag, distance, travel cost key and travel cost quantity come from
            ' columns 12, 13, 18 and 11.
            CheckBoxHausbesuch.Checked = SuperGrid.getCellContent(SuperGridControl1, gridRow, 12)
            TextBoxEntfernung.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 13)
            TextBoxFahrtkostenSchluessel.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 18)
            TextBoxFahrtkostenMenge.Text = SuperGrid.getCellContent(SuperGridControl1, gridRow, 11)
            'LSHM#########################################################################
            LoadHeilmittelDataIntoDetail(VerordnungIDX)
            'LSTM##########################################################################
            LoadTermineIntoDetail(VerordnungIDX)

            'LSBarcode verordnung################################################

            createBarcode128(VerordnungIDX.ToString())
        End If
    End Sub

    ''' <summary>
    ''' After a yes answer, each selected row is removed from the grid and its Verordnung is deleted
    ''' in the database by the id in cell 0. A failed id conversion is only logged.
    ''' </summary>
    Private Sub ToolStripButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLoeschen1.Click
        If UserMessageYesNo("Wollen Sie die Verordnung inclusieve aller Behandlungstermine die mit dieser Verordnung verknüpft sind löschen?", "Löschbestätigung") Then
            Dim activeRowIdx As Integer = SuperGrid.getActiveRowIdx(Me.SuperGridControl1)
            Dim selectedrows As SelectedElementCollection = SuperGridControl1.GetSelectedRows()
            Dim VerordnungIDX As Integer
            For i = 0 To selectedrows.Count - 1
                Dim aRow As GridRow = CType(selectedrows(i), GridRow)
                Try
                    VerordnungIDX = Convert.ToInt32(CType(aRow.Cells(0), GridCell).Value.ToString)
                Catch this As Exception
                    logfile.log(this.ToString, "Convertierungsfehler in HMV18.vb. ToolStripButtonDelete_Click")
                End Try
                ' IsDeleted marks the row and PurgeDeletedRows takes it out of the grid before the
                ' database call for the same id.
                aRow.IsDeleted = True
                aRow.PurgeDeletedRows()
                'search for entry in Database by RowID
                HMVSql.DeleteVerordnungFromDB(VerordnungIDX)
            Next
            ' The detail controls are cleared and the delete button disabled because the deleted
            ' data must no longer be shown or deleted again.
            clearAllTextBoxes()
            ToolStripButtonLoeschen1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Starts a new entry. _NeueVerordnung makes save() take its insert path, and the grid is
    ''' disabled so the selection cannot change while the empty form is being filled.
    ''' </summary>
    Private Sub ToolStripButtonNeueVerordnung_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNeueVerordnung1.Click
        _NeueVerordnung = True
        ToolStripButtonSpeichern1.Enabled = True
        'clear all fields
        SuperGridControl1.Enabled = False
        ToolStripButtonNeueVerordnung1.Enabled = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = True
        clearAllTextBoxes()
        enableEdit()
    End Sub

    ''' <summary>
    ''' Discards edits by clearing both flags and re-enabling the grid and the New button. The
    ''' detail controls are then reloaded from the active grid row, which overwrites anything typed.
    ''' </summary>
    Private Sub ToolStripButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBearbeitenAbbrechen1.Click
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        Me.SuperGridControl1.Enabled = True
        Me.ToolStripButtonNeueVerordnung1.Enabled = True
        Me.ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        disableEdit()
        Dim activeRowIdx As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)
        copyGridDataIntoDetail(activeRowIdx)
    End Sub

    ''' <summary>
    ''' Saves only when SuperValidatorSave passes. On failure a hint is shown, nothing is written
    ''' and the flags stay set, so the user can correct the input and save again. On success,
    ''' _NeueVerordnung selects insert, otherwise update; both paths end by clearing the flags and
    ''' disabling editing.
    ''' </summary>
    Private Sub save()

        ' The array starts with one slot for the first remedy, which is always written. Each
        ' further remedy whose quantity box is non-empty grows it by one via ReDim Preserve.
        ' Example: with HM2 and Verwaltung filled, it ends with 3 entries.
        Dim arrHeilmittel(0) As HMVSql.sHeilmittel
        Dim current As Integer = 0

        If (SuperValidatorSave.Validate() = False) Then
            StaticText.SetHinweisText(StaticText.Idx_DatenUnvollstaendig)
            Return
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_DatenUnvollstaendig)
            ToolStripButtonBearbeitenAbbrechen1.Enabled = False

            If _NeueVerordnung Then
                Me.ToolStripButtonNeueVerordnung1.Enabled = True
                Dim s As HMVSql.sVerordnung = copyVerordnungsdataIntoStruct()
                ' InsertVerordnung returns the new id, which every remedy struct below needs as
                ' its parent.
                Dim VerordnungIDX As Integer = HMVSql.InsertVerordnung(s)

                arrHeilmittel(current) = copyHeilmitteldataIntoStruct(1, VerordnungIDX) '0 HM1
                current += 1
                ' The quantity of the first remedy sets how many appointments are created further
                ' down.
                Dim anzahl As Integer = arrHeilmittel(0).Anzahl
                If TextBoxHeilmittelMenge2.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(2, VerordnungIDX) '1 HM2
                    current += 1
                End If
                If TextBoxMengeHausbesuch.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(3, VerordnungIDX) '2 HMH
                    current += 1
                End If
                If TextBoxMengeHausbesuch2.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(4, VerordnungIDX) '3 HMH2
                    current += 1
                End If
                If TextBoxMengeVerwaltung.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(5, VerordnungIDX) '4 HMV
                    current += 1
                End If
                If TextBoxHeilmittelMenge3.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(6, VerordnungIDX) '5 HM3
                    current += 1
                End If
                Dim HMIDX_1 As Integer = 0
                Dim patName As String = ""
                ' Each remedy is inserted and its returned id is stored in the field matching its
                ' HMType (0 to 5). A later edit of this entry therefore updates these rows instead
                ' of inserting again. HMIDX_1 keeps the id of HMType 0 for the appointments and
                ' stays 0 if no entry has that type.
                For i = 0 To arrHeilmittel.Length - 1
                    Dim HMIDX As Integer = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                    If arrHeilmittel(i).HMType = 0 Then
                        HMIDX_1 = HMIDX
                        __HeilmittelIDX_1 = HMIDX

                    End If
                    If arrHeilmittel(i).HMType = 1 Then
                        __HeilmittelIDX_2 = HMIDX
                    End If
                    If arrHeilmittel(i).HMType = 2 Then
                        __HeilmittelIDX_Hausbesuch = HMIDX
                    End If
                    If arrHeilmittel(i).HMType = 3 Then
                        __HeilmittelIDX_Hausbesuch2 = HMIDX
                    End If
                    If arrHeilmittel(i).HMType = 4 Then
                        __HeilmittelIDX_Verwaltung = HMIDX
                    End If
                    If arrHeilmittel(i).HMType = 5 Then
                        __HeilmittelIDX_3 = HMIDX
                    End If
                    ' The display name is first name, a space and last name. It gets the same
                    ' value in every iteration.
                    patName = TextBoxPatientVorname.Text & " " & TextBoxXPatientName.Text
                Next


                '########################################### insert markierte Block Termine #############################################

                Dim t As HMVSql.sTermin = copyTermindataIntoStruct(HMIDX_1, patName)

                ' Inserts anzahl copies of one appointment struct linked to the first remedy.
                ' Example: a first-remedy quantity of 10 gives 10 rows, and 0 gives none.
                For i = 0 To anzahl - 1
                    Dim newRowID = HMVSql.InsertBehandlungstermin(t)
                Next
                'LSTM##########################################################################
                LoadTermineIntoDetail(VerordnungIDX)

                '###########################################################################################################
                Me.SuperGridControl1.Enabled = True
                ' The grid is re-enabled and the saved Verordnung is read back as a single row via
                ' SelectOne and FillGrid.
                Dim row = HMVSql.FillGrid(HMVSql.SelectOne(VerordnungIDX), Me.SuperGridControl1)

                ' If FillGrid returns a row, it becomes active and the grid scrolls to the bottom.
                ' taxierung then gets the patient, the new id and the owner from the same struct
                ' used for the insert.
                If (row IsNot Nothing) Then
                    row.SetActive(True)
                    Me.SuperGridControl1.PrimaryGrid.ScrollToBottom()
                End If
                'Abrechnungsberechnung #######################################################################################
                taxierung(s.Patient, VerordnungIDX, s.Eigentuemer)
                'End Abrechnungsberechnung #######################################################################################


            Else
                ' This is the edit path. The Verordnung is updated under __VerordnungIDX, and the
                ' remedy array is rebuilt exactly as for a new entry but with that id as parent.
                ' Appointments are not touched on this path.
                Dim s As HMVSql.sVerordnung = copyVerordnungsdataIntoStruct()
                HMVSql.UpdateVerordnung(s, __VerordnungIDX)
                'LSHM#########################################################################
                current = 0
                arrHeilmittel(current) = copyHeilmitteldataIntoStruct(1, __VerordnungIDX) '0 HM1
                current += 1
                Dim HMH_1 As HMVSql.sHeilmittel = arrHeilmittel(0)
                If TextBoxHeilmittelMenge2.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(2, __VerordnungIDX) '1 HM2
                    current += 1
                End If
                If TextBoxMengeHausbesuch.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(3, __VerordnungIDX) '2 HMH
                    current += 1
                End If
                If TextBoxMengeHausbesuch2.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(4, __VerordnungIDX) '3 HMH2
                    current += 1
                End If
                If TextBoxMengeVerwaltung.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(5, __VerordnungIDX) '4 HMV
                    current += 1
                End If
                If TextBoxHeilmittelMenge3.Text <> "" Then
                    ReDim Preserve arrHeilmittel(current)
                    arrHeilmittel(current) = copyHeilmitteldataIntoStruct(6, __VerordnungIDX) '5 HM3
                    current += 1
                End If

                'SQLHeilmittel
                For i = 0 To arrHeilmittel.Length - 1
                    ' A stored id of 0 means the remedy has no database row yet, so it is inserted
                    ' and the returned id is kept; otherwise that row is updated. Example: a home
                    ' visit added while editing is inserted once and updated on the next save. A
                    ' remedy whose quantity box is now empty is not in the array, so its existing
                    ' row is neither updated nor removed here.
                    Select Case arrHeilmittel(i).HMType
                        Case "0"
                            If __HeilmittelIDX_1 = 0 Then
                                __HeilmittelIDX_1 = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                            Else
                                HMVSql.UpdateHeilmittel(arrHeilmittel(i), __HeilmittelIDX_1)
                            End If

                        Case "1"
                            If __HeilmittelIDX_2 = 0 Then
                                __HeilmittelIDX_2 = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                            Else
                                HMVSql.UpdateHeilmittel(arrHeilmittel(i), __HeilmittelIDX_2)
                            End If

                        Case "2"
                            If __HeilmittelIDX_Hausbesuch = 0 Then
                                __HeilmittelIDX_Hausbesuch = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                            Else
                                HMVSql.UpdateHeilmittel(arrHeilmittel(i), __HeilmittelIDX_Hausbesuch)
                            End If

                        Case "3"
                            If __HeilmittelIDX_Hausbesuch2 = 0 Then
                                __HeilmittelIDX_Hausbesuch2 = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                            Else
                                HMVSql.UpdateHeilmittel(arrHeilmittel(i), __HeilmittelIDX_Hausbesuch2)
                            End If

                        Case "4"
                            If __HeilmittelIDX_Verwaltung = 0 Then
                                __HeilmittelIDX_Verwaltung = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                            Else
                                HMVSql.UpdateHeilmittel(arrHeilmittel(i), __HeilmittelIDX_Verwaltung)
                            End If

                        Case "5"
                            If __HeilmittelIDX_3 = 0 Then
                                __HeilmittelIDX_3 = HMVSql.InsertHeilmittel(arrHeilmittel(i))
                            Else
                                HMVSql.UpdateHeilmittel(arrHeilmittel(i), __HeilmittelIDX_3)
                            End If
                    End Select
                Next

                '###########################################################################################################
                SuperGrid.setRowCrean(SuperGridControl1, SuperGrid.getActiveRowIdx(Me.SuperGridControl1))
                ' The active row, flagged with setRowDirty when editing began, is passed to
                ' setRowCrean before refreshTable runs.
                refreshTable()

            End If
            ' Both paths end here. Because editing is disabled, the next save first needs New or
            ' Edit.
            _NeueVerordnung = False
            _GeaenderteVerordnung = False
            disableEdit()
        End If

    End Sub

    Private Sub ToolStripButtonSichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSpeichern1.Click
        save()
    End Sub

    ''' <summary>
    ''' Only _GeaenderteVerordnung is set, so save() finds _NeueVerordnung False and takes the
    ''' update path. The active row is flagged with setRowDirty, which save() later pairs with
    ''' setRowCrean.
    ''' </summary>
    Private Sub ToolStripButtonAendern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBearbeiten1.Click
        _GeaenderteVerordnung = True

        Dim activeRowIdx As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)
        SuperGrid.setRowDirty(SuperGridControl1, activeRowIdx)
        enableEdit()
    End Sub

    ''' <summary>
    ''' Returns True only when both the patient and the doctor validators pass. Each pass subtracts
    ''' 1 and each failure adds 1: both valid gives -2 (True), one failing gives 0 and both failing
    ''' give 2 (False). A hint text is set or removed for each check.
    ''' </summary>
    Private Function CheckDataForHeilmittel() As Boolean
        Dim counterInvalid As Integer = 0
        Dim isValid As Boolean = False

        If Not SuperValidatorCheckPatient.Validate Then
            StaticText.SetHinweisText(StaticText.Idx_PatientAuswaehlen)
            counterInvalid += 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_PatientAuswaehlen)
            counterInvalid -= 1
        End If
        If Not SuperValidatorCheckArzt.Validate Then
            StaticText.SetHinweisText(StaticText.Idx_ArztAuswaehlen)
            counterInvalid += 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ArztAuswaehlen)
            counterInvalid -= 1
        End If

        If counterInvalid < 0 Then
            isValid = True
        Else
            isValid = False
        End If

        Return isValid
    End Function

    ''' <summary>
    ''' Prices the administrative service in a fixed order: patient and doctor check, quantity
    ''' validator, then the selection dialog. The dialog opens only if checkIfPatientHasVsaetze
    ''' confirms rates for the insurer IK and patient. If not, or if the dialog returns an empty
    ''' ResultLeistung, the boxes stay unchanged and Using still disposes the dialog.
    ''' </summary>
    Private Sub TextBoxLeistungVerwaltung_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungVerwaltung.ButtonCustomClick
        If CheckDataForHeilmittel() Then
            If SuperValidatorVerwAufwand.Validate = False Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlVerwaltungskosten)
                Return
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlVerwaltungskosten)
            End If
            Dim vsatz As Integer
            Dim abratzarray() As String
            Dim abratz As String
            Dim selbstbeteuligung As String
            Dim tmpEPreisDouble As Double
            Dim tmpGPreisDouble As Double
            Dim tmpSelbstbeteilung As Double
            Dim tmpMengeDouble As Double

            Using formSelectLeistung As New FormSelectLeistungOnlyNeu("LOGO")
            If formSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = True Then
                formSelectLeistung.ShowDialog()
                If String.IsNullOrEmpty(formSelectLeistung.ResultLeistung) Then Return
                ' The patient's vsatz is used as an index into the tariff array of the chosen
                ' service, so it must lie within that array's bounds.
                vsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)
                abratzarray = sql.SQL.LoadAbrechnungssatz(formSelectLeistung.ResultLeistung)
                selbstbeteuligung = sql.SQL.LoadSelbstbeteiligung(formSelectLeistung.ResultLeistung)
                abratz = abratzarray(vsatz)

                'hier alle weiden Berechnungen für die drei Spalten betraq, eigenanteil, zuzahlung eintragen

                '1.betrag
                tmpEPreisDouble = abratz

                '2. eigenanteil (Mulktiplikation)
                Try
                    tmpMengeDouble = Convert.ToDouble(TextBoxMengeVerwaltung.Text)
                Catch ex As Exception
                    tmpMengeDouble = 0
                End Try

                ' The total is quantity times unit price; the unit price comes from the tariff
                ' string through implicit conversion to Double. Example: unit price 20 and
                ' quantity 6 give 120.
                tmpGPreisDouble = tmpMengeDouble * tmpEPreisDouble

                'zuzhagung
                If (selbstbeteuligung.Trim(Chr(32)) = "J") And CheckBoxGebPflichtig.Checked = True Then
                    ' A co-payment is charged only when the service's Selbstbeteiligung, trimmed
                    ' of spaces, equals "J" and the patient is marked liable. It is 10 percent of
                    ' the unit price times the quantity. Example: 20 × 10 / 100 = 2, and 2 × 6 =
                    ' 12.
                    tmpSelbstbeteilung = (tmpEPreisDouble * 10) / 100
                    tmpSelbstbeteilung = tmpSelbstbeteilung * tmpMengeDouble
                Else
                    tmpSelbstbeteilung = 0.0
                End If

                'Eintragung in Controls
                TextBoxLeistungVerwaltung.Text = formSelectLeistung.ResultLeistung
                TextBoxBeschrVerwaltung.Text = formSelectLeistung.ResultBeschreibung
                ' All three amounts go through ReformatDoubleDE before they are shown, so the
                ' boxes hold formatted text, not raw doubles.
                TextBoxEPreisVerwaltung.Text = tools.ReformatDoubleDE(tmpEPreisDouble)
                TextBoxGPreisVerwaltung.Text = tools.ReformatDoubleDE(tmpGPreisDouble)
                TextBoxZuzahlgVerwaltung.Text = tools.ReformatDoubleDE(tmpSelbstbeteilung)

            End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Uses the same pricing sequence as the administrative handler, for the second home visit. Its
    ''' quantity comes from TextBoxMengeHausbesuch2, is checked by
    ''' SuperValidatorCheckMengeHausbesuch2, and the results go into the Hausbesuch2 boxes.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch2.ButtonCustomClick
        If CheckDataForHeilmittel() Then
            If SuperValidatorCheckMengeHausbesuch2.Validate = False Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
                Return
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
            End If
            Dim vsatz As Integer
            Dim abratzarray() As String
            Dim abratz As String
            Dim selbstbeteuligung As String
            Dim tmpEPreisDouble As Double
            Dim tmpGPreisDouble As Double
            Dim tmpSelbstbeteilung As Double
            Dim tmpMengeDouble As Double

            Using formSelectLeistung As New FormSelectLeistungOnlyNeu("LOGO")
            ' The dialog opens only when rates exist for the insurer IK and patient; otherwise the
            ' handler ends without changing anything.
            If formSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = True Then
                formSelectLeistung.ShowDialog()
                If String.IsNullOrEmpty(formSelectLeistung.ResultLeistung) Then Return
                vsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)
                abratzarray = sql.SQL.LoadAbrechnungssatz(formSelectLeistung.ResultLeistung)
                selbstbeteuligung = sql.SQL.LoadSelbstbeteiligung(formSelectLeistung.ResultLeistung)
                abratz = abratzarray(vsatz)

                'hier alle weiden Berechnungen für die drei Spalten betraq, eigenanteil, zuzahlung eintragen

                '1.betrag
                tmpEPreisDouble = abratz

                '2. eigenanteil (Mulktiplikation)
                Try
                    ' An unparseable second-home-visit quantity becomes 0, so total and co-payment
                    ' both end up 0.
                    tmpMengeDouble = Convert.ToDouble(TextBoxMengeHausbesuch2.Text)
                Catch ex As Exception
                    tmpMengeDouble = 0
                End Try

                tmpGPreisDouble = tmpMengeDouble * tmpEPreisDouble

                'zuzhagung
                If (selbstbeteuligung.Trim(Chr(32)) = "J") And CheckBoxGebPflichtig.Checked = True Then
                    ' The co-payment here is also 10 percent of the unit price per visit and is
                    ' charged only for "J" services and liable patients.
                    tmpSelbstbeteilung = (tmpEPreisDouble * 10) / 100
                    tmpSelbstbeteilung = tmpSelbstbeteilung * tmpMengeDouble
                Else
                    tmpSelbstbeteilung = 0.0
                End If

                'Eintragung in Controls
                TextBoxLeistungHausbesuch2.Text = formSelectLeistung.ResultLeistung
                TextBoxBeschrHausbesuch2.Text = formSelectLeistung.ResultBeschreibung
                TextBoxEPreisHausbesuch2.Text = tools.ReformatDoubleDE(tmpEPreisDouble)
                TextBoxGPreisHausbesuch2.Text = tools.ReformatDoubleDE(tmpGPreisDouble)
                TextBoxZuzahlHausbesuch2.Text = tools.ReformatDoubleDE(tmpSelbstbeteilung)

            End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Prices the first home visit with the same sequence. Quantity, validator and target boxes are
    ''' the Hausbesuch ones, and the validation hint is shared with the second home visit.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch.ButtonCustomClick
        If CheckDataForHeilmittel() Then

            If SuperValidatorCheckMengeHausbesuch.Validate = False Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
                Return
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
            End If
            Dim vsatz As Integer
            Dim abratzarray() As String
            Dim abratz As String
            Dim selbstbeteuligung As String
            Dim tmpEPreisDouble As Double
            Dim tmpGPreisDouble As Double
            Dim tmpSelbstbeteilung As Double
            Dim tmpMengeDouble As Double

            Using formSelectLeistung As New FormSelectLeistungOnlyNeu("LOGO")
            If formSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = True Then
                formSelectLeistung.ShowDialog()
                ' A cancelled or empty selection returns before any tariff lookup, leaving the
                ' home visit boxes as they were.
                If String.IsNullOrEmpty(formSelectLeistung.ResultLeistung) Then Return
                vsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)
                abratzarray = sql.SQL.LoadAbrechnungssatz(formSelectLeistung.ResultLeistung)
                selbstbeteuligung = sql.SQL.LoadSelbstbeteiligung(formSelectLeistung.ResultLeistung)
                abratz = abratzarray(vsatz)

                'hier alle weiden Berechnungen für die drei Spalten betraq, eigenanteil, zuzahlung eintragen

                '1.betrag
                tmpEPreisDouble = abratz

                '2. eigenanteil (Mulktiplikation)
                Try
                    ' The quantity for this calculation is read from TextBoxMengeHausbesuch when
                    ' the service is chosen, so a later change of that box does not recalculate
                    ' the amounts.
                    tmpMengeDouble = Convert.ToDouble(TextBoxMengeHausbesuch.Text)
                Catch ex As Exception
                    tmpMengeDouble = 0
                End Try

                tmpGPreisDouble = tmpMengeDouble * tmpEPreisDouble

                'zuzhagung
                If (selbstbeteuligung.Trim(Chr(32)) = "J") And CheckBoxGebPflichtig.Checked = True Then
                    tmpSelbstbeteilung = (tmpEPreisDouble * 10) / 100
                    tmpSelbstbeteilung = tmpSelbstbeteilung * tmpMengeDouble
                Else
                    tmpSelbstbeteilung = 0.0
                End If

                'Eintragung in Controls
                TextBoxLeistungHausbesuch.Text = formSelectLeistung.ResultLeistung
                TextBoxBeschrHausbesuch.Text = formSelectLeistung.ResultBeschreibung
                TextBoxEPreisHausbesuch.Text = tools.ReformatDoubleDE(tmpEPreisDouble)
                TextBoxGPreisHausbesuch.Text = tools.ReformatDoubleDE(tmpGPreisDouble)
                TextBoxZuzahlHausbesuch.Text = tools.ReformatDoubleDE(tmpSelbstbeteilung)

            End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Prices the first remedy with the same sequence, using TextBoxHeilmittelMenge1 and
    ''' SuperValidatorCheckHMMenge1. Its quantity also sets how many appointments save() creates for
    ''' a new entry.
    ''' </summary>
    Private Sub TextBoxLeistung1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung1.ButtonCustomClick
        If CheckDataForHeilmittel() Then
            If SuperValidatorCheckHMMenge1.Validate = False Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlPrimaereHM)
                Return
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlPrimaereHM)
            End If

            Dim vsatz As Integer
            Dim abratzarray() As String
            Dim abratz As String
            Dim selbstbeteuligung As String
            Dim tmpEPreisDouble As Double
            Dim tmpGPreisDouble As Double
            Dim tmpSelbstbeteilung As Double
            Dim tmpMengeDouble As Double

            Using formSelectLeistung As New FormSelectLeistungOnlyNeu("LOGO")
            If formSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = True Then
                formSelectLeistung.ShowDialog()
                If String.IsNullOrEmpty(formSelectLeistung.ResultLeistung) Then Return
                vsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)
                abratzarray = sql.SQL.LoadAbrechnungssatz(formSelectLeistung.ResultLeistung)
                selbstbeteuligung = sql.SQL.LoadSelbstbeteiligung(formSelectLeistung.ResultLeistung)
                abratz = abratzarray(vsatz)

                'hier alle weiden Berechnungen für die drei Spalten betraq, eigenanteil, zuzahlung eintragen

                '1.betrag
                tmpEPreisDouble = abratz

                '2. eigenanteil (Mulktiplikation)
                Try
                    ' As in the other handlers, an unreadable quantity is treated as 0.
                    tmpMengeDouble = Convert.ToDouble(TextBoxHeilmittelMenge1.Text)
                Catch ex As Exception
                    tmpMengeDouble = 0
                End Try

                tmpGPreisDouble = tmpMengeDouble * tmpEPreisDouble

                'zuzhagung
                If (selbstbeteuligung.Trim(Chr(32)) = "J") And CheckBoxGebPflichtig.Checked = True Then
                    tmpSelbstbeteilung = (tmpEPreisDouble * 10) / 100
                    tmpSelbstbeteilung = tmpSelbstbeteilung * tmpMengeDouble
                Else
                    tmpSelbstbeteilung = 0.0
                End If

                'Eintragung in Controls
                TextBoxLeistung1.Text = formSelectLeistung.ResultLeistung
                TextBoxHeilmittelBeschreibung1.Text = formSelectLeistung.ResultBeschreibung
                TextBoxEPreis1.Text = tools.ReformatDoubleDE(tmpEPreisDouble)
                ' Invalidate after each assignment forces the price, total and co-payment boxes of
                ' the first remedy to repaint.
                TextBoxEPreis1.Invalidate()
                TextBoxGPreis1.Text = tools.ReformatDoubleDE(tmpGPreisDouble)
                TextBoxGPreis1.Invalidate()
                TextBoxZuzahlg1.Text = tools.ReformatDoubleDE(tmpSelbstbeteilung)
                TextBoxZuzahlg1.Invalidate()

            End If
            End Using
        End If
    End Sub

End Class
