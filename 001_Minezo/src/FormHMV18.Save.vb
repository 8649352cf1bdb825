' Moves prescription records between the grid and the detail form, and writes new or edited
' prescriptions to the database through HMVSql. A prescription is saved together with up to five
' remedy lines, and a new one also gets its treatment appointments. copyGridDataIntoDetail fills
' the form from one grid row. save either inserts a new record or updates the current one,
' depending on the _NeueVerordnung and _GeaenderteVerordnung flags. createNew, the edit button and
' the cancel button set those flags and switch the grid and edit controls, so save must follow one
' of them. The five ButtonCustomClick handlers look up a service and fill in its unit price, total
' and co-payment.
Imports tools
Imports tools.tools
Imports tools.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class FormHMV18
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills every detail control from the grid row at index gridRow, reading cells by fixed column
    ''' index. It does nothing when the grid has no rows. The value in column 0 is later used as the
    ''' key for loading remedies, appointments and the barcode.
    ''' </summary>
    Private Sub copyGridDataIntoDetail(ByVal gridRow As Integer)
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            Dim iHmKom As Integer
            Dim iPatKom As Integer
            Dim iArztKom As Integer
            Dim iEigentuemerKom As Integer
            Dim iVordatum As Date

            iHmKom = CInt(SuperGrid.getCellContent(SuperGridControl1, gridRow, 0))
            iPatKom = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 1))

            ' Column 32 holds the exemption flag. It is stored in __FreiVerordnung and also drives
            ' the two checkboxes, which are always set opposite to each other. The price handlers
            ' below read CheckBoxGebPflichtig, so this affects later co-payment calculations.
            Dim freiKomm As Boolean = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 32))
            __FreiVerordnung = freiKomm

            If freiKomm = True Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True
            End If
            ' The patient is loaded before the doctor and owner. Each lookup uses its own id
            ' column: 1 for the patient, 2 for the doctor, 31 for the owner.
            Call LoadPatientDataIntoDetail(iPatKom)

            iArztKom = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 2))
            Call LoadArztDataIntoDetail(iArztKom)

            ' An owner cell that cannot be converted to an integer becomes 0, and
            ' LoadEigentuemerIntoDetail is still called with that 0.
            Try
                iEigentuemerKom = Convert.ToInt32(SuperGrid.getCellContent(SuperGridControl1, gridRow, 31))
            Catch ex As Exception
                iEigentuemerKom = 0
            End Try
            Call LoadEigentuemerIntoDetail(iEigentuemerKom)

            ' Date.Parse requires column 3, and later column 26, to contain text that parses as a
            ' date under the current culture. Otherwise an exception escapes from this method.
            iVordatum = Date.Parse(CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 3)))

            Me.TextBoxRezeptDatum.Value = iVordatum
            Me.TextBoxIndikationsschluessel.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 8))
            Me.TextBoxXICD10.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 9))
            Me.TextBoxXDiagnose.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 10))
            Me.TextBoxXBefund.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 15))
            iVordatum = Date.Parse(CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 26)))
            Me.TextBoxBehandlungsbegin.Value = iVordatum
            Me.CheckBoxBVG.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 25))
            Me.CheckBoxUnfall.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 24))
            Me.ComboBoxErstFolgeVerordnung.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 14))
            Me.CheckBoxGruppentherapie.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 23))
            Me.CheckBoxAusserhalbRegelfall.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 22))
            Me.CheckBoxArztbericht.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 6))
            Me.TextBoxArztbericht.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 7))
            ' The label and button caption depend only on whether column 7 (the report text) is
            ' empty. A non-empty report switches the button to "change" mode.
            If Me.TextBoxArztbericht.Text = "" Then
                Me.LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
                Me.ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
            Else
                Me.LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
                Me.ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
            End If
            Me.CheckBoxHausbesuch.Checked = CBool(SuperGrid.getCellContent(SuperGridControl1, gridRow, 12))
            Me.TextBoxEntfernung.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 13))
            ' The travel-cost key is read from the column index stored in __iHMVTyp rather than a
            ' fixed column, so it follows whatever value that field holds when this runs.
            Me.TextBoxFahrtkostenSchluessel.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, __iHMVTyp))
            Me.TextBoxFahrtkostenMenge.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 11))
            Me.TextBoxBemerkung.Text = CStr(SuperGrid.getCellContent(SuperGridControl1, gridRow, 34))


            ' Remedies and appointments are loaded last, both keyed by the column 0 value. The
            ' barcode is then built from that same value's text.
            Call LoadHeilmittelDataIntoDetail(iHmKom)
            Call LoadTermineIntoDetail(iHmKom)

            createBarcode128(iHmKom.ToString)
        End If
    End Sub

    ''' <summary>
    ''' After confirmation, deletes every selected grid row: first from the grid, then from the
    ''' database by the id in its column 0. Afterwards the detail form is cleared and the delete
    ''' button is disabled until something re-enables it.
    ''' </summary>
    Private Sub ToolStripButtonDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonLoeschen1.Click
        Dim iVerordnungID As Integer
        If Jalnevan.UserMessageYesNo("Wollen Sie die Verordnung inclusieve aller Behandlungstermine die mit dieser Verordnung verknüpft sind löschen?", "Löschbestätigung") Then
            Dim activeRow As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)

            Dim gridrows As SelectedElementCollection = SuperGridControl1.GetSelectedRows()
            For i As Integer = 0 To gridrows.Count - 1
                Dim row As GridRow = DirectCast(gridrows(i), GridRow)
                ' A column 0 value that cannot be converted is logged under this method's name,
                ' and the loop continues.
                Try
                    iVerordnungID = Convert.ToInt32(row.Cells(0).Value.ToString)
                Catch ex As Exception
                    logfile.log(ex.ToString, "Convertierungsfehler in HMV18.vb. ToolStripButtonDelete_Click")
                End Try

                ' The row is marked deleted and purged from the grid before
                ' HMVSql.DeleteVerordnungFromDB runs.
                row.IsDeleted = True
                row.PurgeDeletedRows()
                Call HMVSql.DeleteVerordnungFromDB(iVerordnungID)
            Next
            Call clearAllTextBoxes()
            ToolStripButtonLoeschen1.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Lets other code preset the prescription date on the form.
    ''' </summary>
    Public Sub setVDatum(d As Date)
        TextBoxRezeptDatum.Value = d
    End Sub

    ''' <summary>
    ''' Puts the form into "new prescription" mode. Setting _NeueVerordnung makes save take the
    ''' insert path. Disabling the grid keeps the user from selecting another row, and so reloading
    ''' the detail controls, while the new entry is edited.
    ''' </summary>
    Public Sub createNew()
        _NeueVerordnung = True
        Me.ToolStripButtonSpeichern1.Enabled = True
        Me.SuperGridControl1.Enabled = False
        Me.ToolStripButtonNeueVerordnung1.Enabled = False
        Me.ToolStripButtonBearbeitenAbbrechen1.Enabled = True
        Call clearAllTextBoxes()
        Call enableEdit()
    End Sub

    Private Sub ToolStripButtonNeueVerordnung_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonNeueVerordnung1.Click
        Call createNew()
    End Sub
    ''' <summary>
    ''' Leaves both new and edit mode, re-enables the grid, and reloads the active grid row into the
    ''' detail controls. Any unsaved changes in the form are overwritten by the stored row.
    ''' </summary>
    Private Sub ToolStripButtonAbbrechen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonBearbeitenAbbrechen1.Click
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        Me.SuperGridControl1.Enabled = True
        Me.ToolStripButtonNeueVerordnung1.Enabled = True
        Me.ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        disableEdit()
        Dim zaehler As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)
        copyGridDataIntoDetail(zaehler)
    End Sub
    ''' <summary>
    ''' Validates the form, then saves either a new prescription (insert path) or the current one
    ''' (update path). If validation fails, it shows the "incomplete data" hint and returns False
    ''' without touching flags or controls. Both successful paths end by clearing the mode flags,
    ''' disabling editing and returning True.
    ''' </summary>
    Private Function save() As Boolean
        ' hmArray starts with one element, because the first remedy line is always saved. It grows
        ' by one with ReDim Preserve for each optional line that has a non-empty quantity box.
        Dim hmArray(0) As HMVSql.sHeilmittel
        Dim hmCounter As Integer = 0
        If SuperValidatorSave.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_DatenUnvollstaendig)
            Return False
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_DatenUnvollstaendig)
            ToolStripButtonBearbeitenAbbrechen1.Enabled = False
            If _NeueVerordnung = True Then
                ToolStripButtonNeueVerordnung1.Enabled = True
                Dim vdata As HMVSql.sVerordnung
                Dim iMax As Integer
                Dim iAnzahl As Integer
                vdata = copyVerordnungsdataIntoStruct()

                ' The value returned by InsertVerordnung is used as the prescription key for the
                ' remedy lines, the appointment reload, the grid refresh and taxierung.
                iMax = HMVSql.InsertVerordnung(vdata)

                ' Slot 1 is added unconditionally, and its Anzahl sets how many appointments are
                ' created below. Slots 2 to 5 follow only if their quantity text box is non-empty.
                ' For example, with only the first house-visit quantity filled, the array holds
                ' slots 1 and 3 and has length 2.
                hmArray(hmCounter) = copyHeilmitteldataIntoStruct(1, iMax)

                iAnzahl = hmArray(0).Anzahl
                hmCounter = hmCounter + 1
                If (Me.TextBoxHeilmittelMenge2.Text <> "") Then
                    ReDim Preserve hmArray(hmCounter)
                    hmArray(hmCounter) = copyHeilmitteldataIntoStruct(2, iMax)
                    hmCounter = hmCounter + 1
                End If
                If (Me.TextBoxMengeHausbesuch.Text <> "") Then
                    ReDim Preserve hmArray(hmCounter)
                    hmArray(hmCounter) = copyHeilmitteldataIntoStruct(3, iMax)
                    hmCounter = hmCounter + 1
                End If
                If (Me.TextBoxMengeHausbesuch2.Text <> "") Then
                    ReDim Preserve hmArray(hmCounter)
                    hmArray(hmCounter) = copyHeilmitteldataIntoStruct(4, iMax)
                    hmCounter = hmCounter + 1
                End If
                If (Me.TextBoxMengeVerwaltung.Text <> "") Then
                    ReDim Preserve hmArray(hmCounter)
                    hmArray(hmCounter) = copyHeilmitteldataIntoStruct(5, iMax)
                    hmCounter = hmCounter + 1
                End If

                Dim iHeilmittelIDX As Integer = 0
                Dim tPatName As String = ""

                ' Inserts each remedy line. The HMType reported by each struct decides which form
                ' field keeps the returned id, so a later edit on the update path can update these
                ' rows instead of inserting again.
                For i As Integer = 0 To hmArray.Length - 1
                    Dim iTmp As Integer
                    iTmp = HMVSql.InsertHeilmittel(hmArray(i))

                    ' Only the line with HMType 0 sets iHeilmittelIDX, which the appointments are
                    ' linked to. If no struct reports HMType 0, the appointments are built with 0.
                    If hmArray(i).HMType = 0 Then
                        iHeilmittelIDX = iTmp
                        __HeilmittelIDX_1 = iTmp
                    End If
                    If hmArray(i).HMType = 1 Then
                        __HeilmittelIDX_2 = iTmp
                    End If
                    If hmArray(i).HMType = 2 Then
                        __HeilmittelIDX_Hausbesuch = iTmp
                    End If

                    If hmArray(i).HMType = 3 Then
                        __HeilmittelIDX_Hausbesuch2 = iTmp
                    End If
                    If hmArray(i).HMType = 4 Then
                        __HeilmittelIDX_Verwaltung = iTmp
                    End If
                    tPatName = UcPatientSelector1.Vorname & " " & UcPatientSelector1.Nachname
                Next
                ' One appointment struct is built and inserted iAnzahl times. For example, a first
                ' line with Anzahl 6 produces six identical appointment inserts.
                Dim termin As HMVSql.sTermin = copyTermindataIntoStruct(iHeilmittelIDX, tPatName)
                For k As Integer = 0 To iAnzahl - 1
                    HMVSql.InsertBehandlungstermin(termin)
                Next
                Call LoadTermineIntoDetail(iMax)

                ' The grid was disabled by createNew. It is re-enabled before the new record is
                ' fetched with SelectOne and appended. The returned row is made active and
                ' scrolled into view at the bottom.
                Me.SuperGridControl1.Enabled = True
                Dim row As GridRow
                row = HMVSql.FillGrid(HMVSql.SelectOne(iMax), Me.SuperGridControl1)
                If row IsNot Nothing Then
                    row.SetActive(True)
                    Me.SuperGridControl1.PrimaryGrid.ScrollToBottom()
                End If

                taxierung(vdata.Patient, iMax, vdata.Eigentuemer)
            Else
                ' Update path. Overwrites the record with the id in __VerordnungIDX, then builds
                ' hmData with the same slot rules as the insert path.
                Dim vdata As HMVSql.sVerordnung
                vdata = copyVerordnungsdataIntoStruct()
                HMVSql.UpdateVerordnung(vdata, __VerordnungIDX)

                Dim hmData(0) As HMVSql.sHeilmittel
                hmCounter = 0
                hmData(hmCounter) = copyHeilmitteldataIntoStruct(1, __VerordnungIDX)

                Dim iAnzahlHMs As Integer
                iAnzahlHMs = hmData(0).Anzahl
                hmCounter = hmCounter + 1
                If Me.TextBoxHeilmittelMenge2.Text <> "" Then
                    ReDim Preserve hmData(hmCounter)
                    hmData(hmCounter) = copyHeilmitteldataIntoStruct(2, __VerordnungIDX)
                    hmCounter = hmCounter + 1
                End If
                If Me.TextBoxMengeHausbesuch.Text <> "" Then
                    ReDim Preserve hmData(hmCounter)
                    hmData(hmCounter) = copyHeilmitteldataIntoStruct(3, __VerordnungIDX)
                    hmCounter = hmCounter + 1
                End If
                If (Me.TextBoxMengeHausbesuch2.Text <> "") Then
                    ReDim Preserve hmData(hmCounter)
                    hmData(hmCounter) = copyHeilmitteldataIntoStruct(4, __VerordnungIDX)
                    hmCounter = hmCounter + 1
                End If
                If (Me.TextBoxMengeVerwaltung.Text <> "") Then
                    ReDim Preserve hmData(hmCounter)
                    hmData(hmCounter) = copyHeilmitteldataIntoStruct(5, __VerordnungIDX)
                    hmCounter = hmCounter + 1
                End If

                ' For each line, a stored id of 0 means no database row exists yet for that type,
                ' so the line is inserted and its new id is stored. Otherwise the existing row is
                ' updated. Slots left out because their quantity box is empty are not touched, and
                ' no appointments are inserted on this path.
                For i As Integer = 0 To hmData.Length - 1
                    Select Case hmData(i).HMType
                        Case "0"
                            If __HeilmittelIDX_1 = 0 Then
                                __HeilmittelIDX_1 = HMVSql.InsertHeilmittel(hmData(i))
                            Else
                                HMVSql.UpdateHeilmittel(hmData(i), __HeilmittelIDX_1)
                            End If
                        Case "1"
                            If __HeilmittelIDX_2 = 0 Then
                                __HeilmittelIDX_2 = HMVSql.InsertHeilmittel(hmData(i))
                            Else
                                HMVSql.UpdateHeilmittel(hmData(i), __HeilmittelIDX_2)
                            End If
                        Case "2"
                            If __HeilmittelIDX_Hausbesuch = 0 Then
                                __HeilmittelIDX_Hausbesuch = HMVSql.InsertHeilmittel(hmData(i))
                            Else
                                HMVSql.UpdateHeilmittel(hmData(i), __HeilmittelIDX_Hausbesuch)
                            End If
                        Case "3"
                            If __HeilmittelIDX_Hausbesuch2 = 0 Then
                                __HeilmittelIDX_Hausbesuch2 = HMVSql.InsertHeilmittel(hmData(i))
                            Else
                                HMVSql.UpdateHeilmittel(hmData(i), __HeilmittelIDX_Hausbesuch2)
                            End If
                        Case "4"
                            If __HeilmittelIDX_Verwaltung = 0 Then
                                __HeilmittelIDX_Verwaltung = HMVSql.InsertHeilmittel(hmData(i))
                            Else
                                HMVSql.UpdateHeilmittel(hmData(i), __HeilmittelIDX_Verwaltung)
                            End If
                    End Select

                Next

                ' Marks the active grid row with setRowCrean (the edit button had marked it
                ' dirty), then reloads the table.
                setRowCrean(SuperGridControl1, SuperGrid.getActiveRowIdx(SuperGridControl1))
                refreshTable()
            End If
            _NeueVerordnung = False
            _GeaenderteVerordnung = False
            Call disableEdit()
            Return True
        End If
    End Function
    ''' <summary>
    ''' Runs save. Its return value is not used, and a failed validation is reported only through
    ''' the hint text.
    ''' </summary>
    Private Sub ToolStripButtonSichern_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButtonSpeichern1.Click
        Call save()
    End Sub

    ''' <summary>
    ''' Enters edit mode for the active row. _NeueVerordnung is left unchanged, so a save that
    ''' follows takes the update path when that flag is False.
    ''' </summary>
    Private Sub ToolStripButtonAendern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBearbeiten1.Click
        _GeaenderteVerordnung = True
        Dim activeRow As Integer = SuperGrid.getActiveRowIdx(SuperGridControl1)
        setRowDirty(SuperGridControl1, activeRow)
        enableEdit()
    End Sub

    ''' <summary>
    ''' Checks that both a patient and a doctor are selected, showing or removing a hint for each.
    ''' The counter goes up by 1 for each failed check and down by 1 for each passed one. Both
    ''' passing gives -2 and True. One failing gives 0 and False. Both failing gives 2 and False.
    ''' </summary>
    Private Function CheckDataForHeilmittel() As Boolean
        Dim reVal As Boolean = False
        Dim iHasError As Integer = 0

        If SuperValidatorCheckPatient.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_PatientAuswaehlen)
            iHasError = iHasError + 1
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_PatientAuswaehlen)
            iHasError = iHasError - 1
        End If

        If SuperValidatorCheckArzt.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_ArztAuswaehlen)
            iHasError = iHasError + 1
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_ArztAuswaehlen)
            iHasError = iHasError - 1
        End If

        If iHasError >= 0 Then
            reVal = False
        Else
            reVal = True
        End If

        Return reVal
    End Function

    ''' <summary>
    ''' Picks the service for the administration line and computes its prices. It needs a valid
    ''' patient and doctor (CheckDataForHeilmittel) and a valid administration quantity; otherwise
    ''' it exits before any dialog opens. The other four ButtonCustomClick handlers follow the same
    ''' steps for their own quantity box and result fields.
    ''' </summary>
    Private Sub TextBoxLeistungVerwaltung_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungVerwaltung.ButtonCustomClick
        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If

        If SuperValidatorVerwAufwand.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_AnzahlVerwaltungskosten)
            Exit Sub
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_AnzahlVerwaltungskosten)
        End If

        Dim iVsatz As Integer
        Dim dAbrechnungssatz As Double
        Dim dGesamtpreis As Double
        Dim dZuzahlg As Double
        Dim dMenge As Double
        Dim sHeilmittelSelbstb = ""

        ' The selection form is disposed when the Using block ends, including on the early Exit
        ' Sub when no service is chosen.
        Using fmSelectLeistung As New FormSelectLeistungOnlyNeu("ERGO")

        ' The dialog opens only if checkIfPatientHasVsaetze returns True for the insurer IK and
        ' patient. If it returns False, the handler ends without changing any field.
        If fmSelectLeistung.checkIfPatientHasVsaetze(Me.TextBoxKasseIK.Text, __PatientIDX) = True Then
            fmSelectLeistung.ShowDialog()
            If String.IsNullOrEmpty(fmSelectLeistung.ResultLeistung) Then Exit Sub
            iVsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

            Dim leistung As String
            leistung = fmSelectLeistung.ResultLeistung
            ' LoadAbrechnungssatz returns one price string per rate. The patient's rate number
            ' from LoadVSatzForPatientNo is used directly as the array index, and the chosen entry
            ' is converted with CDbl under the current culture.
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(leistung)
            sHeilmittelSelbstb = sql.SQL.LoadSelbstbeteiligung(leistung)

            dAbrechnungssatz = CDbl(abrechnungsSatz(iVsatz))

            ' An unparsable quantity counts as 0. In that case the total and co-payment both
            ' become 0, while the unit price is still shown.
            Try
                dMenge = Convert.ToDouble(TextBoxMengeVerwaltung.Text)
            Catch ex As Exception
                dMenge = 0
            End Try

            ' Total = quantity × unit price. The co-payment is 10% of the unit price times the
            ' quantity, charged only when the service's Selbstbeteiligung value is "J" and the
            ' patient is marked as liable. For example, a unit price of 30.00 and quantity 5 give
            ' a total of 150.00 and a co-payment of 3.00 × 5 = 15.00.
            dGesamtpreis = dMenge * dAbrechnungssatz
            If sHeilmittelSelbstb.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
                dZuzahlg = (dAbrechnungssatz * 10 / 100)
                dZuzahlg = dZuzahlg * dMenge
            Else
                dZuzahlg = 0
            End If

            ' The chosen service code and description are written first. The three amounts are
            ' formatted by ReformatDoubleDE before they go into the text boxes.
            Me.TextBoxLeistungVerwaltung.Text = fmSelectLeistung.ResultLeistung
            Me.TextBoxBeschrVerwaltung.Text = fmSelectLeistung.ResultBeschreibung
            Me.TextBoxEPreisVerwaltung.Text = ReformatDoubleDE(dAbrechnungssatz)
            Me.TextBoxGPreisVerwaltung.Text = ReformatDoubleDE(dGesamtpreis)
            Me.TextBoxZuzahlgVerwaltung.Text = ReformatDoubleDE(dZuzahlg)
        End If
        End Using


    End Sub

    ''' <summary>
    ''' Same flow as the administration handler, for the second house-visit line. It validates and
    ''' reads TextBoxMengeHausbesuch2, and shows the same house-visit hint that the first
    ''' house-visit handler uses.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch2.ButtonCustomClick
        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If
        If SuperValidatorCheckMengeHausbesuch2.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_AnzahlHausbesuche)
            Exit Sub
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_AnzahlHausbesuche)
        End If

        Dim iVsatz As Integer
        Dim dAbrechnungssatz As Double
        Dim dGesamtpreis As Double
        Dim dZuzahlg As Double
        Dim dMenge As Double
        Dim sHeilmittelSelbstb = ""

        Using fmSelectLeistung As New FormSelectLeistungOnlyNeu("ERGO")

        ' Without a rate entry for the patient and insurer IK, nothing is selected and the second
        ' house-visit fields keep their old values.
        If fmSelectLeistung.checkIfPatientHasVsaetze(Me.TextBoxKasseIK.Text, __PatientIDX) = True Then
            fmSelectLeistung.ShowDialog()
            If String.IsNullOrEmpty(fmSelectLeistung.ResultLeistung) Then Exit Sub
            iVsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

            Dim leistung As String
            leistung = fmSelectLeistung.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(leistung)
            sHeilmittelSelbstb = sql.SQL.LoadSelbstbeteiligung(leistung)

            dAbrechnungssatz = CDbl(abrechnungsSatz(iVsatz))

            Try
                dMenge = Convert.ToDouble(TextBoxMengeHausbesuch2.Text)
            Catch ex As Exception
                dMenge = 0
            End Try

            ' Same pricing rule as above: quantity × rate, with a 10% per-unit co-payment only for
            ' "J" services on liable patients.
            dGesamtpreis = dMenge * dAbrechnungssatz
            If sHeilmittelSelbstb.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
                dZuzahlg = (dAbrechnungssatz * 10 / 100)
                dZuzahlg = dZuzahlg * dMenge
            Else
                dZuzahlg = 0
            End If

            Me.TextBoxLeistungHausbesuch2.Text = fmSelectLeistung.ResultLeistung
            Me.TextBoxBeschrHausbesuch2.Text = fmSelectLeistung.ResultBeschreibung
            Me.TextBoxEPreisHausbesuch2.Text = ReformatDoubleDE(dAbrechnungssatz)
            Me.TextBoxGPreisHausbesuch2.Text = ReformatDoubleDE(dGesamtpreis)
            Me.TextBoxZuzahlHausbesuch2.Text = ReformatDoubleDE(dZuzahlg)
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Same flow for the first house-visit line, using TextBoxMengeHausbesuch as the quantity.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch.ButtonCustomClick
        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If
        If SuperValidatorCheckMengeHausbesuch.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_AnzahlHausbesuche)
            Exit Sub
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_AnzahlHausbesuche)
        End If

        Dim iVsatz As Integer
        Dim dAbrechnungssatz As Double
        Dim dGesamtpreis As Double
        Dim dZuzahlg As Double
        Dim dMenge As Double
        Dim sHeilmittelSelbstb = ""

        Using fmSelectLeistung As New FormSelectLeistungOnlyNeu("ERGO")

        ' The rate index, price lookup and co-payment rule are the same as in the other service
        ' handlers. Only the quantity source and target fields differ.
        If fmSelectLeistung.checkIfPatientHasVsaetze(Me.TextBoxKasseIK.Text, __PatientIDX) = True Then
            fmSelectLeistung.ShowDialog()
            If String.IsNullOrEmpty(fmSelectLeistung.ResultLeistung) Then Exit Sub
            iVsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

            Dim leistung As String
            leistung = fmSelectLeistung.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(leistung)
            sHeilmittelSelbstb = sql.SQL.LoadSelbstbeteiligung(leistung)

            dAbrechnungssatz = CDbl(abrechnungsSatz(iVsatz))

            Try
                dMenge = Convert.ToDouble(TextBoxMengeHausbesuch.Text)
            Catch ex As Exception
                dMenge = 0
            End Try

            ' For example, a quantity of 2 at 12.50 gives a total of 25.00, and a co-payment of
            ' 2.50 if the co-payment applies.
            dGesamtpreis = dMenge * dAbrechnungssatz
            If sHeilmittelSelbstb.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
                dZuzahlg = (dAbrechnungssatz * 10 / 100)
                dZuzahlg = dZuzahlg * dMenge
            Else
                dZuzahlg = 0
            End If

            Me.TextBoxLeistungHausbesuch.Text = fmSelectLeistung.ResultLeistung
            Me.TextBoxBeschrHausbesuch.Text = fmSelectLeistung.ResultBeschreibung
            Me.TextBoxEPreisHausbesuch.Text = ReformatDoubleDE(dAbrechnungssatz)
            Me.TextBoxGPreisHausbesuch.Text = ReformatDoubleDE(dGesamtpreis)
            Me.TextBoxZuzahlHausbesuch.Text = ReformatDoubleDE(dZuzahlg)
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Same flow for the primary remedy line. Its quantity box is the one whose Anzahl determines
    ''' the number of appointments created when a new prescription is saved.
    ''' </summary>
    Private Sub TextBoxLeistung1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung1.ButtonCustomClick
        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If
        If SuperValidatorCheckHMMenge1.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_AnzahlPrimaereHM)
            Exit Sub
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_AnzahlPrimaereHM)
        End If

        Dim iVsatz As Integer
        Dim dAbrechnungssatz As Double
        Dim dGesamtpreis As Double
        Dim dZuzahlg As Double
        Dim dMenge As Double
        Dim sHeilmittelSelbstb = ""

        Using fmSelectLeistung As New FormSelectLeistungOnlyNeu("ERGO")

        If fmSelectLeistung.checkIfPatientHasVsaetze(Me.TextBoxKasseIK.Text, __PatientIDX) = True Then
            fmSelectLeistung.ShowDialog()
            If String.IsNullOrEmpty(fmSelectLeistung.ResultLeistung) Then Exit Sub
            iVsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

            Dim leistung As String
            leistung = fmSelectLeistung.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(leistung)
            sHeilmittelSelbstb = sql.SQL.LoadSelbstbeteiligung(leistung)

            dAbrechnungssatz = CDbl(abrechnungsSatz(iVsatz))

            Try
                ' This quantity comes from TextBoxHeilmittelMenge1, which the save path reads
                ' through slot 1.
                dMenge = Convert.ToDouble(TextBoxHeilmittelMenge1.Text)
            Catch ex As Exception
                dMenge = 0
            End Try

            dGesamtpreis = dMenge * dAbrechnungssatz
            If sHeilmittelSelbstb.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
                dZuzahlg = (dAbrechnungssatz * 10 / 100)
                dZuzahlg = dZuzahlg * dMenge
            Else
                dZuzahlg = 0
            End If

            Me.TextBoxLeistung1.Text = fmSelectLeistung.ResultLeistung
            Me.TextBoxHeilmittelBeschreibung1.Text = fmSelectLeistung.ResultBeschreibung
            ' Each price box is invalidated after its text is set, which forces it to repaint with
            ' the new value.
            Me.TextBoxEPreis1.Text = ReformatDoubleDE(dAbrechnungssatz)
            TextBoxEPreis1.Invalidate()
            Me.TextBoxGPreis1.Text = ReformatDoubleDE(dGesamtpreis)
            TextBoxGPreis1.Invalidate()
            Me.TextBoxZuzahlg1.Text = ReformatDoubleDE(dZuzahlg)
            TextBoxZuzahlg1.Invalidate()
        End If
        End Using
    End Sub

    ''' <summary>
    ''' Same flow for the secondary remedy line, using TextBoxHeilmittelMenge2. On save, a non-empty
    ''' value there is what causes slot 2 to be stored.
    ''' </summary>
    Private Sub TextBoxLeistung2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung2.ButtonCustomClick
        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If
        If SuperValidatorCheckHMMenge2.Validate() = False Then
            Call Global.Minezo.StaticText.SetHinweisText(Global.Minezo.StaticText.Idx_AnzahlSekundaereHM)
            Exit Sub
        Else
            Call Global.Minezo.StaticText.RemoveHinweisText(Global.Minezo.StaticText.Idx_AnzahlSekundaereHM)
        End If

        Dim iVsatz As Integer
        Dim dAbrechnungssatz As Double
        Dim dGesamtpreis As Double
        Dim dZuzahlg As Double
        Dim dMenge As Double
        Dim sHeilmittelSelbstb = ""

        Using fmSelectLeistung As New FormSelectLeistungOnlyNeu("ERGO")

        ' As in the other handlers, closing the dialog without a choice leaves the line's fields
        ' unchanged.
        If fmSelectLeistung.checkIfPatientHasVsaetze(Me.TextBoxKasseIK.Text, __PatientIDX) = True Then
            fmSelectLeistung.ShowDialog()
            If String.IsNullOrEmpty(fmSelectLeistung.ResultLeistung) Then Exit Sub
            iVsatz = sql.SQL.LoadVSatzForPatientNo(__PatientIDX)

            Dim leistung As String
            leistung = fmSelectLeistung.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(leistung)
            sHeilmittelSelbstb = sql.SQL.LoadSelbstbeteiligung(leistung)

            dAbrechnungssatz = CDbl(abrechnungsSatz(iVsatz))

            Try
                dMenge = Convert.ToDouble(TextBoxHeilmittelMenge2.Text)
            Catch ex As Exception
                dMenge = 0
            End Try

            ' Same total and co-payment rule as the other four handlers, applied to the secondary
            ' quantity.
            dGesamtpreis = dMenge * dAbrechnungssatz
            If sHeilmittelSelbstb.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked = True Then
                dZuzahlg = (dAbrechnungssatz * 10 / 100)
                dZuzahlg = dZuzahlg * dMenge
            Else
                dZuzahlg = 0
            End If

            Me.TextBoxLeistung2.Text = fmSelectLeistung.ResultLeistung
            Me.TextBoxHeilmittelBeschreibung2.Text = fmSelectLeistung.ResultBeschreibung
            Me.TextBoxEPreis2.Text = ReformatDoubleDE(dAbrechnungssatz)
            Me.TextBoxGPreis2.Text = ReformatDoubleDE(dGesamtpreis)
            Me.TextBoxZuzahlg2.Text = ReformatDoubleDE(dZuzahlg)
        End If
        End Using
    End Sub
End Class
