' Manages a prescription (Verordnung) form: loading a grid row into the detail controls, creating,
' editing, cancelling, deleting and saving records, and pricing the individual service lines.
' copyGridDataIntoDetail maps fixed grid column indices onto the detail controls. The toolbar
' handlers switch between browse and edit mode through the shared flags _NeueVerordnung and
' _GeaenderteVerordnung and by enabling or disabling the grid and buttons. save then either
' inserts a new Verordnung with its Heilmittel and appointments, or updates the existing one. save
' also reads and writes the __HeilmittelIDX_* fields, where 0 means that slot has no stored
' Heilmittel row yet.
Imports VerordnugVorlagen
Imports KoDat
Imports import
Imports tools.SuperGrid
Imports tools.tools

Partial Public Class FormHMV13
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Fills every detail control from one grid row, using fixed column indices, so a change to the
    ''' grid's column layout must be mirrored here.
    ''' </summary>
    Private Sub copyGridDataIntoDetail(ByVal gridRow As Integer)

        ' With an empty grid nothing is loaded and the detail controls keep whatever they showed
        ' before.
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then

            Dim verstoerung As Date
            ' Column 0 holds the Verordnung ID. It is kept for the Heilmittel, appointment and
            ' barcode loads at the end of this method.
            Dim _aktVerordnung As Integer = getCellContent(SuperGridControl1, gridRow, 0)

            Dim _aktPatient As Integer = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 1))
            ' The column 32 flag is stored in __FreiVerordnung and mirrored into the two fee
            ' checkboxes, which are always set to opposite states.
            Dim _freie_Verordnung As Boolean = getCellContent(SuperGridControl1, gridRow, 32)
            __FreiVerordnung = _freie_Verordnung

            If _freie_Verordnung Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True
            End If

            LoadPatientDataIntoDetail(_aktPatient)
            Dim _aktArzt As Integer = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 2))
            LoadArztDataIntoDetail(_aktArzt)

            Dim _aktEigentuemer As Integer
            ' A missing or non-numeric owner cell falls back to 0, so the rest of the row still
            ' loads.
            Try
                _aktEigentuemer = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 31))
            Catch ex As Exception
                _aktEigentuemer = 0
            End Try

            LoadEigentuemerIntoDetail(_aktEigentuemer)

            ' Date.Parse throws if the cell text is not a date, which stops the copy partway
            ' through.
            verstoerung = Date.Parse(getCellContent(SuperGridControl1, gridRow, 3))
            TextBoxRezeptDatum.Value = verstoerung

            TextBoxIndikationsschluessel.Text = getCellContent(SuperGridControl1, gridRow, 8)
            TextBoxICD10.Text = getCellContent(SuperGridControl1, gridRow, 9)
            TextBoxDiagnose.Text = getCellContent(SuperGridControl1, gridRow, 10)
            TextBoxBefund.Text = getCellContent(SuperGridControl1, gridRow, 15)

            verstoerung = Date.Parse(getCellContent(SuperGridControl1, gridRow, 26))
            TextBoxBehandlungsbegin.Value = verstoerung

            CheckBoxBVG.Checked = getCellContent(SuperGridControl1, gridRow, 25)
            CheckBoxUnfall.Checked = getCellContent(SuperGridControl1, gridRow, 24)

            ComboBoxErstFolgeVerordnung.Text = getCellContent(SuperGridControl1, gridRow, 14)

            CheckBoxGruppentherapie.Checked = getCellContent(SuperGridControl1, gridRow, 23)
            CheckBoxAusserhalbRegelfall.Checked = getCellContent(SuperGridControl1, gridRow, 22)

            CheckBoxArztbericht.Checked = getCellContent(SuperGridControl1, gridRow, 6)
            TextBoxArztbericht.Text = getCellContent(SuperGridControl1, gridRow, 7)

            ' The caption chosen here is exactly what ButtonArztberichtAnlegen_Click compares
            ' against, so both texts must stay identical in the two places.
            If TextBoxArztbericht.Text = "" Then
                LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
            Else
                LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
            End If

            CheckBoxHausbesuch.Checked = getCellContent(SuperGridControl1, gridRow, 12)
            ' The distance column index comes from __iHMVTyp rather than from a fixed number like
            ' the other columns.
            TextBoxEntfernung.Text = getCellContent(SuperGridControl1, gridRow, __iHMVTyp)
            TextBoxFahrtkostenSchluessel.Text = getCellContent(SuperGridControl1, gridRow, 18)
            TextBoxFahrtkostenMenge.Text = getCellContent(SuperGridControl1, gridRow, 11)


            ' These final loads are keyed by the Verordnung ID read from column 0, not by the grid
            ' row.
            LoadHeilmittelDataIntoDetail(_aktVerordnung)

            LoadTermineIntoDetail(_aktVerordnung)

            createBarcode128(_aktVerordnung.ToString)

        End If

    End Sub

    ''' <summary>
    ''' Deletes every selected row after a yes/no confirmation, removing it from the grid and from
    ''' the database together with its linked appointments, as the prompt states.
    ''' </summary>
    Private Sub ToolStripButtonDelete_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLoeschen1.Click

        If UserMessageYesNo("Wollen Sie die Verordnung inclusieve aller Behandlungstermine die mit dieser Verordnung verknüpft sind löschen?", "Löschbestätigung") = True Then

            Dim aktiveVerordnung As Integer

            getActiveRowIdx(SuperGridControl1)

            Dim selectedGridRows As DevComponents.DotNetBar.SuperGrid.SelectedElementCollection
            selectedGridRows = SuperGridControl1.GetSelectedRows

            ' For each selected row, the ID is read from cell 0, the row is removed from the grid,
            ' and then the database record is deleted.
            For i As Integer = 0 To selectedGridRows.Count - 1
                Dim currentRow As DevComponents.DotNetBar.SuperGrid.GridRow

                currentRow = selectedGridRows.Item(i)

                Try
                    aktiveVerordnung = Convert.ToInt32(currentRow.Cells(0).Value.ToString)
                Catch ex As Exception
                    Call logfile.log(ex.ToString, "Convertierungsfehler in HMV18.vb. ToolStripButtonDelete_Click")
                End Try


                ' Marking the row as deleted and then purging removes it from the grid straight
                ' away instead of leaving it flagged.
                currentRow.IsDeleted = True
                currentRow.PurgeDeletedRows()

                Call HMVSql.DeleteVerordnungFromDB(aktiveVerordnung)

            Next

            ' Once the loop ends no deleted record should still be shown, so the details are
            ' cleared and the delete button is disabled.
            Call clearAllTextBoxes()
            ToolStripButtonLoeschen1.Enabled = False
        End If


    End Sub


    ''' <summary>
    ''' Enters new-record mode. save checks _NeueVerordnung to choose the insert path instead of the
    ''' update path.
    ''' </summary>
    Private Sub ToolStripButtonNeueVerordnung_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNeueVerordnung1.Click
        _NeueVerordnung = True
        ToolStripButtonSpeichern1.Enabled = True
        ' The grid is disabled so that a row selection cannot overwrite the detail controls while
        ' a new record is being typed. Both save and cancel enable it again.
        SuperGridControl1.Enabled = False
        ToolStripButtonNeueVerordnung1.Enabled = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = True
        Call clearAllTextBoxes()
        Call enableEdit()

    End Sub

    ''' <summary>
    ''' Leaves new or edit mode without saving. Both flags are cleared and the grid is re-enabled.
    ''' </summary>
    Private Sub ToolStripButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBearbeitenAbbrechen1.Click
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        SuperGridControl1.Enabled = True
        ToolStripButtonNeueVerordnung1.Enabled = True
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        disableEdit()
        'load old data

        Dim activeRowIDX As Integer = getActiveRowIdx(SuperGridControl1)
        ' Reloading the active grid row throws away any unsaved changes in the detail controls.
        Call copyGridDataIntoDetail(activeRowIDX)

    End Sub

    ''' <summary>
    ''' Validates the form, then either inserts a new Verordnung with its Heilmittel and
    ''' appointments, or updates the Verordnung in __VerordnungIDX and inserts or updates each
    ''' Heilmittel. In both cases it ends back in browse mode.
    ''' </summary>
    Private Sub save()

        ' The array starts with one slot because the first Heilmittel is always saved. Each
        ' further filled slot grows it by one with ReDim Preserve.
        Dim newHeilmittelStruct(0) As HMVSql.sHeilmittel
        Dim idxHeilmittelArray As Integer = 0


        ' On a failed validation the method returns before the flags are reset, so the form stays
        ' in edit mode and the user can correct the input.
        If SuperValidatorSave.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_DatenUnvollstaendig)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_DatenUnvollstaendig)
        End If

        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        Dim _verordnung As HMVSql.sVerordnung
        ' Any save not flagged as new is treated as an update of __VerordnungIDX.
        ' _GeaenderteVerordnung itself is not checked here.
        If _NeueVerordnung = True Then
            ToolStripButtonNeueVerordnung1.Enabled = True

            _verordnung = copyVerordnungsdataIntoStruct()
            ' The ID returned by the insert becomes the Verordnung reference for every Heilmittel
            ' built below.
            Dim _verordnungIDX As Integer = HMVSql.InsertVerordnung(_verordnung)

            'copy all Heilmittel into Arrays

            newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(1, _verordnungIDX) '1. Heilmittel


            idxHeilmittelArray = idxHeilmittelArray + 1
            ' The number of appointments to create is taken from the quantity of the first
            ' Heilmittel only.
            Dim anzTermine As Integer = newHeilmittelStruct(0).Anzahl

            ' Slots 2 to 5 are added only when their quantity box is not empty. For example, if
            ' Menge2 and Verwaltung are filled but both home-visit boxes are empty, the array
            ' holds three entries: slots 1, 2 and 5.
            If TextBoxHeilmittelMenge2.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(2, _verordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If

            If TextBoxMengeHausbesuch.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(3, _verordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If

            If TextBoxMengeHausbesuch2.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(4, _verordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If

            If TextBoxMengeVerwaltung.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(5, _verordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If

            Dim heilmittelIDX As Integer = 0
            Dim patientName As String = ""
            Dim termin As HMVSql.sTermin
            Dim activeRow As DevComponents.DotNetBar.SuperGrid.GridRow

            ' Each Heilmittel is inserted, and its new ID is stored in the __HeilmittelIDX_* field
            ' that matches its HMType. A later edit-mode save then updates these rows instead of
            ' inserting them again.
            For i As Integer = 0 To newHeilmittelStruct.Length - 1
                Dim idx_Heilmittel_neu As Integer = HMVSql.InsertHeilmittel(newHeilmittelStruct(i))

                If newHeilmittelStruct(i).HMType = 0 Then
                    heilmittelIDX = idx_Heilmittel_neu
                    __HeilmittelIDX_1 = idx_Heilmittel_neu
                End If
                If newHeilmittelStruct(i).HMType = 1 Then __HeilmittelIDX_2 = idx_Heilmittel_neu
                If newHeilmittelStruct(i).HMType = 2 Then __HeilmittelIDX_Hausbesuch = idx_Heilmittel_neu
                If newHeilmittelStruct(i).HMType = 3 Then __HeilmittelIDX_Hausbesuch2 = idx_Heilmittel_neu
                If newHeilmittelStruct(i).HMType = 4 Then __HeilmittelIDX_Verwaltung = idx_Heilmittel_neu

                patientName = TextBoxPatientVorname.Text & " " & TextBoxXPatientName.Text

            Next

            ' A single appointment struct, linked to the HMType 0 Heilmittel and the patient's
            ' full name, is inserted anzTermine times. For example, a first quantity of 6 creates
            ' six identical appointment rows, and 0 creates none.
            termin = copyTermindataIntoStruct(heilmittelIDX, patientName)
            For i As Integer = 0 To anzTermine - 1
                Dim idx_Termin_Neu As Object = HMVSql.InsertBehandlungstermin(termin)
            Next

            LoadTermineIntoDetail(_verordnungIDX)

            SuperGridControl1.Enabled = True

            ' The grid is filled from a query for the new ID only. The returned row, if there is
            ' one, is activated and the grid is scrolled to the bottom.
            activeRow = HMVSql.FillGrid(HMVSql.SelectOne(_verordnungIDX), SuperGridControl1)
            If activeRow IsNot Nothing Then
                activeRow.SetActive(True)
                SuperGridControl1.PrimaryGrid.ScrollToBottom()
            End If
            ' Calls taxierung last in the new-record path, passing the patient, the new Verordnung
            ' ID and the owner from the saved struct.
            Call taxierung(_verordnung.Patient, _verordnungIDX, _verordnung.Eigentuemer)

        Else


            ' Update path: the header is overwritten in place at __VerordnungIDX, and the
            ' Heilmittel array is rebuilt from the controls exactly as in the insert path.
            _verordnung = copyVerordnungsdataIntoStruct()
            HMVSql.UpdateVerordnung(_verordnung, __VerordnungIDX)

            idxHeilmittelArray = 0
            newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(1, __VerordnungIDX) '1. Heilmittel
            idxHeilmittelArray = idxHeilmittelArray + 1

            Dim anzTermine As Integer = newHeilmittelStruct(0).Anzahl

            If TextBoxHeilmittelMenge2.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(2, __VerordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If
            If TextBoxMengeHausbesuch.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(3, __VerordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If
            If TextBoxMengeHausbesuch2.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(4, __VerordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If
            If TextBoxMengeVerwaltung.Text <> "" Then
                ReDim Preserve newHeilmittelStruct(idxHeilmittelArray)
                newHeilmittelStruct(idxHeilmittelArray) = copyHeilmitteldataIntoStruct(5, __VerordnungIDX)
                idxHeilmittelArray = idxHeilmittelArray + 1
            End If

            ' For each type, a stored ID of 0 means that slot was never saved, so it is inserted
            ' and the returned ID is kept. Otherwise the existing row is updated. Appointments are
            ' not touched in this path.
            For i As Integer = 0 To newHeilmittelStruct.Length - 1

                'Hier müssen die 5 Heilmittel gefunden und upgedatet werden
                Select Case newHeilmittelStruct(i).HMType
                    Case "0" ' p->HMtyp, 0 == Heilmittel 1; 1 == Heilmittel 2 , 2 == Hausbesuch, 3 == Hausbesuch2, 4 == Verwaltung 
                        If __HeilmittelIDX_1 = 0 Then
                            __HeilmittelIDX_1 = HMVSql.InsertHeilmittel(newHeilmittelStruct(i))
                        Else
                            HMVSql.UpdateHeilmittel(newHeilmittelStruct(i), __HeilmittelIDX_1)
                        End If

                    Case "1" ' p->HMtyp, 0 == Heilmittel 1; 1 == Heilmittel 2 , 2 == Hausbesuch, 3 == Hausbesuch2, 4 == Verwaltung 
                        If __HeilmittelIDX_2 = 0 Then
                            __HeilmittelIDX_2 = HMVSql.InsertHeilmittel(newHeilmittelStruct(i))
                        Else
                            HMVSql.UpdateHeilmittel(newHeilmittelStruct(i), __HeilmittelIDX_2)
                        End If
                    Case "2" ' p->HMtyp, 0 == Heilmittel 1; 1 == Heilmittel 2 , 2 == Hausbesuch, 3 == Hausbesuch2, 4 == Verwaltung 
                        If __HeilmittelIDX_Hausbesuch = 0 Then
                            __HeilmittelIDX_Hausbesuch = HMVSql.InsertHeilmittel(newHeilmittelStruct(i))
                        Else
                            HMVSql.UpdateHeilmittel(newHeilmittelStruct(i), __HeilmittelIDX_Hausbesuch)
                        End If
                    Case "3" ' p->HMtyp, 0 == Heilmittel 1; 1 == Heilmittel 2 , 2 == Hausbesuch, 3 == Hausbesuch2, 4 == Verwaltung 
                        If __HeilmittelIDX_Hausbesuch2 = 0 Then
                            __HeilmittelIDX_Hausbesuch2 = HMVSql.InsertHeilmittel(newHeilmittelStruct(i))
                        Else
                            HMVSql.UpdateHeilmittel(newHeilmittelStruct(i), __HeilmittelIDX_Hausbesuch2)
                        End If

                    Case "4" ' p->HMtyp, 0 == Heilmittel 1; 1 == Heilmittel 2 , 2 == Hausbesuch, 3 == Hausbesuch2, 4 == Verwaltung 
                        If __HeilmittelIDX_Verwaltung = 0 Then
                            __HeilmittelIDX_Verwaltung = HMVSql.InsertHeilmittel(newHeilmittelStruct(i))
                        Else
                            HMVSql.UpdateHeilmittel(newHeilmittelStruct(i), __HeilmittelIDX_Verwaltung)
                        End If
                End Select

            Next

            ' After updating, the active row is given the state set by setRowCrean, and the table
            ' is refreshed so the grid shows the saved values.
            Call setRowCrean(SuperGridControl1, getActiveRowIdx(SuperGridControl1))
            Call refreshTable()

        End If

        ' Both paths end here. The mode flags are cleared and the controls are made read-only
        ' again.
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        disableEdit()
    End Sub


    Private Sub ToolStripButtonSichern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSpeichern1.Click

        save()

    End Sub

    ''' <summary>
    ''' Enters edit mode for the active row and marks that row dirty. save later takes its update
    ''' path because _NeueVerordnung is False.
    ''' </summary>
    Private Sub ToolStripButtonAendern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBearbeiten1.Click
        _GeaenderteVerordnung = True
        Dim activeRow As Integer = getActiveRowIdx(SuperGridControl1)
        Call setRowDirty(SuperGridControl1, activeRow)
        enableEdit()


    End Sub

    ''' <summary>
    ''' Returns True only when both the patient check and the doctor check pass. Each pass subtracts
    ''' 1 and each failure adds 1, so both passing gives -2 (True), one failing gives 0 (False), and
    ''' both failing gives 2 (False). The matching hint text is set or removed for each check.
    ''' </summary>
    Private Function CheckDataForHeilmittel() As Boolean

        Dim anyError As Integer = 0
        Dim _check As Boolean = False

        If SuperValidatorCheckPatient.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_PatientAuswaehlen)
            anyError = anyError + 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_PatientAuswaehlen)
            anyError = anyError - 1
        End If

        If SuperValidatorCheckArzt.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_ArztAuswaehlen)
            anyError = anyError + 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ArztAuswaehlen)
            anyError = anyError - 1
        End If

        If anyError >= 0 Then
            _check = False
        Else
            _check = True
        End If

        Return _check


    End Function

    ''' <summary>
    ''' Prices the administration line. This handler and the four below follow the same steps: check
    ''' patient and doctor, validate the line's quantity, let the user pick a service, look up its
    ''' rate for the patient, then fill in the unit price, total and co-payment.
    ''' </summary>
    Private Sub TextBoxLeistungVerwaltung_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungVerwaltung.ButtonCustomClick


        Dim aktEintrag As Integer
        Dim gesamtpreis As Double
        Dim einzelpreis As Double
        Dim selbstBeteiligung As Double
        Dim menge As Double

        ' Missing patient or doctor data stops here before the quantity is validated.
        ' CheckDataForHeilmittel has already set the hint text.
        If CheckDataForHeilmittel() = False Then Exit Sub
        If SuperValidatorVerwAufwand.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlVerwaltungskosten)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlVerwaltungskosten)
        End If

        ' The Using block disposes the selection dialog on every exit, including the early Exit
        ' Sub lines inside it.
        Using oSelectLeistung As New FormSelectLeistungOnlyNeu("PHYSIO")
        ' If the patient has no rate records for the insurer in TextBoxKasseIK, the dialog is
        ' never shown.
        If oSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then Exit Sub
        oSelectLeistung.ShowDialog()
        ' An empty result means no service was chosen, and the line is left unchanged.
        If String.IsNullOrEmpty(oSelectLeistung.ResultLeistung) Then Exit Sub

        ' The returned number picks which entry of the service's rate array applies to this
        ' patient. The string at that position is converted implicitly to Double.
        aktEintrag = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

        Dim resultLeistung As String = oSelectLeistung.ResultLeistung
        Dim abrechnungsSatze() As String = sql.SQL.LoadAbrechnungssatz(resultLeistung)
        Dim istSelbstBetetiligung As String = sql.SQL.LoadSelbstbeteiligung(resultLeistung)
        einzelpreis = abrechnungsSatze(aktEintrag)
        Try
            ' A quantity that cannot be parsed counts as 0, which makes the total and the
            ' co-payment 0.
            menge = Convert.ToDouble(TextBoxMengeVerwaltung.Text)
        Catch ex As Exception
            menge = 0
        End Try
        gesamtpreis = menge * einzelpreis


        ' The co-payment is 10 percent of the unit price per unit. It applies only when the
        ' service is flagged "J" and the fee-liable box is checked. For example, a unit price of
        ' 20.00 and a quantity of 6 give a total of 120.00 and a co-payment of 2.00 × 6 = 12.00.
        If istSelbstBetetiligung.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
            selbstBeteiligung = (((einzelpreis * 10) / 100))
            selbstBeteiligung = selbstBeteiligung * menge
        Else
            selbstBeteiligung = 0
        End If

        ' The service code, description and the three amounts are written back to this line's
        ' boxes, with the amounts formatted by ReformatDoubleDE.
        TextBoxLeistungVerwaltung.Text = oSelectLeistung.ResultLeistung
        TextBoxBeschrVerwaltung.Text = oSelectLeistung.ResultBeschreibung
        TextBoxEPreisVerwaltung.Text = ReformatDoubleDE(einzelpreis)
        TextBoxGPreisVerwaltung.Text = ReformatDoubleDE(gesamtpreis)
        TextBoxZuzahlgVerwaltung.Text = ReformatDoubleDE(selbstBeteiligung)
        End Using


    End Sub

    ''' <summary>
    ''' Prices the second home-visit line. It uses its own quantity validator and
    ''' TextBoxMengeHausbesuch2, but shares the home-visit hint text with the first home-visit line.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch2.ButtonCustomClick

        Dim aktEintrag As Integer
        Dim gesamtpreis As Double
        Dim einzelpreis As Double
        Dim selbstBeteiligung As Double
        Dim menge As Double

        If CheckDataForHeilmittel() = False Then Exit Sub
        If SuperValidatorCheckMengeHausbesuch2.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
        End If
        Using oSelectLeistung As New FormSelectLeistungOnlyNeu("PHYSIO")
        If oSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then Exit Sub
        oSelectLeistung.ShowDialog()
        If String.IsNullOrEmpty(oSelectLeistung.ResultLeistung) Then Exit Sub

        aktEintrag = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

        Dim resultLeistung As String = oSelectLeistung.ResultLeistung
        Dim abrechnungsSatze() As String = sql.SQL.LoadAbrechnungssatz(resultLeistung)
        Dim istSelbstBetetiligung As String = sql.SQL.LoadSelbstbeteiligung(resultLeistung)
        einzelpreis = abrechnungsSatze(aktEintrag)
        Try
            menge = Convert.ToDouble(TextBoxMengeHausbesuch2.Text)
        Catch ex As Exception
            menge = 0
        End Try
        gesamtpreis = menge * einzelpreis


        ' Same 10 percent per-unit co-payment rule as the other lines, based on the
        ' TextBoxMengeHausbesuch2 quantity.
        If istSelbstBetetiligung.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
            selbstBeteiligung = (((einzelpreis * 10) / 100))
            selbstBeteiligung = selbstBeteiligung * menge
        Else
            selbstBeteiligung = 0
        End If

        TextBoxLeistungHausbesuch2.Text = oSelectLeistung.ResultLeistung
        TextBoxBeschrHausbesuch2.Text = oSelectLeistung.ResultBeschreibung
        TextBoxEPreisHausbesuch2.Text = ReformatDoubleDE(einzelpreis)
        TextBoxGPreisHausbesuch2.Text = ReformatDoubleDE(gesamtpreis)
        TextBoxZuzahlHausbesuch2.Text = ReformatDoubleDE(selbstBeteiligung)
        End Using

    End Sub

    ''' <summary>
    ''' Prices the first home-visit line, with TextBoxMengeHausbesuch as the quantity and its own
    ''' validator.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch.ButtonCustomClick

        Dim aktEintrag As Integer
        Dim gesamtpreis As Double
        Dim einzelpreis As Double
        Dim selbstBeteiligung As Double
        Dim menge As Double

        If CheckDataForHeilmittel() = False Then Exit Sub
        If SuperValidatorCheckMengeHausbesuch.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
        End If

        Using oSelectLeistung As New FormSelectLeistungOnlyNeu("PHYSIO")
        If oSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then Exit Sub
        oSelectLeistung.ShowDialog()
        If String.IsNullOrEmpty(oSelectLeistung.ResultLeistung) Then Exit Sub

        aktEintrag = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

        Dim resultLeistung As String = oSelectLeistung.ResultLeistung
        Dim abrechnungsSatze() As String = sql.SQL.LoadAbrechnungssatz(resultLeistung)
        Dim istSelbstBetetiligung As String = sql.SQL.LoadSelbstbeteiligung(resultLeistung)
        einzelpreis = abrechnungsSatze(aktEintrag)
        Try
            menge = Convert.ToDouble(TextBoxMengeHausbesuch.Text)
        Catch ex As Exception
            menge = 0
        End Try
        gesamtpreis = menge * einzelpreis


        ' The co-payment is 10 percent of the unit price times the home-visit quantity, or 0 when
        ' the service is not flagged "J" or the fee-free box is set.
        If istSelbstBetetiligung.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
            selbstBeteiligung = (((einzelpreis * 10) / 100))
            selbstBeteiligung = selbstBeteiligung * menge
        Else
            selbstBeteiligung = 0
        End If

        TextBoxLeistungHausbesuch.Text = oSelectLeistung.ResultLeistung
        TextBoxBeschrHausbesuch.Text = oSelectLeistung.ResultBeschreibung
        TextBoxEPreisHausbesuch.Text = ReformatDoubleDE(einzelpreis)
        TextBoxGPreisHausbesuch.Text = ReformatDoubleDE(gesamtpreis)
        TextBoxZuzahlHausbesuch.Text = ReformatDoubleDE(selbstBeteiligung)
        End Using

    End Sub

    ''' <summary>
    ''' Prices the first (primary) Heilmittel line. save later takes this line's quantity as the
    ''' number of appointments to create.
    ''' </summary>
    Private Sub TextBoxLeistung1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung1.ButtonCustomClick
        Dim aktEintrag As Integer
        Dim gesamtpreis As Double
        Dim einzelpreis As Double
        Dim selbstBeteiligung As Double
        Dim menge As Double

        If CheckDataForHeilmittel() = False Then Exit Sub
        If SuperValidatorCheckHMMenge1.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlPrimaereHM)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlPrimaereHM)
        End If

        Using oSelectLeistung As New FormSelectLeistungOnlyNeu("PHYSIO")
        If oSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then Exit Sub
        oSelectLeistung.ShowDialog()
        If String.IsNullOrEmpty(oSelectLeistung.ResultLeistung) Then Exit Sub

        aktEintrag = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

        Dim resultLeistung As String = oSelectLeistung.ResultLeistung
        Dim abrechnungsSatze() As String = sql.SQL.LoadAbrechnungssatz(resultLeistung)
        Dim istSelbstBetetiligung As String = sql.SQL.LoadSelbstbeteiligung(resultLeistung)
        einzelpreis = abrechnungsSatze(aktEintrag)
        Try
            ' A non-numeric primary quantity counts as 0 here, so the total and the co-payment
            ' both become 0.
            menge = Convert.ToDouble(TextBoxHeilmittelMenge1.Text)
        Catch ex As Exception
            menge = 0

        End Try
        gesamtpreis = menge * einzelpreis


        If istSelbstBetetiligung.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
            selbstBeteiligung = (((einzelpreis * 10) / 100))
            selbstBeteiligung = selbstBeteiligung * menge
        Else
            selbstBeteiligung = 0
        End If

        TextBoxLeistung1.Text = oSelectLeistung.ResultLeistung
        TextBoxHeilmittelBeschreibung1.Text = oSelectLeistung.ResultBeschreibung
        TextBoxEPreis1.Text = ReformatDoubleDE(einzelpreis)
        ' Each changed box is invalidated so it repaints with the new value at once.
        TextBoxEPreis1.Invalidate()
        TextBoxGPreis1.Text = ReformatDoubleDE(gesamtpreis)
        TextBoxGPreis1.Invalidate()
        TextBoxZuzahlg1.Text = ReformatDoubleDE(selbstBeteiligung)
        TextBoxZuzahlg1.Invalidate()
        End Using

    End Sub

    ''' <summary>
    ''' Prices the second Heilmittel line. save includes this line only when TextBoxHeilmittelMenge2
    ''' is not empty.
    ''' </summary>
    Private Sub TextBoxLeistung2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung2.ButtonCustomClick
        Dim aktEintrag As Integer
        Dim gesamtpreis As Double
        Dim einzelpreis As Double
        Dim selbstBeteiligung As Double
        Dim menge As Double

        If CheckDataForHeilmittel() = False Then Exit Sub
        If SuperValidatorCheckHMMenge2.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlSekundaereHM)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlSekundaereHM)
        End If

        Using oSelectLeistung As New FormSelectLeistungOnlyNeu("PHYSIO")
        If oSelectLeistung.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then Exit Sub
        oSelectLeistung.ShowDialog()
        If String.IsNullOrEmpty(oSelectLeistung.ResultLeistung) Then Exit Sub

        aktEintrag = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

        Dim resultLeistung As String = oSelectLeistung.ResultLeistung
        Dim abrechnungsSatze() As String = sql.SQL.LoadAbrechnungssatz(resultLeistung)
        Dim istSelbstBetetiligung As String = sql.SQL.LoadSelbstbeteiligung(resultLeistung)
        einzelpreis = abrechnungsSatze(aktEintrag)
        Try
            menge = Convert.ToDouble(TextBoxHeilmittelMenge2.Text)
        Catch ex As Exception
            menge = 0
        End Try
        gesamtpreis = menge * einzelpreis


        ' Same co-payment rule: 10 percent of the unit price per unit, only for services flagged
        ' "J" on a fee-liable prescription.
        If istSelbstBetetiligung.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
            selbstBeteiligung = (((einzelpreis * 10) / 100))
            selbstBeteiligung = selbstBeteiligung * menge
        Else
            selbstBeteiligung = 0
        End If

        TextBoxLeistung2.Text = oSelectLeistung.ResultLeistung
        TextBoxHeilmittelBeschreibung2.Text = oSelectLeistung.ResultBeschreibung
        TextBoxEPreis2.Text = ReformatDoubleDE(einzelpreis)
        TextBoxGPreis2.Text = ReformatDoubleDE(gesamtpreis)
        TextBoxZuzahlg2.Text = ReformatDoubleDE(selbstBeteiligung)
        End Using

    End Sub

    ''' <summary>
    ''' Chooses between creating and changing the therapy report by comparing the button caption
    ''' with the text set in copyGridDataIntoDetail.
    ''' </summary>
    Private Sub ButtonArztberichtAnlegen_Click(sender As Object, e As EventArgs) Handles ButtonArztberichtAnlegen.Click

        If ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen" Then
            ' A new report is filled from the Therapiebericht.rtf template under
            ' Therapiebericht_Path. The returned text is also written into grid column 7, so
            ' reloading the row shows that a report now exists.
            Dim _berichtText As String = berichtStart.fillReport(__VerordnungIDX, Therapiebericht_Path & "\Therapiebericht.rtf", True)
            TextBoxArztbericht.Text = _berichtText
            Dim activeRow As Integer = getActiveRowIdx(SuperGridControl1)
            setCellContent(SuperGridControl1, activeRow, 7, _berichtText)
            LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
            ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
        Else

            ' For an existing report, the stored text is passed to fillReport with False, and the
            ' return value is not used.
            berichtStart.fillReport(__VerordnungIDX, TextBoxArztbericht.Text.Trim(" "c), False)
        End If
    End Sub

End Class
