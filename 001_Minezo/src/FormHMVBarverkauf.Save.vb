' Manages the detail side of the prescription form: it copies the selected main-grid row into the
' detail controls and appointment grid, and it creates, edits, deletes and saves prescriptions
' with their remedy items. copyGridDataIntoDetail is the entry point for display, and it fans out
' to the owner, patient, doctor, remedy and appointment loaders. The loaders leave state that
' save() later reads: __VerordnungIDX and the five __HeilmittelIDX_* slot keys, where 0 means "no
' database row yet". The flags _NeueVerordnung and _GeaenderteVerordnung are set by the New and
' Edit buttons. save() uses _NeueVerordnung to choose between inserting a new prescription and
' updating the current one, then resets both flags.
Imports Minezo.sql
Imports Minezo.tools
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.SuperGrid.Style
Imports TXTextControl
Imports TXTextControl.Windows
Imports TXTextControl.Windows.Forms
Imports System.Data
Imports System.Data.OleDb
Imports System.Windows
Imports DevComponents.DotNetBar.Controls

Partial Public Class FormHMVBarverkauf
    Inherits DevComponents.DotNetBar.Office2007Form

#Region "Terminverwaltung"


    ''' <summary>
    ''' Rebuilds the appointment grid from scratch, so grid row N is always record N and the counter
    ''' can address cells by index. Any exception ends the loop silently, and the rows already
    ''' filled stay in the grid.
    ''' </summary>
    Private Sub LoadTermineIntoDetailGrid(ByVal Behandlungs_IDX As Integer)
        Dim counter As Integer = 0
        Dim zuzahlung As String = ""
        deleteAllRows(SuperGridControlTermine)
        Try
            ' The caller passes a prescription key here, as both copyGridDataIntoDetail and save()
            ' show.
            Dim termine(,) As String = SQL.LoadTermineFuerPrimaeresHM(Behandlungs_IDX)
            For counter = 0 To SQL.getAnzahlDatensaetze(termine) - 1
                ' Each row is added with placeholder values first, and the cell setters below
                ' overwrite them by column name.
                SuperGridControlTermine.PrimaryGrid.Rows.Add(New GridRow("", "", "", "", "", "festlegen", "W"))
                Dim Termin() As String = SQL.getDatensatz(termine, counter)
                Dim MitarbeiterName As String = sql.user.LoadNameForUser(saveCastToInteger(Termin(3)))
                ' Field 0 holds the appointment date, and an empty date means the slot has not
                ' been booked yet. Field 2 is the row key and field 3 is the user ID of the
                ' assigned staff member.
                If Termin(0) <> "" Then
                    zuzahlung = " na."
                    setCellContent(SuperGridControlTermine, counter, "IDX", Termin(2))
                    setCellContent(SuperGridControlTermine, counter, "Termin", Termin(0))
                    setCellContent(SuperGridControlTermine, counter, "Mittarbeiter", MitarbeiterName)
                    setCellContent(SuperGridControlTermine, counter, "Zuzahlung", zuzahlung)
                Else
                    setCellContent(SuperGridControlTermine, counter, "IDX", Termin(2))
                    setCellContent(SuperGridControlTermine, counter, "Termin", "nicht vergeben")
                    setCellContent(SuperGridControlTermine, counter, "Mittarbeiter", "---")
                    setCellContent(SuperGridControlTermine, counter, "Zuzahlung", "---")
                End If
                ' Field 1 is a numeric status code compared as text: 1 is shown as missed in red,
                ' 2 as attended in green, and 6 as "---". Any other code leaves the Status cell
                ' with its placeholder value.
                If Termin(1) = 1.ToString Then
                    setCellContent(SuperGridControlTermine, counter, "Status", "versäumt")
                    setCellForeColor(SuperGridControlTermine, counter, "Status", Color.Red)
                End If
                If Termin(1) = 2.ToString Then
                    setCellContent(SuperGridControlTermine, counter, "Status", "wahrgenommen")
                    setCellForeColor(SuperGridControlTermine, counter, "Status", Color.Green)
                End If
                If Termin(1) = 6.ToString Then
                    setCellContent(SuperGridControlTermine, counter, "Status", "---")
                End If
            Next

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Public Methods"
    Private Sub LoadEigentuemerIntoDetail(ByVal eigentuemerID As Integer)
        ' The ID is stored even when it is 0. A value of 0 skips the search, so the combo box
        ' keeps whatever it showed before.
        __Eigentuemr = eigentuemerID
        If __Eigentuemr <> 0 Then
            ' Each item is a DataRowView over a Benutzer row, and the item whose lfdnr equals the
            ' ID becomes selected. If several items match, the last one wins.
            For i = 0 To ComboBoxExEigentuemer.Items.Count - 1
                Dim kk As DataRowView
                kk = ComboBoxExEigentuemer.Items(i)
                Dim k As DataSet1.BenutzerRow
                k = kk.Row
                If k.lfdnr = eigentuemerID Then ComboBoxExEigentuemer.SelectedItem = ComboBoxExEigentuemer.Items(i)
            Next

        End If
    End Sub

    Private Sub LoadPatientDataIntoDetail(ByVal patientID As Integer)
        ' The insurer is looked up from field 12 before the not-found check, so the lookup also
        ' runs for a missing patient.
        Dim Patient() As String = SQL.LoadPatientEverythingFromID(patientID)
        Dim Kasse() As String = SQL.LoadKasseDataFromIK(Patient(12))
        ' For an unknown ID, only the name box changes, to show a red message. __PatientIDX and
        ' the other fields keep their previous values.
        If Patient(0) Is Nothing Then
            TextBoxXPatientName.Text = "Patient nicht gefunden!"
            TextBoxXPatientName.ForeColor = Color.Red
        Else
            __PatientIDX = patientID
            TextBoxXPatientName.Text = Patient(2)
            TextBoxXPatientName.ForeColor = Color.Black
            TextBoxPatientVorname.Text = Patient(3)

            ' Keeps the first ten characters of the stored birth date, which assumes the field has
            ' at least that many.
            TextBox_GebDatum.Text = Patient(4).Substring(0, 10)
            TextBox_Kasse.Text = Kasse(1)
            ' Field 11 is the fee-exemption flag as text. The two check boxes are always set as
            ' opposites, so exactly one of them is checked.
            If Patient(11) = "True" Then
                CheckBoxGebFrei.Checked = True
                CheckBoxGebPflichtig.Checked = False
            Else
                CheckBoxGebFrei.Checked = False
                CheckBoxGebPflichtig.Checked = True
            End If

        End If
    End Sub

    Private Sub LoadArztDataIntoDetail(ByVal arztID As Integer)
        ' The doctor record is fetched, but only the ID is kept. Save and validation work with
        ' __ArztIDX.
        Dim Arzt() As String = SQL.LoadArztFromID(arztID)
        __ArztIDX = arztID
    End Sub

    ''' <summary>
    ''' Fills up to five fixed remedy slots from the item rows of one prescription. Field 8 is the
    ''' slot type (0 and 1 are the two remedies, 2 and 3 the home visits, 4 the administration
    ''' item). Field 0 is the row key, and fields 2 to 7 are amount, service code, description, unit
    ''' price, total and co-payment.
    ''' </summary>
    Private Sub LoadHeilmittelDataIntoDetail(ByVal VerordnungIDX As Integer)
        __VerordnungIDX = VerordnungIDX
        Dim HeilmittelDaten(,) As String = SQL.GetHeilmittelData(VerordnungIDX)
        With Me
            For i As Integer = 0 To SQL.getAnzahlDatensaetze(HeilmittelDaten) - 1
                Dim data() As String = SQL.getDatensatz(HeilmittelDaten, i)

                ' The slots are not cleared here. A type with no record keeps its text boxes and
                ' __HeilmittelIDX_* key from earlier, and that key decides between insert and
                ' update in save(). If a type appears twice, the later record overwrites the
                ' earlier one.
                If data(8) = "0" Then
                    __HeilmittelIDX_1 = Convert.ToInt32(data(0))
                    .TextBoxHeilmittelMenge1.Text = data(2)
                    .TextBoxLeistung1.Text = data(3)
                    .TextBoxHeilmittelBeschreibung1.Text = data(4)
                    .TextBoxEPreis1.Text = data(5)
                    .TextBoxGPreis1.Text = data(6)
                    .TextBoxZuzahlg1.Text = data(7)
                End If
                If data(8) = "1" Then
                    __HeilmittelIDX_2 = Convert.ToInt32(data(0))
                    .TextBoxHeilmittelMenge2.Text = data(2)
                    .TextBoxLeistung2.Text = data(3)
                    .TextBoxHeilmittelBeschreibung2.Text = data(4)
                    .TextBoxEPreis2.Text = data(5)
                    .TextBoxGPreis2.Text = data(6)
                    .TextBoxZuzahlg2.Text = data(7)
                End If
                If data(8) = "2" Then
                    __HeilmittelIDX_Hausbesuch = Convert.ToInt32(data(0))
                    .TextBoxMengeHausbesuch.Text = data(2)
                    .TextBoxLeistungHausbesuch.Text = data(3)
                    .TextBoxBeschrHausbesuch.Text = data(4)
                    .TextBoxEPreisHausbesuch.Text = data(5)
                    .TextBoxGPreisHausbesuch.Text = data(6)
                    .TextBoxZuzahlHausbesuch.Text = data(7)
                End If
                If data(8) = "3" Then
                    __HeilmittelIDX_Hausbesuch2 = Convert.ToInt32(data(0))
                    .TextBoxMengeHausbesuch2.Text = data(2)
                    .TextBoxLeistungHausbesuch2.Text = data(3)
                    .TextBoxBeschrHausbesuch2.Text = data(4)
                    .TextBoxEPreisHausbesuch2.Text = data(5)
                    .TextBoxGPreisHausbesuch2.Text = data(6)
                    .TextBoxZuzahlHausbesuch2.Text = data(7)
                End If
                If data(8) = "4" Then
                    __HeilmittelIDX_Verwaltung = Convert.ToInt32(data(0))
                    .TextBoxMengeVerwaltung.Text = data(2)
                    .TextBoxLeistungVerwaltung.Text = data(3)
                    .TextBoxBeschrVerwaltung.Text = data(4)
                    .TextBoxEPreisVerwaltung.Text = data(5)
                    .TextBoxGPreisVerwaltung.Text = data(6)
                    .TextBoxZuzahlgVerwaltung.Text = data(7)
                End If
            Next
        End With

    End Sub

    Private Sub LoadTermineIntoDetail(ByVal Behandlungs_IDX As Integer)
        LoadTermineIntoDetailGrid(Behandlungs_IDX)
    End Sub

    ''' <summary>
    ''' Main-grid column layout used below: 0 is the prescription key, 1 the patient, 2 the doctor,
    ''' 3 the prescription date and 26 the treatment start. Columns 6 and 7 hold the report flag and
    ''' report text, 12 and 13 the house-visit flag and distance, 11 and 18 the travel-cost amount
    ''' and key, and 31 the owner.
    ''' </summary>
    Private Sub copyGridDataIntoDetail(ByVal gridRow As Integer)
        If SuperGridControl1.PrimaryGrid.Rows.Count > 0 Then
            Dim HMIDX As Integer = getCellContent(SuperGridControl1, gridRow, 0)
            Dim AktPatientID As Integer = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 1))
            Dim AktArztID As Integer = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 2))
            Dim AktEigentuemerID As Integer
            Try
                ' Column 31 may hold a value that cannot be converted. It then falls back to 0,
                ' which makes LoadEigentuemerIntoDetail leave the owner selection alone.
                AktEigentuemerID = Convert.ToInt32(getCellContent(SuperGridControl1, gridRow, 31))
            Catch ex As Exception
                AktEigentuemerID = 0
            End Try

            LoadEigentuemerIntoDetail(AktEigentuemerID)


            LoadPatientDataIntoDetail(AktPatientID)
            LoadArztDataIntoDetail(AktArztID)

            Dim dt As DateTime

            ' DateTime.Parse uses the current culture, so the grid text must be in that culture's
            ' date format.
            dt = DateTime.Parse(getCellContent(SuperGridControl1, gridRow, 3))
            TextBoxRezeptDatum.Value = dt

            dt = DateTime.Parse(getCellContent(SuperGridControl1, gridRow, 26))
            TextBoxBehandlungsbegin.Value = dt

            ' The cell values are assigned to Checked through implicit conversion, so these
            ' columns must hold values that convert to Boolean.
            CheckBoxBVG.Checked = getCellContent(SuperGridControl1, gridRow, 25)
            CheckBoxUnfall.Checked = getCellContent(SuperGridControl1, gridRow, 24)
            ComboBoxErstFolgeVerordnung.Text = getCellContent(SuperGridControl1, gridRow, 14)
            CheckBoxGruppentherapie.Checked = getCellContent(SuperGridControl1, gridRow, 23)
            CheckBoxAusserhalbRegelfall.Checked = getCellContent(SuperGridControl1, gridRow, 22)

            CheckBoxArztbericht.Checked = getCellContent(SuperGridControl1, gridRow, 6)
            TextBoxArztbericht.Text = getCellContent(SuperGridControl1, gridRow, 7)
            ' The report button's caption follows from whether report text exists: it offers to
            ' create a report when the text is empty and to change it otherwise.
            If TextBoxArztbericht.Text = "" Then
                LabelArztbericht.Text = " Für diese Verordnung ist noch kein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen"
            Else
                LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
                ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
            End If

            CheckBoxHausbesuch.Checked = getCellContent(SuperGridControl1, gridRow, 12)
            TextBoxEntfernung.Text = getCellContent(SuperGridControl1, gridRow, 13)

            TextBoxFahrtkostenSchluessel.Text = getCellContent(SuperGridControl1, gridRow, 18)
            TextBoxFahrtkostenMenge.Text = getCellContent(SuperGridControl1, gridRow, 11)

            ' The remedy and appointment loaders both receive the prescription key from column 0.
            ' The same key is also encoded as the Code 128 barcode.
            LoadHeilmittelDataIntoDetail(HMIDX)
            LoadTermineIntoDetail(HMIDX)
            createBarcode128(HMIDX.ToString)

        End If

    End Sub

    Private Sub ToolStripButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLoeschen1.Click
        Dim rowActive As Integer
        Dim VerordnungID As Integer
        ' Deletion happens only after the user confirms. The rows are taken from the grid's
        ' selection, not only from the active row.
        If UserMessageYesNo("Wollen Sie die Verordnung inclusieve aller Behandlungstermine die mit dieser Verordnung verknüpft sind löschen?", "Löschbestätigung") Then
            rowActive = getActiveRowIdx(SuperGridControl1)

            Dim rows As DevComponents.DotNetBar.SuperGrid.SelectedElementCollection = SuperGridControl1.GetSelectedRows
            For i As Integer = 0 To rows.Count - 1
                Dim row As DevComponents.DotNetBar.SuperGrid.GridRow
                row = rows(i)
                Try
                    VerordnungID = Convert.ToInt32(row.Cells(0).Value.ToString)
                Catch ex As Exception
                    Logfile.log(ex.ToString, "Convertierungsfehler in HMV18.vb. ToolStripButtonDelete_Click")
                End Try
                ' Each row is removed from the grid before its prescription is deleted from the
                ' database. The deletion is meant to include the linked appointments, as the
                ' confirmation text states.
                row.IsDeleted = True
                row.PurgeDeletedRows()
                DeleteVerordnungFromDB(VerordnungID)
            Next
            ' After deletion no row is loaded, so the detail fields are emptied and the delete
            ' button stays disabled until something re-enables it.
            clearAllTextBoxes()
            ToolStripButtonLoeschen1.Enabled = False
        End If
    End Sub

    Private Sub ToolStripButtonNeueVerordnung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNeueVerordnung1.Click
        ' The flag tells save() to insert instead of update. Disabling the grid keeps a selection
        ' change from overwriting the empty detail fields while the entry is in progress.
        _NeueVerordnung = True
        ToolStripButtonSpeichern1.Enabled = True
        SuperGridControl1.Enabled = False
        ToolStripButtonNeueVerordnung1.Enabled = False
        ToolStripButtonBearbeitenAbbrechen1.Enabled = True
        clearAllTextBoxes()
        enableEdit()
    End Sub

    ''' <summary>
    ''' Discards the edits by reloading the detail panel from the active grid row. In new mode this
    ''' is whichever row was active before the form was cleared.
    ''' </summary>
    Private Sub ToolStripButtonAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBearbeitenAbbrechen1.Click
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        SuperGridControl1.Enabled = True
        ToolStripButtonNeueVerordnung1.Enabled = True
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False
        disableEdit()
        Dim row As Integer
        row = getActiveRowIdx(SuperGridControl1)
        copyGridDataIntoDetail(row)
    End Sub

    Private Sub save()

        ' Starts with a single element for the mandatory first remedy. Each optional item grows
        ' the array by one with ReDim Preserve, so the array length equals the number of items to
        ' write.
        Dim Heilmittel(0) As HMVSql.sHeilmittel
        Dim Heilmittelanzahl As Integer = 0


        ' 1 Datenprüfung insgesamt
        If SuperValidatorSave.Validate = False Then
            SetHinweisText(Idx_DatenUnvollstaendig)
            Exit Sub
        End If
        RemoveHinweisText(Idx_DatenUnvollstaendig)


        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        If _NeueVerordnung = True Then

            ToolStripButtonNeueVerordnung1.Enabled = True

            ' The prescription is inserted first because its new key must be stored in every
            ' remedy item built afterwards.
            Dim VerordnungsPrimärSchlüssel As Integer = InsertVerordnung(copyVerordnungsdataIntoStruct)

            Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(1, VerordnungsPrimärSchlüssel)
            Heilmittelanzahl += 1
            Dim RespátName As Object

            ' The amount of the first remedy sets how many appointments are created. For example,
            ' an amount of 6 creates six appointment rows.
            Dim Behandlungsanzahl As Integer = Heilmittel(0).Anzahl
            ' Each optional item is included only when its amount box has text. An empty box
            ' leaves that item out entirely.
            If TextBoxHeilmittelMenge2.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(2, VerordnungsPrimärSchlüssel)
                Heilmittelanzahl += 1
            End If


            If TextBoxMengeHausbesuch.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(3, VerordnungsPrimärSchlüssel)
                Heilmittelanzahl += 1
            End If

            If TextBoxMengeHausbesuch2.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(4, VerordnungsPrimärSchlüssel)
                Heilmittelanzahl += 1
            End If

            If TextBoxMengeVerwaltung.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(5, VerordnungsPrimärSchlüssel)
                Heilmittelanzahl += 1
            End If

            Dim newHeilmittelIdx As Integer
            Dim Pat_Name As String = ""
            Dim BehandlungsPrimärSchlüssel As Integer
            ' The key returned for each item is stored in its __HeilmittelIDX_* slot. This lets a
            ' later edit of the same prescription update those rows instead of inserting them
            ' again. The key of the type-0 item becomes the parent of the appointments.
            For i As Integer = 0 To Heilmittel.Length - 1
                newHeilmittelIdx = HMVSql.InsertHeilmittel(Heilmittel(i))
                If Heilmittel(i).HMType = 0 Then
                    BehandlungsPrimärSchlüssel = newHeilmittelIdx
                    __HeilmittelIDX_1 = newHeilmittelIdx
                End If
                If Heilmittel(i).HMType = 1 Then
                    __HeilmittelIDX_2 = newHeilmittelIdx
                End If
                If Heilmittel(i).HMType = 2 Then
                    __HeilmittelIDX_Hausbesuch = newHeilmittelIdx
                End If

                If Heilmittel(i).HMType = 3 Then
                    __HeilmittelIDX_Hausbesuch2 = newHeilmittelIdx
                End If
                If Heilmittel(i).HMType = 4 Then
                    __HeilmittelIDX_Verwaltung = newHeilmittelIdx
                End If
                Pat_Name = TextBoxPatientVorname.Text & " " & TextBoxXPatientName.Text

            Next
            ' One appointment struct is built once and inserted Behandlungsanzahl times, so every
            ' new appointment carries the same data.
            Dim Termin As HMVSql.sTermin = copyTermindataIntoStruct(BehandlungsPrimärSchlüssel, Pat_Name)


            For i As Integer = 0 To Behandlungsanzahl - 1
                RespátName = InsertBehandlungstermin(Termin)

            Next
            ' The grid is refreshed with the prescription key, the same key that
            ' copyGridDataIntoDetail passes.
            LoadTermineIntoDetail(VerordnungsPrimärSchlüssel)

            SuperGridControl1.Enabled = True
            ' FillGrid with SelectOne shows the newly inserted prescription in the grid; activated, it
            ' is the form's current prescription, whose IDX the print takes as its barcode.
            Dim gridrow As DevComponents.DotNetBar.SuperGrid.GridRow = FillGrid(SelectOne(VerordnungsPrimärSchlüssel), SuperGridControl1)
            ' The new row is activated only when FillGrid returned one.
            If gridrow IsNot Nothing Then gridrow.SetActive(True)
        Else
            'ORIGINAL Update Datensatz
            UpdateVerordnung(copyVerordnungsdataIntoStruct, __VerordnungIDX)

            ' The edit path rebuilds the item array the same way, but it uses the current
            ' __VerordnungIDX as the parent key and creates no appointments.
            Heilmittelanzahl = 0
            Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(1, __VerordnungIDX)
            Heilmittelanzahl += 1

            Dim Behandlungsanzahl2 As Integer = Heilmittel(0).Anzahl

            If TextBoxHeilmittelMenge2.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(2, __VerordnungIDX)
                Heilmittelanzahl += 1
            End If


            If TextBoxMengeHausbesuch.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(3, __VerordnungIDX)
                Heilmittelanzahl += 1
            End If

            If TextBoxMengeHausbesuch2.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(4, __VerordnungIDX)
                Heilmittelanzahl += 1
            End If

            If TextBoxMengeVerwaltung.Text <> "" Then
                ReDim Preserve Heilmittel(Heilmittelanzahl)
                Heilmittel(Heilmittelanzahl) = copyHeilmitteldataIntoStruct(5, __VerordnungIDX)
                Heilmittelanzahl += 1
            End If

            ' A slot key of 0 means this item has no database row yet: it is inserted and the new
            ' key is remembered, otherwise the existing row is updated. Only items in the array
            ' are written, so a row whose amount box is now empty is left unchanged in the
            ' database.
            For i As Integer = 0 To Heilmittel.Length - 1
                ' HMType is compared with string cases, so the match relies on implicit
                ' conversion.
                Select Case Heilmittel(i).HMType
                    Case "0"
                        If __HeilmittelIDX_1 = 0 Then
                            __HeilmittelIDX_1 = HMVSql.InsertHeilmittel(Heilmittel(i))
                        Else
                            HMVSql.UpdateHeilmittel(Heilmittel(i), __HeilmittelIDX_1)
                        End If
                    Case "1"
                        If __HeilmittelIDX_2 = 0 Then
                            __HeilmittelIDX_2 = HMVSql.InsertHeilmittel(Heilmittel(i))
                        Else
                            HMVSql.UpdateHeilmittel(Heilmittel(i), __HeilmittelIDX_2)
                        End If
                    Case "2"
                        If __HeilmittelIDX_Hausbesuch = 0 Then
                            __HeilmittelIDX_Hausbesuch = HMVSql.InsertHeilmittel(Heilmittel(i))
                        Else
                            HMVSql.UpdateHeilmittel(Heilmittel(i), __HeilmittelIDX_Hausbesuch)
                        End If
                    Case "3"
                        If __HeilmittelIDX_Hausbesuch2 = 0 Then
                            __HeilmittelIDX_Hausbesuch2 = HMVSql.InsertHeilmittel(Heilmittel(i))
                        Else
                            HMVSql.UpdateHeilmittel(Heilmittel(i), __HeilmittelIDX_Hausbesuch2)
                        End If
                    Case "4"
                        If __HeilmittelIDX_Verwaltung = 0 Then
                            __HeilmittelIDX_Verwaltung = HMVSql.InsertHeilmittel(Heilmittel(i))
                        Else
                            HMVSql.UpdateHeilmittel(Heilmittel(i), __HeilmittelIDX_Verwaltung)
                        End If
                End Select
            Next
            ' Marks the active main-grid row and reloads the table so the grid shows the updated
            ' values.
            setRowCrean(SuperGridControl1, getActiveRowIdx(SuperGridControl1))
            RefreshTable()
        End If
        ' Both paths finish with taxierung and then leave edit mode with both mode flags cleared.
        taxierung()
        _NeueVerordnung = False
        _GeaenderteVerordnung = False
        disableEdit()
    End Sub

    Private Sub ToolStripButtonSichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSpeichern1.Click
        save()

    End Sub

    Private Sub ToolStripButtonAendern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBearbeiten1.Click
        ' Marks the current prescription as being edited and unlocks the fields. The grid stays
        ' enabled, so _NeueVerordnung keeps save() on the update path.
        _GeaenderteVerordnung = True
        enableEdit()
    End Sub

    ''' <summary>
    ''' Checks that a patient and a doctor are chosen and shows or clears a hint for each. The
    ''' counter goes up by 1 on each failure and down by 1 on each pass. So the result is true only
    ''' at -2, when both pass: one failure gives 0 and two give 2, and both return false.
    ''' </summary>
    Private Function CheckDataForHeilmittel() As Boolean
        Dim ret As Boolean = False
        Dim Fehleranzahl As Integer = 0
        If Me.SuperValidatorCheckPatient.Validate = False Then
            SetHinweisText(Idx_PatientAuswaehlen)
            Fehleranzahl += 1
        Else
            RemoveHinweisText(Idx_PatientAuswaehlen)
            Fehleranzahl -= 1
        End If
        If Me.SuperValidatorCheckArzt.Validate = False Then
            SetHinweisText(Idx_ArztAuswaehlen)
            Fehleranzahl += 1
        Else
            RemoveHinweisText(Idx_ArztAuswaehlen)
            Fehleranzahl -= 1
        End If
        If Fehleranzahl >= 0 Then
            ret = False
        Else
            ret = True
        End If

        Return ret
    End Function

    Private Sub TextBoxLeistungVerwaltung_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxLeistungVerwaltung.ButtonCustomClick
        'Auswahl der Leistung
        If CheckDataForHeilmittel() = True Then
            ' The administration amount must pass its own validator before a service can be
            ' chosen, because that amount feeds the total and the co-payment below.
            If Me.SuperValidatorVerwAufwand.Validate = False Then
                SetHinweisText(Idx_AnzahlVerwaltungskosten)
                Exit Sub
            End If
            RemoveHinweisText(Idx_AnzahlVerwaltungskosten)

            With Me
                Using auswahl As FormSelectLeistungOnlyNeu = New FormSelectLeistungOnlyNeu
                ' The selection dialog opens only when the patient has remuneration rates for the
                ' set chosen in the combo box. If not, nothing on the form changes.
                If auswahl.checkIfPatientHasVsaetze(ComboBoxExVergSatz.SelectedValue) = True Then
                    auswahl.ShowDialog()
                    ' Closing the dialog without a choice leaves the fields as they were. Leaving
                    ' the Using block still disposes the dialog.
                    If String.IsNullOrEmpty(auswahl.ResultLeistung) Then Exit Sub
                    Dim index As Integer
                    Dim Abrechnungssatz As Double
                    Dim Zuzahlung As Double
                    Dim Gesamtpreis As Double
                    Dim Anzahl As Double
                    ' The combo box value is 1-based and the price array is 0-based. For example,
                    ' a selected value of 3 reads preiseArray(2).
                    index = saveCastToInteger(ComboBoxExVergSatz.SelectedValue) - 1

                    Dim erg As String = auswahl.ResultLeistung
                    Dim preiseArray() As String = SQL.LoadAbrechnungssatz(erg)
                    Dim zuzahlungsfrei As String = SQL.LoadSelbstbeteiligung(erg)
                    Abrechnungssatz = CDbl(preiseArray(index))
                    Try
                        ' An amount that does not parse in the current culture counts as 0, which
                        ' gives a total and co-payment of 0.
                        Anzahl = Convert.ToDouble(.TextBoxMengeVerwaltung.Text)
                    Catch
                        Anzahl = 0
                    End Try

                    Gesamtpreis = Anzahl * Abrechnungssatz
                    ' A co-payment is charged only when the service is marked "J" for co-payment
                    ' and the patient is fee-liable. It is 10 % of the unit rate per unit. For
                    ' example, a rate of 12.50 with amount 2 gives a total of 25.00 and a
                    ' co-payment of 1.25 × 2 = 2.50.
                    If zuzahlungsfrei.Trim(" ") = "J" And .CheckBoxGebPflichtig.Checked = True Then
                        Zuzahlung = (Abrechnungssatz * 10 / 100)
                        Zuzahlung *= Anzahl
                    Else
                        Zuzahlung = 0
                    End If

                    .TextBoxLeistungVerwaltung.Text = auswahl.ResultLeistung
                    .TextBoxBeschrVerwaltung.Text = auswahl.ResultBeschreibung
                    ' Unit price, total and co-payment are formatted in German number format
                    ' before they are shown.
                    .TextBoxEPreisVerwaltung.Text = tools.ReformatDoubleDE(Abrechnungssatz)
                    .TextBoxGPreisVerwaltung.Text = tools.ReformatDoubleDE(Gesamtpreis)
                    .TextBoxZuzahlgVerwaltung.Text = tools.ReformatDoubleDE(Zuzahlung)
                End If
                End Using
            End With
        End If

    End Sub

#End Region

End Class
