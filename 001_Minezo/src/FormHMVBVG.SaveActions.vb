' Saves a Verordnung with up to four Heilmittel entries and its treatment appointments, and
' handles the form's price lookup, entry deletion, report, barcode and grid navigation actions.
' save() is the main path. After validation it either inserts a new Verordnung, its entries and
' one appointment per unit of the first entry's quantity, or it updates the existing Verordnung
' and inserts or updates each entry. The choice for each entry depends on whether its stored index
' is still 0. The fields HeilmittelIDX_1, HeilmittelIDX_2, HeilmittelIDX_Hausbesuch,
' HeilmittelIDX_Hausbesuch2 and HeilmittelIDX_Verwaltung tie the form's entry slots to database
' rows and are shared by save() and the delete handler. The status checkboxes write to the
' database as soon as they change, independent of save().
Imports Minezo.sql
Imports Minezo.tools
Imports VerordnugVorlagen
Imports Zen.Barcode
Imports Minezo.HMVSql

Partial Public Class FormHMVBVG
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' save Data
    ''' </summary>
    ''' <remarks></remarks>
    Private Function save() As Boolean

        ' Holds the entries to store. It starts with one element and grows by one for each
        ' optional slot filled, so hms.Length always equals hmscnt after the collection steps.
        Dim hms(0) As sHeilmittel
        Dim hmscnt As Integer = 0

        ' Nothing is written unless the save validator passes. The incomplete-data hint is shown
        ' on failure and removed on success, so it never outlasts a successful save.
        If Not SuperValidatorSave.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_DatenUnvollstaendig)
            Return False
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_DatenUnvollstaendig)
        End If

        ' The cancel-edit button is disabled before any database work, since after a save there is
        ' no pending edit left to cancel.
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        ' _NeueVerordnung picks the insert path. Otherwise VerordnungIDX names the existing record
        ' to update.
        If _NeueVerordnung Then

            ToolStripButtonNeueVerordnung1.Enabled = True
            'NeueVerordnung
            Dim VerordnungsID = HMVSql.InsertVerordnung(copyVerordnungsdataIntoStruct())

            ' Slot 1 is always collected. Slots 2 to 4 are collected only when their quantity text
            ' box is non-empty, so a cleared slot is simply left out.
            hms(hmscnt) = copyHeilmitteldataIntoStruct(1, VerordnungsID)
            hmscnt += 1

            ' The appointment count comes only from the first entry's Anzahl. For example, Anzahl
            ' 10 leads to ten InsertBehandlungstermin calls further down.
            Dim Mengen As Integer = hms(0).Anzahl

            ' ReDim Preserve grows hms by one element and keeps the existing entries. With slots
            ' 1, 2 and 4 filled, the array ends up with three elements.
            If TextBoxHeilmittelMenge2.Text <> "" Then

                ReDim Preserve hms(hmscnt)
                hms(hmscnt) = copyHeilmitteldataIntoStruct(2, VerordnungsID)
                hmscnt += 1
            End If

            If TextBoxMengeHausbesuch.Text <> "" Then

                ReDim Preserve hms(hmscnt)
                hms(hmscnt) = copyHeilmitteldataIntoStruct(3, VerordnungsID)
                hmscnt += 1
            End If

            If TextBoxMengeHausbesuch2.Text <> "" Then

                ReDim Preserve hms(hmscnt)
                hms(hmscnt) = copyHeilmitteldataIntoStruct(4, VerordnungsID)
                hmscnt += 1
            End If


            Dim Behandlungstermine As HMVSql.sTermin
            Dim BehandlungsterminIDX As Integer = 0
            Dim Therapeut As String = ""

            ' Each entry is inserted, and the returned index is remembered in the form field
            ' matching its HMType. These fields let a later edit update the same rows instead of
            ' inserting duplicates.
            For i = 0 To hms.Length - 1
                Dim hmsidx = InsertHeilmittel(hms(i))

                ' The index of the HMType 0 entry is also the key under which the appointments are
                ' stored. It stays 0 if no entry has HMType 0.
                If hms(i).HMType = 0 Then
                    BehandlungsterminIDX = hmsidx
                    HeilmittelIDX_1 = hmsidx
                End If
                If hms(i).HMType = 1 Then
                    HeilmittelIDX_2 = hmsidx
                End If
                If hms(i).HMType = 2 Then
                    HeilmittelIDX_Hausbesuch = hmsidx
                End If
                If hms(i).HMType = 3 Then
                    HeilmittelIDX_Hausbesuch2 = hmsidx
                End If
                If hms(i).HMType = 4 Then
                    HeilmittelIDX_Verwaltung = hmsidx
                End If

                ' The name comes from the patient selector and is the same on every pass, so only
                ' the last assignment matters.
                Therapeut = UcPatientSelector1.Vorname & " " & UcPatientSelector1.Nachname

            Next i

            ' One appointment struct is built once and inserted Mengen times, so all new
            ' appointments share the same data. Mengen of 0 or less inserts none.
            Behandlungstermine = copyTermindataIntoStruct(BehandlungsterminIDX, Therapeut)

            ' The return value of InsertBehandlungstermin is stored in tidx but not used further.
            For i = 0 To Mengen - 1
                Dim tidx As Object
                tidx = InsertBehandlungstermin(Behandlungstermine)
            Next i

            LoadTermineIntoDetail(VerordnungsID)
            SuperGridControl1.Enabled = True

            ' Only the new Verordnung is loaded into the grid. Its row is activated and the grid
            ' is scrolled to the bottom so the new record is visible and selected.
            Dim row = HMVSql.FillGrid(SelectOne(VerordnungsID), SuperGridControl1)

            If row IsNot Nothing Then
                row.SetActive(True)
                SuperGridControl1.PrimaryGrid.ScrollToBottom()
            End If

        Else
            ' The edit path updates the Verordnung under VerordnungIDX and rebuilds the entry list
            ' the same way as the insert path. No appointments are created here.
            HMVSql.UpdateVerordnung(copyVerordnungsdataIntoStruct, VerordnungIDX)
            hmscnt = 0
            hms(hmscnt) = copyHeilmitteldataIntoStruct(1, VerordnungIDX)
            hmscnt += 1

            If TextBoxHeilmittelMenge2.Text <> "" Then

                ReDim Preserve hms(hmscnt)
                hms(hmscnt) = copyHeilmitteldataIntoStruct(2, VerordnungIDX)
                hmscnt += 1
            End If


            If TextBoxMengeHausbesuch.Text <> "" Then

                ReDim Preserve hms(hmscnt)
                hms(hmscnt) = copyHeilmitteldataIntoStruct(3, VerordnungIDX)
                hmscnt += 1
            End If

            If TextBoxMengeHausbesuch2.Text <> "" Then

                ReDim Preserve hms(hmscnt)
                hms(hmscnt) = copyHeilmitteldataIntoStruct(4, VerordnungIDX)
                hmscnt += 1
            End If


            'update heilmittel
            For i = 0 To hms.Length - 1
                ' A slot whose stored index is 0 has never been saved or was deleted by the delete
                ' handler, so it is inserted and its new index kept. Otherwise the existing row is
                ' updated.
                Select Case hms(i).HMType
                    Case "0"
                        If HeilmittelIDX_1 = 0 Then
                            HeilmittelIDX_1 = HMVSql.InsertHeilmittel(hms(i))
                        Else
                            HMVSql.UpdateHeilmittel(hms(i), HeilmittelIDX_1)
                        End If

                    Case "1"
                        If HeilmittelIDX_2 = 0 Then

                            HeilmittelIDX_2 = HMVSql.InsertHeilmittel(hms(i))
                        Else
                            HMVSql.UpdateHeilmittel(hms(i), HeilmittelIDX_2)
                        End If

                    Case "2"
                        If HeilmittelIDX_Hausbesuch = 0 Then

                            HeilmittelIDX_Hausbesuch = HMVSql.InsertHeilmittel(hms(i))
                        Else
                            HMVSql.UpdateHeilmittel(hms(i), HeilmittelIDX_Hausbesuch)
                        End If

                    Case "3"
                        If HeilmittelIDX_Hausbesuch2 = 0 Then

                            HeilmittelIDX_Hausbesuch2 = HMVSql.InsertHeilmittel(hms(i))
                        Else
                            HMVSql.UpdateHeilmittel(hms(i), HeilmittelIDX_Hausbesuch2)
                        End If

                    Case "4"
                        If HeilmittelIDX_Verwaltung = 0 Then

                            HeilmittelIDX_Verwaltung = HMVSql.InsertHeilmittel(hms(i))
                        Else
                            HMVSql.UpdateHeilmittel(hms(i), HeilmittelIDX_Verwaltung)
                        End If

                End Select

            Next i

            'reset Grid
            tools.SuperGrid.setRowCrean(SuperGridControl1, tools.SuperGrid.getActiveRowIdx(SuperGridControl1))
            ' The active grid row is passed to setRowCrean before refreshTable reloads the grid
            ' contents.
            refreshTable()
        End If
        ' Both flags are cleared and the form is put back into read-only mode on either path. The
        ' method returns True only after validation passed.
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        disableEdit()
        Return True
    End Function

    ''' <summary>
    ''' The result of save() is ignored here. On a failed validation the hint text is the only
    ''' feedback.
    ''' </summary>
    Private Sub ToolStripButtonSichern_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSpeichern1.Click
        save()
    End Sub

    ''' <summary>
    ''' Starts an edit of the current record. The flag is set, the active grid row is marked with
    ''' setRowDirty, and the input controls are enabled.
    ''' </summary>
    Private Sub ToolStripButtonAendern_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonBearbeiten1.Click
        _GeaenderteVerordnung = True
        Dim actrow = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
        tools.SuperGrid.setRowDirty(SuperGridControl1, actrow)
        enableEdit()
    End Sub

    ''' <summary>
    ''' Returns True only when both the patient validator and the doctor validator pass. Each pass
    ''' subtracts 1 from patseth and each failure adds 1.
    ''' </summary>
    Private Function CheckDataForHeilmittel() As Boolean

        Dim patseth As Integer = 0
        Dim norf As Boolean = False

        If Not SuperValidatorCheckPatient.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_PatientAuswaehlen)
            patseth += 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_PatientAuswaehlen)
            patseth -= 1
        End If

        If Not SuperValidatorCheckArzt.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_ArztAuswaehlen)
            patseth += 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ArztAuswaehlen)
            patseth -= 1
        End If

        ' The trace for patseth is: both pass gives -2, so the method returns True; one passes
        ' gives 0, and both fail gives 2, so it returns False. The matching hint is set or removed
        ' for each check.
        If patseth >= 0 Then
            norf = False
        Else
            norf = True
        End If
        Return norf
    End Function

    ''' <summary>
    ''' Fills the second Hausbesuch slot. The handler requires patient and doctor, a valid quantity
    ''' and a service chosen in the selection dialog. It then derives unit price, total and
    ''' co-payment.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch2_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxLeistungHausbesuch2.ButtonCustomClick


        If Not CheckDataForHeilmittel() Then

            Exit Sub
        End If

        If Not SuperValidatorCheckMengeHausbesuch2.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
        End If

        Dim FormNeu As New FormSelectLeistungOnlyNeu
        Dim ergebnis As String

        Dim idx As Integer
        Dim ePreis As Double
        Dim gPreis As Double
        Dim Zuzahl As Double
        Dim Selbstbet As String
        Dim menge As Double

        ' The dialog is shown only when checkIfPatientHasVsaetze returns True for the Kasse IK and
        ' the patient. Otherwise the handler does nothing.
        If FormNeu.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, PatientIDX) Then
            FormNeu.ShowDialog()
            ' An empty ResultLeistung means no service was chosen. The dialog is disposed and the
            ' fields stay as they were.
            If String.IsNullOrEmpty(FormNeu.ResultLeistung) Then FormNeu.Dispose() : Exit Sub
            ' The patient's rate index picks which element of the Abrechnungssatz array is the
            ' unit price.
            idx = sql.SQL.LoadVSatzForPatientNo(PatientIDX)
            ergebnis = FormNeu.ResultLeistung
            Dim aps As String() = sql.SQL.LoadAbrechnungssatz(ergebnis)
            Selbstbet = sql.SQL.LoadSelbstbeteiligung(ergebnis)
            ePreis = aps(idx)
            Try
                ' A quantity that cannot be converted counts as 0, so total and co-payment become
                ' 0 while the unit price is still shown.
                menge = System.Convert.ToDouble(TextBoxMengeHausbesuch2.Text)
            Catch ex As Exception
                menge = 0.0
            End Try

            ' The total is the quantity times the unit price. For example, 4 units at 25.50 give
            ' 102.00.
            gPreis = menge * ePreis
            ' A co-payment applies only when the service's Selbstbeteiligung is "J" and the
            ' patient is marked liable. It is 10 % of the unit price per unit, so 25.50 and 4
            ' units give 2.55 × 4 = 10.20.
            If Selbstbet.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked Then
                Zuzahl = ePreis * 10 / 100
                Zuzahl = Zuzahl * menge
            Else
                Zuzahl = 0.0
            End If

            TextBoxLeistungHausbesuch2.Text = FormNeu.ResultLeistung
            TextBoxBeschrHausbesuch2.Text = FormNeu.ResultBeschreibung
            TextBoxEPreisHausbesuch2.Text = tools.ReformatDoubleDE(ePreis)
            TextBoxGPreisHausbesuch2.Text = tools.ReformatDoubleDE(gPreis)
            TextBoxZuzahlHausbesuch2.Text = tools.ReformatDoubleDE(Zuzahl)
            FormNeu.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Does the same as the second Hausbesuch handler for the first Hausbesuch slot, using
    ''' TextBoxMengeHausbesuch as the quantity.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxLeistungHausbesuch.ButtonCustomClick

        If Not CheckDataForHeilmittel() Then

            Exit Sub
        End If

        If Not SuperValidatorCheckMengeHausbesuch.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
        End If


        Dim FormNeu As New FormSelectLeistungOnlyNeu
        Dim ergebnis As String

        Dim idx As Integer
        Dim ePreis As Double
        Dim gPreis As Double
        Dim Zuzahl As Double
        Dim Selbstbet As String
        Dim menge As Double

        If FormNeu.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, PatientIDX) Then

            FormNeu.ShowDialog()
            If String.IsNullOrEmpty(FormNeu.ResultLeistung) Then FormNeu.Dispose() : Exit Sub
            idx = sql.SQL.LoadVSatzForPatientNo(PatientIDX)
            ergebnis = FormNeu.ResultLeistung
            Dim aps As String() = sql.SQL.LoadAbrechnungssatz(ergebnis)
            Selbstbet = sql.SQL.LoadSelbstbeteiligung(ergebnis)
            ePreis = aps(idx)
            Try
                menge = System.Convert.ToDouble(TextBoxMengeHausbesuch.Text)
            Catch ex As Exception
                menge = 0.0
            End Try

            gPreis = menge * ePreis
            If Selbstbet.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked Then
                Zuzahl = ePreis * 10 / 100
                Zuzahl = Zuzahl * menge
            Else
                Zuzahl = 0.0
            End If

            TextBoxLeistungHausbesuch.Text = FormNeu.ResultLeistung
            TextBoxBeschrHausbesuch.Text = FormNeu.ResultBeschreibung
            TextBoxEPreisHausbesuch.Text = tools.ReformatDoubleDE(ePreis)
            TextBoxGPreisHausbesuch.Text = tools.ReformatDoubleDE(gPreis)
            TextBoxZuzahlHausbesuch.Text = tools.ReformatDoubleDE(Zuzahl)
            FormNeu.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Does the same for the first Heilmittel slot, using TextBoxHeilmittelMenge1 as the quantity
    ''' and SuperValidatorCheckHMMenge1 to check it.
    ''' </summary>
    Private Sub TextBoxLeistung1_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxLeistung1.ButtonCustomClick

        If Not CheckDataForHeilmittel() Then
            Exit Sub
        End If

        If Not SuperValidatorCheckHMMenge1.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlPrimaereHM)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlPrimaereHM)
        End If


        Dim FormNeu As New FormSelectLeistungOnlyNeu
        Dim ergebnis As String

        Dim idx As Integer
        Dim ePreis As Double
        Dim gPreis As Double
        Dim Zuzahl As Double
        Dim Selbstbet As String
        Dim menge As Double

        ' Unlike the other three slots, this check passes TextBoxXSelectBG.Text as the first
        ' argument instead of TextBoxKasseIK.Text.
        If FormNeu.checkIfPatientHasVsaetze(TextBoxXSelectBG.Text, PatientIDX) Then
            FormNeu.ShowDialog()
            If String.IsNullOrEmpty(FormNeu.ResultLeistung) Then FormNeu.Dispose() : Exit Sub
            idx = sql.SQL.LoadVSatzForPatientNo(PatientIDX)
            ergebnis = FormNeu.ResultLeistung
            Dim aps As String() = sql.SQL.LoadAbrechnungssatz(ergebnis)
            Selbstbet = sql.SQL.LoadSelbstbeteiligung(ergebnis)
            ePreis = aps(idx)

            Try
                menge = System.Convert.ToDouble(TextBoxHeilmittelMenge1.Text)
            Catch ex As Exception
                menge = 0.0
            End Try

            gPreis = menge * ePreis
            If Selbstbet.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked Then

                Zuzahl = ePreis * 10 / 100
                Zuzahl = Zuzahl * menge
            Else
                Zuzahl = 0.0
            End If

            TextBoxLeistung1.Text = FormNeu.ResultLeistung
            TextBoxHeilmittelBeschreibung1.Text = FormNeu.ResultBeschreibung
            TextBoxEPreis1.Text = tools.ReformatDoubleDE(ePreis)
            ' Each price box is invalidated after its text is set, so it is redrawn at once.
            TextBoxEPreis1.Invalidate()
            TextBoxGPreis1.Text = tools.ReformatDoubleDE(gPreis)
            TextBoxGPreis1.Invalidate()
            TextBoxZuzahlg1.Text = tools.ReformatDoubleDE(Zuzahl)
            TextBoxZuzahlg1.Invalidate()
            FormNeu.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Does the same for the second Heilmittel slot, using TextBoxHeilmittelMenge2 and its own
    ''' validator and hint.
    ''' </summary>
    Private Sub TextBoxLeistung2_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxLeistung2.ButtonCustomClick

        If Not CheckDataForHeilmittel() Then
            Exit Sub
        End If

        If Not SuperValidatorCheckHMMenge2.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlSekundaereHM)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlSekundaereHM)
        End If

        Dim FormNeu As New FormSelectLeistungOnlyNeu
        Dim ergebnis As String

        Dim idx As Integer
        Dim ePreis As Double
        Dim gPreis As Double
        Dim Zuzahl As Double
        Dim Selbstbet As String
        Dim menge As Double

        If FormNeu.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, PatientIDX) Then
            FormNeu.ShowDialog()
            If String.IsNullOrEmpty(FormNeu.ResultLeistung) Then FormNeu.Dispose() : Exit Sub
            idx = sql.SQL.LoadVSatzForPatientNo(PatientIDX)
            ergebnis = FormNeu.ResultLeistung
            Dim aps As String() = sql.SQL.LoadAbrechnungssatz(ergebnis)
            Selbstbet = sql.SQL.LoadSelbstbeteiligung(ergebnis)
            ePreis = aps(idx)
            Try
                menge = System.Convert.ToDouble(TextBoxHeilmittelMenge2.Text)
            Catch ex As Exception
                menge = 0.0
            End Try

            gPreis = menge * ePreis
            If Selbstbet.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked Then
                Zuzahl = ePreis * 10 / 100
                Zuzahl = Zuzahl * menge
            Else
                Zuzahl = 0.0
            End If

            TextBoxLeistung2.Text = FormNeu.ResultLeistung
            TextBoxHeilmittelBeschreibung2.Text = FormNeu.ResultBeschreibung
            TextBoxEPreis2.Text = tools.ReformatDoubleDE(ePreis)
            TextBoxGPreis2.Text = tools.ReformatDoubleDE(gPreis)
            TextBoxZuzahlg2.Text = tools.ReformatDoubleDE(Zuzahl)
            FormNeu.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' The button caption serves as the state. While it reads "Therapiebericht anlegen", a report
    ''' is filled from Therapiebericht.rtf in Therapiebericht_Path and stored in the text box and in
    ''' grid column 7. After that the caption changes, so later clicks take the other branch.
    ''' </summary>
    Private Sub ButtonArztberichtAnlegen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonArztberichtAnlegen.Click
        If ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen" Then
            Dim bericht = berichtStart.fillReport(VerordnungIDX, Jalnevan.Therapiebericht_Path & "\" & "Therapiebericht.rtf", True)
            TextBoxArztbericht.Text = bericht
            Dim rowidx = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
            tools.SuperGrid.setCellContent(SuperGridControl1, rowidx, 7, bericht)
            LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
            ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
        Else
            ' This branch passes the trimmed text box content and False to fillReport instead of
            ' the template path, and leaves the return value unused.
            berichtStart.fillReport(VerordnungIDX, TextBoxArztbericht.Text.Trim(" "), False)
        End If
    End Sub

    ''' <summary>
    ''' Shows the ID between asterisks in the label and draws it as a Code 128 barcode with
    ''' checksum, using a bar height of 40 and a scale of 2.
    ''' </summary>
    Private Sub createBarcode128(ByVal Verordnung_ID As String)
        LabelVerordnungNr.Text = "*" & Verordnung_ID & "*"

        Dim Barcode_Typ As Zen.Barcode.Code128BarcodeDraw
        Barcode_Typ = BarcodeDrawFactory.Code128WithChecksum

        ' For an empty or Nothing ID no image is drawn, so any barcode already in the picture box
        ' stays.
        If Verordnung_ID <> "" And Verordnung_ID IsNot Nothing Then
            PictureBoxBarCode.Image = Barcode_Typ.Draw(Verordnung_ID.ToString, 40, 2)
        End If
    End Sub

    ''' <summary>
    ''' Writes one status column of the current Verordnung straight to the database, outside save().
    ''' Boolean.ToString gives 'True' or 'False', so ("abgerechnet", True) produces SET
    ''' abgerechnet='True' WHERE IDX = the current VerordnungIDX.
    ''' </summary>
    Public Sub UpdateVerwaltungInfo(spalte As String, f As Boolean)

        Dim aktion As String = ""

        aktion &= spalte & "='" & f.ToString & "'"


        Dim sqlStr As String = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET "
        sqlStr &= aktion
        sqlStr &= " WHERE IDX = " & VerordnungIDX.ToString

        sql.SQL.runUpdateAtomicSql("Minezo", sqlStr)

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked. Every change, whether from the user or
    ''' from code, is therefore written to the database at once.
    ''' </summary>
    Private Sub CheckBoxFreigeben_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxFreigeben.CheckedChanged
        UpdateVerwaltungInfo("freigegeben", CheckBoxFreigeben.Checked)
    End Sub

    Private Sub CheckBoxabgerechnet_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxabgerechnet.CheckedChanged
        UpdateVerwaltungInfo("abgerechnet", CheckBoxabgerechnet.Checked)
    End Sub

    Private Sub CheckBoxselbstzahler_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxselbstzahler.CheckedChanged
        UpdateVerwaltungInfo("selbstzahler", CheckBoxselbstzahler.Checked)
    End Sub


    ''' <summary>
    ''' Recalculates total and co-payment when any of the four quantity boxes changes. Each box's
    ''' Tag (0 to 3) selects which slot's unit price, service and result boxes to use.
    ''' </summary>
    Private Sub TextBoxHeilmittelMenge_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxMengeHausbesuch.TextChanged, TextBoxMengeHausbesuch2.TextChanged, TextBoxHeilmittelMenge1.TextChanged, TextBoxHeilmittelMenge2.TextChanged
        Dim stxt As String = sender.Text
        Dim anz As Integer = 0

        ' A disabled box is skipped, so text set while editing is off leaves the price fields
        ' untouched.
        If sender.enabled = False Then
            Exit Sub
        End If

        Try
            ' Text that is not a whole number in Int16 range, including an empty string, throws
            ' and ends the handler, so the earlier totals remain. A quantity of 0 likewise leaves
            ' them unchanged.
            anz = System.Convert.ToInt16(stxt)
        Catch ex As Exception
            Exit Sub
        End Try

        If anz = 0 Then
            Exit Sub
        End If

        ' In each case a unit price box that cannot be parsed ends the handler without updating
        ' anything. The co-payment rate is decided by ZuzahlungPflichtig from the slot's service
        ' text and the liable checkbox.
        Select Case sender.tag
            Case 0
                Dim ep As Double

                Try
                    ep = System.Convert.ToDouble(TextBoxEPreis1.Text)
                Catch ex As Exception

                    Exit Sub
                End Try
                ' Example: quantity 10 and unit price 30 give a total of 300 and a co-payment of 3
                ' × 10 = 30. The 10 % applies only when the service allows self-payment and the patient is liable.
                Dim g As Double = anz * ep

                Dim zu As Double = 0.0
                If ZuzahlungPflichtig(TextBoxLeistung1.Text, CheckBoxGebPflichtig.Checked) Then
                    zu = ep * 10 / 100
                End If
                zu = zu * anz
                TextBoxGPreis1.Text = tools.ReformatDoubleDE(g)
                TextBoxZuzahlg1.Text = tools.ReformatDoubleDE(zu)
            Case 1
                Dim ep As Double
                Try
                    ep = System.Convert.ToDouble(TextBoxEPreis2.Text)
                Catch ex As Exception

                    Exit Sub
                End Try
                Dim g As Double = anz * ep

                Dim zu As Double = 0.0
                If ZuzahlungPflichtig(TextBoxLeistung2.Text, CheckBoxGebPflichtig.Checked) Then
                    zu = ep * 10 / 100
                End If
                zu = zu * anz
                TextBoxGPreis2.Text = tools.ReformatDoubleDE(g)
                TextBoxZuzahlg2.Text = tools.ReformatDoubleDE(zu)

            Case 2

                Dim ep As Double
                Try
                    ep = System.Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
                Catch ex As Exception
                    Exit Sub
                End Try

                Dim g As Double = anz * ep

                Dim zu As Double = 0.0
                If ZuzahlungPflichtig(TextBoxLeistungHausbesuch.Text, CheckBoxGebPflichtig.Checked) Then
                    zu = ep * 10 / 100
                End If
                zu = zu * anz
                TextBoxGPreisHausbesuch.Text = tools.ReformatDoubleDE(g)
                TextBoxZuzahlHausbesuch.Text = tools.ReformatDoubleDE(zu)
            Case 3

                Dim ep As Double
                Try
                    ep = System.Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
                Catch ex As Exception
                    Exit Sub
                End Try

                Dim g As Double = anz * ep

                Dim zu As Double = 0.0
                If ZuzahlungPflichtig(TextBoxLeistungHausbesuch2.Text, CheckBoxGebPflichtig.Checked) Then
                    zu = ep * 10 / 100
                End If
                zu = zu * anz
                TextBoxGPreisHausbesuch2.Text = tools.ReformatDoubleDE(g)
                TextBoxZuzahlHausbesuch2.Text = tools.ReformatDoubleDE(zu)
        End Select


    End Sub


    ''' <summary>
    ''' Only the delete pictures 2, 3 and 4 are wired to this handler. The Tag ("0" to "3") picks
    ''' the slot whose database row is deleted and whose input boxes are cleared.
    ''' </summary>
    Private Sub PictureBoxHMDelete1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxHMDelete2.Click, PictureBoxHMDelete3.Click, PictureBoxHMDelete4.Click

        Dim sqlStr As String = "DELETE FROM [DALDEMEX].[dbo].[Heilmittel] WHERE IDX = "

        Select Case sender.tag
            Case "0"
                sqlStr &= HeilmittelIDX_1.ToString
                ' The stored index is reset to 0, so the next save inserts a new row for this slot
                ' if it is filled again. If its quantity box stays empty, save leaves the slot
                ' out. That rule applies only to slots 2 to 4, since slot 1 is always collected.
                HeilmittelIDX_1 = 0
                TextBoxHeilmittelMenge1.Text = ""
                TextBoxLeistung1.Text = ""
                TextBoxHeilmittelBeschreibung1.Text = ""
                TextBoxEPreis1.Text = ""
                TextBoxGPreis1.Text = ""
                TextBoxZuzahlg1.Text = ""
            Case "1"
                sqlStr &= HeilmittelIDX_2.ToString
                HeilmittelIDX_2 = 0
                TextBoxHeilmittelMenge2.Text = ""
                TextBoxLeistung2.Text = ""
                TextBoxHeilmittelBeschreibung2.Text = ""
                TextBoxEPreis2.Text = ""
                TextBoxGPreis2.Text = ""
                TextBoxZuzahlg2.Text = ""
            Case "2"
                sqlStr &= HeilmittelIDX_Hausbesuch.ToString
                HeilmittelIDX_Hausbesuch = 0
                TextBoxMengeHausbesuch.Text = ""
                TextBoxLeistungHausbesuch.Text = ""
                TextBoxBeschrHausbesuch.Text = ""
                TextBoxEPreisHausbesuch.Text = ""
                TextBoxGPreisHausbesuch.Text = ""
                TextBoxZuzahlHausbesuch.Text = ""
            Case "3"
                sqlStr &= HeilmittelIDX_Hausbesuch2.ToString
                HeilmittelIDX_Hausbesuch2 = 0
                TextBoxMengeHausbesuch2.Text = ""
                TextBoxLeistungHausbesuch2.Text = ""
                TextBoxBeschrHausbesuch2.Text = ""
                TextBoxEPreisHausbesuch2.Text = ""
                TextBoxGPreisHausbesuch2.Text = ""
                TextBoxZuzahlHausbesuch2.Text = ""

        End Select

        ' The delete runs immediately and does not depend on save(). Clearing the quantity box
        ' also fires the TextChanged handler, which stops at the empty text.
        sql.SQL.runUpdateAtomicSql("Minezo", sqlStr)

    End Sub

    ''' <summary>
    ''' Clicking the row header enables the delete button, while clicking a cell disables it again.
    ''' </summary>
    Private Sub SuperGridControl1_RowClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridRowClickEventArgs) Handles SuperGridControl1.RowClick
        ToolStripButtonLoeschen1.Enabled = True
    End Sub

    Private Sub SuperGridControl1_CellClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellClickEventArgs) Handles SuperGridControl1.CellClick
        ToolStripButtonLoeschen1.Enabled = False
    End Sub

    ''' <summary>
    ''' Activates the first cell of row 0 to move to the first record.
    ''' </summary>
    Private Sub ToolStripButtonErster_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonErster.Click
        Dim firstcell = SuperGridControl1.PrimaryGrid.GetCell(0, 0)
        firstcell.SetActive()

    End Sub

    ''' <summary>
    ''' Activates the first cell of the last row, at index Rows.Count - 1.
    ''' </summary>
    Private Sub ToolStripButtonLetzter_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonLetzter.Click
        Dim anz = SuperGridControl1.PrimaryGrid.Rows.Count
        Dim firstcell = SuperGridControl1.PrimaryGrid.GetCell(anz - 1, 0)
        firstcell.SetActive()

    End Sub

    ''' <summary>
    ''' Moves up one row only when the active row is not already the first one.
    ''' </summary>
    Private Sub ToolStripButtonVorheriger_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonVorheriger.Click
        Dim actrow = SuperGridControl1.ActiveRow.Index
        If actrow > 0 Then
            Dim firstcell = SuperGridControl1.PrimaryGrid.GetCell(actrow - 1, 0)
            firstcell.SetActive()
        End If

    End Sub

    ''' <summary>
    ''' Moves down one row only when the active row is below the last index, Rows.Count - 1.
    ''' </summary>
    Private Sub ToolStripButtonNaechster_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNaechster.Click
        Dim maxrows = SuperGridControl1.PrimaryGrid.Rows.Count - 1
        Dim actrow = SuperGridControl1.ActiveRow.Index
        If actrow < maxrows Then
            Dim firstcell = SuperGridControl1.PrimaryGrid.GetCell(actrow + 1, 0)
            firstcell.SetActive()
        End If

    End Sub

    ''' <summary>
    ''' Prints only the barcode on the hmv18 form. The listed data fields are set to empty strings
    ''' and Code39 carries VerordnungIDX.
    ''' </summary>
    Private Sub BarcodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeToolStripMenuItem.Click

        Dim daten As hmv18Data

        daten.IK = ""
        daten.GesamtZuzahlg = ""
        daten.GesamtBrutto = ""
        daten.HeilmittelPosNr_1 = ""
        daten.Faktor_1 = ""
        daten.HeilmittelPosNr_2 = ""
        daten.Faktor_2 = ""
        daten.HeilmittelPosNr_3 = ""

        daten.Wegegeld = ""
        daten.Faktor_WG = ""
        daten.Wegegeld_Km = ""

        daten.Hausbesuch_1 = ""
        daten.Faktor_HB1 = ""
        daten.Hausbesuch_2 = ""
        daten.Faktor_HB2 = ""

        daten.RG_Nummer = ""
        daten.Belegnummer = ""
        daten.Code39 = VerordnungIDX.ToString

        Dim formular As New hmv18
        ' The form is positioned with the text and barcode offsets from the printer settings
        ' before it is printed.
        formular.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV18TaxX, JalnevanProperties.HMVPrinterOffsets.HMV18TaxY, JalnevanProperties.HMVPrinterOffsets.HMV18BarX, JalnevanProperties.HMVPrinterOffsets.HMV18BarY)
        formular.print(daten)

    End Sub

    ''' <summary>
    ''' GebFrei and GebPflichtig exclude each other. Checking one unchecks the other, but unchecking
    ''' one does not check the other, so both can be off. The cascaded handler sees an unchecked box
    ''' and does nothing, so no loop occurs.
    ''' </summary>
    Private Sub CheckBoxGebFrei_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGebFrei.CheckedChanged
        If CheckBoxGebFrei.Checked Then
            CheckBoxGebPflichtig.Checked = False
        End If
    End Sub

    Private Sub CheckBoxGebPflichtig_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGebPflichtig.CheckedChanged
        If CheckBoxGebPflichtig.Checked Then
            CheckBoxGebFrei.Checked = False
        End If
    End Sub

End Class
