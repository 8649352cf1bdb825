' Event handlers for the prescription form: the therapy report, line totals and co-payments,
' deleting remedy lines, status flags, grid navigation, HMV18 printing and the text pickers.
' __VerordnungIDX keys every write on the prescription row and is also the barcode content. The
' __HeilmittelIDX_* fields hold the database row of each remedy line and are reset to 0 when that
' line is deleted. The five remedy lines share handlers and are told apart by their controls' Tag
' values 0 to 4. The HMV check saves the form before it reads any field.
Imports DevComponents.DotNetBar.SuperGrid

Partial Public Class FormHMV18
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The button caption serves as the state. While it reads "Therapiebericht anlegen", fillReport
    ''' is called with the template path and True, and the returned file path is stored. After that
    ''' the caption changes, so later clicks reopen the stored path with False. The comparison is on
    ''' the exact caption text, so changing that caption elsewhere changes which branch runs.
    ''' </summary>
    Private Sub ButtonArztberichtAnlegen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonArztberichtAnlegen.Click
        If (ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen") Then
            Dim sFILE As String
            sFILE = berichtStart.fillReport(__VerordnungIDX, Jalnevan.Therapiebericht_Path & "\Therapiebericht.rtf", True)
            TextBoxArztbericht.Text = sFILE
            Dim idx As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
            ' Column 7 of the active grid row holds the report path, so the grid shows the new
            ' report without being reloaded.
            tools.SuperGrid.setCellContent(SuperGridControl1, idx, 7, sFILE)
            LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"

            ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
        Else
            ' Only spaces are trimmed from the stored path before it is passed back to fillReport.
            Call berichtStart.fillReport(__VerordnungIDX, TextBoxArztbericht.Text.Trim(" "c), False)
        End If
    End Sub

    ''' <summary>
    ''' The label gets the ID between asterisks even when it is empty. In that case no new image is
    ''' drawn and the previous picture stays.
    ''' </summary>
    Private Sub createBarcode128(Verordnung_ID As String)

        LabelVerordnungNr.Text = "*" & Verordnung_ID & "*"

        Dim code39 As Zen.Barcode.Code128BarcodeDraw = Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum


        If (Verordnung_ID <> "" And Not Verordnung_ID Is Nothing) Then
            ' Code128 with checksum is drawn from the ID text with arguments 40 and 2.
            PictureBoxBarCode.Image = code39.Draw(Verordnung_ID.ToString, 40, 2)
        End If

    End Sub
    ''' <summary>
    ''' Writes one flag column of the current prescription row straight to the database. The column
    ''' name is inserted as given, and the Boolean is stored as its ToString text. Example:
    ''' ("abgerechnet", True) with IDX 42 gives "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET
    ''' abgerechnet='True' WHERE IDX = 42".
    ''' </summary>
    Public Sub UpdateVerwaltungInfo(ByVal spalte As String, ByVal f As Boolean)
        Dim cmdInsertSpecValuesString As String = ""
        cmdInsertSpecValuesString = cmdInsertSpecValuesString & spalte & "='" & f.ToString & "'"

        Dim cmdInsertString As String = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET "
        cmdInsertString = cmdInsertString & cmdInsertSpecValuesString

        cmdInsertString = cmdInsertString & " WHERE IDX = " & __VerordnungIDX.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", cmdInsertString)

    End Sub

    ''' <summary>
    ''' CheckedChanged is raised for changes made by code as well as by the user, so every change of
    ''' these three boxes writes at once without a save.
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
    ''' One handler serves all five quantity boxes. The sender's Tag picks the line: 0 is the first
    ''' remedy, 1 the second, 2 and 3 the two home-visit lines, and 4 the Verwaltung line. Any other
    ''' Tag computes nothing.
    ''' </summary>
    Private Sub TextBoxHeilmittelMenge_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxHeilmittelMenge1.TextChanged, TextBoxHeilmittelMenge2.TextChanged, TextBoxMengeHausbesuch.TextChanged, TextBoxMengeHausbesuch2.TextChanged, TextBoxMengeVerwaltung.TextChanged
        Dim s As String = sender.Text
        Dim m As Integer = 0

        ' Disabled boxes are skipped, so filling a disabled box from code does not recompute
        ' anything.
        If sender.enabled = False Then Return

        Try
            ' Empty text, non-numeric text or a value outside the Int16 range ends the handler and
            ' leaves the old totals in place.
            m = System.Convert.ToInt16(s)
        Catch ex As Exception
            Return
        End Try

        ' Berechnen
        If m = 0 Then Return

        Dim v As Object = sender.tag

        If v = 0 Then
            Dim ep As Double
            Dim gp As Double
            Dim zz As Double

            Try
                ' The unit price is parsed with the current culture. A price that cannot be parsed
                ' ends the handler without touching the outputs.
                ep = System.Convert.ToDouble(TextBoxEPreis1.Text)
            Catch ex As Exception
                Return
            End Try

            ' Total is quantity times unit price; the co-payment is 10 percent of the unit price
            ' per unit, as in the service selection only for a service marked "J" and a liable
            ' patient (otherwise 0). Example: price 25.50, quantity 10 gives total 255.00 and
            ' co-payment 2.55 × 10 = 25.50.
            gp = m * ep
            ' zz keeps its default 0 when no co-payment applies, so the co-payment box then shows
            ' a formatted zero.
            If ZuzahlungPflichtig(TextBoxLeistung1.Text, CheckBoxGebPflichtig.Checked) Then
                zz = ((ep * 10 / 100))
                zz *= m
            End If

            TextBoxGPreis1.Text = tools.tools.ReformatDoubleDE(gp)
            TextBoxZuzahlg1.Text = tools.tools.ReformatDoubleDE(zz)
        ElseIf v = 1 Then
            Dim ep As Double
            Dim gp As Double
            Dim zz As Double

            Try
                ep = System.Convert.ToDouble(TextBoxEPreis2.Text)
            Catch ex As Exception
                Return
            End Try

            gp = m * ep
            If ZuzahlungPflichtig(TextBoxLeistung2.Text, CheckBoxGebPflichtig.Checked) Then
                zz = ((ep * 10 / 100))
                zz *= m
            End If

            TextBoxGPreis2.Text = tools.tools.ReformatDoubleDE(gp)
            TextBoxZuzahlg2.Text = tools.tools.ReformatDoubleDE(zz)
        ElseIf v = 2 Then
            Dim ep As Double
            Dim gp As Double
            Dim zz As Double

            Try
                ep = System.Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
            Catch ex As Exception
                Return
            End Try

            gp = m * ep
            If ZuzahlungPflichtig(TextBoxLeistungHausbesuch.Text, CheckBoxGebPflichtig.Checked) Then
                zz = ((ep * 10 / 100))
                zz *= m
            End If

            TextBoxGPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(gp)
            TextBoxZuzahlHausbesuch.Text = tools.tools.ReformatDoubleDE(zz)
        ElseIf v = 3 Then
            Dim ep As Double
            Dim gp As Double
            Dim zz As Double

            Try
                ep = System.Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
            Catch ex As Exception
                Return
            End Try

            gp = m * ep
            If ZuzahlungPflichtig(TextBoxLeistungHausbesuch2.Text, CheckBoxGebPflichtig.Checked) Then
                zz = ((ep * 10 / 100))
                zz *= m
            End If

            TextBoxGPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(gp)
            TextBoxZuzahlHausbesuch2.Text = tools.tools.ReformatDoubleDE(zz)
        ElseIf v = 4 Then
            Dim ep As Double
            Dim gp As Double
            Dim zz As Double

            Try
                ep = System.Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
            Catch ex As Exception
                Return
            End Try

            gp = m * ep
            If ZuzahlungPflichtig(TextBoxLeistungVerwaltung.Text, CheckBoxGebPflichtig.Checked) Then
                zz = ((ep * 10 / 100))
                zz *= m
            End If

            TextBoxGPreisVerwaltung.Text = tools.tools.ReformatDoubleDE(gp)
            TextBoxZuzahlgVerwaltung.Text = tools.tools.ReformatDoubleDE(zz)
        End If

    End Sub

    ''' <summary>
    ''' The sender's Tag, compared here as the strings "0" to "4", picks the line to delete. Its
    ''' stored row IDX goes into the DELETE statement, the IDX field is zeroed, and the line's six
    ''' boxes are cleared.
    ''' </summary>
    Private Sub PictureBoxHMDelete1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBoxHMDelete2.Click, PictureBoxHMDelete3.Click, PictureBoxHMDelete4.Click, PictureBoxHMDelete5.Click
        Dim sSQLCmdDeleteHM As String = "DELETE FROM [DALDEMEX].[dbo].[Heilmittel] " & _
                                        "WHERE IDX = "

        Dim v As Object = sender.tag

        If v = "0" Then
            ' The IDX is appended before the field is zeroed. Swapping these two steps would put 0
            ' into the WHERE clause.
            sSQLCmdDeleteHM &= __HeilmittelIDX_1.ToString
            __HeilmittelIDX_1 = 0

            ' Clearing the quantity raises TextChanged. The empty text fails to parse, so no
            ' recalculation follows.
            TextBoxHeilmittelMenge1.Text = ""
            TextBoxLeistung1.Text = ""
            TextBoxHeilmittelBeschreibung1.Text = ""
            TextBoxEPreis1.Text = ""
            TextBoxGPreis1.Text = ""
            TextBoxZuzahlg1.Text = ""
        ElseIf v = "1" Then
            sSQLCmdDeleteHM &= __HeilmittelIDX_2.ToString
            __HeilmittelIDX_2 = 0

            TextBoxHeilmittelMenge2.Text = ""
            TextBoxLeistung2.Text = ""
            TextBoxHeilmittelBeschreibung2.Text = ""
            TextBoxEPreis2.Text = ""
            TextBoxGPreis2.Text = ""
            TextBoxZuzahlg2.Text = ""
        ElseIf v = "2" Then
            sSQLCmdDeleteHM &= __HeilmittelIDX_Hausbesuch.ToString
            __HeilmittelIDX_Hausbesuch = 0

            TextBoxMengeHausbesuch.Text = ""
            TextBoxLeistungHausbesuch.Text = ""
            TextBoxBeschrHausbesuch.Text = ""
            TextBoxEPreisHausbesuch.Text = ""
            TextBoxGPreisHausbesuch.Text = ""
            TextBoxZuzahlHausbesuch.Text = ""
        ElseIf v = "3" Then
            sSQLCmdDeleteHM &= __HeilmittelIDX_Hausbesuch2.ToString
            __HeilmittelIDX_Hausbesuch2 = 0

            TextBoxMengeHausbesuch2.Text = ""
            TextBoxLeistungHausbesuch2.Text = ""
            TextBoxBeschrHausbesuch2.Text = ""
            TextBoxEPreisHausbesuch2.Text = ""
            TextBoxGPreisHausbesuch2.Text = ""
            TextBoxZuzahlHausbesuch2.Text = ""
        ElseIf v = "4" Then
            sSQLCmdDeleteHM &= __HeilmittelIDX_Verwaltung.ToString
            __HeilmittelIDX_Verwaltung = 0

            TextBoxMengeVerwaltung.Text = ""
            TextBoxLeistungVerwaltung.Text = ""
            TextBoxBeschrVerwaltung.Text = ""
            TextBoxEPreisVerwaltung.Text = ""
            TextBoxGPreisVerwaltung.Text = ""
            TextBoxZuzahlgVerwaltung.Text = ""
        End If

        ' The statement runs once, after the fields are cleared, through the same atomic update
        ' helper used for the status flags.
        Call sql.SQL.runUpdateAtomicSql("Minezo", sSQLCmdDeleteHM)
    End Sub

    ''' <summary>
    ''' A row click enables deletion and a cell click disables it. The state of the delete button
    ''' follows whichever of the two events SuperGrid raised last.
    ''' </summary>
    Private Sub SuperGridControl1_RowClick(sender As System.Object, e As DevComponents.DotNetBar.SuperGrid.GridRowClickEventArgs) Handles SuperGridControl1.RowClick
        ToolStripButtonLoeschen1.Enabled = True
    End Sub

    Private Sub SuperGridControl1_CellClick(sender As System.Object, e As DevComponents.DotNetBar.SuperGrid.GridCellClickEventArgs) Handles SuperGridControl1.CellClick
        ToolStripButtonLoeschen1.Enabled = False
    End Sub

    Private Sub ToolStripButtonErster_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonErster.Click
        ' Activating column 0 of a row moves the active row to it.
        Call SuperGridControl1.PrimaryGrid.GetCell(0, 0).SetActive()
    End Sub
    Private Sub ToolStripButtonLetzter_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonLetzter.Click
        Dim anzahl As Integer = SuperGridControl1.PrimaryGrid.Rows.Count
        ' The last row has index Count - 1.
        SuperGridControl1.PrimaryGrid.GetCell(anzahl - 1, 0).SetActive()
    End Sub
    Private Sub ToolStripButtonVorheriger_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonVorheriger.Click
        Dim actIdx As Integer = SuperGridControl1.ActiveRow.Index

        ' At the first row, index 0, the handler returns.
        If actIdx <= 0 Then Return

        SuperGridControl1.PrimaryGrid.GetCell(actIdx - 1, 0).SetActive()
    End Sub
    Private Sub ToolStripButtonNaechster_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNaechster.Click
        Dim anzahl As Integer = SuperGridControl1.PrimaryGrid.Rows.Count - 1
        Dim actIdx As Integer = SuperGridControl1.ActiveRow.Index

        ' With 5 rows, anzahl is 4. An active index of 4 stays where it is, and 3 moves to 4.
        If actIdx >= anzahl Then Return

        SuperGridControl1.PrimaryGrid.GetCell(actIdx + 1, 0).SetActive()
    End Sub

    ''' <summary>
    ''' Prints the taxation fields only: invoice number, receipt number and barcode are left empty.
    ''' </summary>
    Private Sub TaxierungToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TaxierungToolStripMenuItem.Click
        Dim values As VerordnugVorlagen.hmv18Data

        values.IK = TextBoxXIKLeistungserbringer.Text
        values.GesamtZuzahlg = TextBoxGesZuzahlg.Text
        values.GesamtBrutto = TextBoxXGesBrutto.Text

        values.HeilmittelPosNr_1 = TextBoxHeilmittelPos1.Text
        values.Faktor_1 = TextBoxFaktorH1.Text

        ' The second printed position is read from TextBoxHeilmittelPos3 and the third from
        ' TextBoxHeilmittelPos2. The combined print uses the same pairing.
        values.HeilmittelPosNr_2 = TextBoxHeilmittelPos3.Text
        values.Faktor_2 = TextBoxFaktorH2.Text

        values.HeilmittelPosNr_3 = TextBoxHeilmittelPos2.Text

        values.Wegegeld = TextBoxXWegegeld.Text
        values.Faktor_WG = TextBoxXFaktorWegegeld.Text
        values.Wegegeld_Km = TextBoxXKm.Text

        values.Hausbesuch_1 = TextBoxXHausbesuch1.Text
        values.Faktor_HB1 = TextBoxXFaktorHausbesuch1.Text

        values.Hausbesuch_2 = TextBoxXHausbesuch2.Text
        values.Faktor_HB2 = TextBoxXfaktorHausbesuch2.Text

        values.RG_Nummer = ""
        values.Belegnummer = ""
        values.Code39 = ""

        Dim d As New VerordnugVorlagen.hmv18
        ' All three print handlers pass the same four stored offsets: taxation X and Y, then
        ' barcode X and Y.
        d.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV18TaxX, JalnevanProperties.HMVPrinterOffsets.HMV18TaxY, JalnevanProperties.HMVPrinterOffsets.HMV18BarX, JalnevanProperties.HMVPrinterOffsets.HMV18BarY)
        d.print(values)
    End Sub

    ''' <summary>
    ''' Prints only the barcode: every taxation field is left empty.
    ''' </summary>
    Private Sub BarcodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BarcodeToolStripMenuItem.Click
        Dim values As VerordnugVorlagen.hmv18Data

        values.IK = ""
        values.GesamtZuzahlg = ""
        values.GesamtBrutto = ""

        values.HeilmittelPosNr_1 = ""
        values.Faktor_1 = ""
        values.HeilmittelPosNr_2 = ""
        values.Faktor_2 = ""
        values.HeilmittelPosNr_3 = ""

        values.Wegegeld = ""
        values.Faktor_WG = ""
        values.Wegegeld_Km = ""

        values.Hausbesuch_1 = ""
        values.Faktor_HB1 = ""

        values.Hausbesuch_2 = ""
        values.Faktor_HB2 = ""

        values.RG_Nummer = ""
        values.Belegnummer = ""

        ' The barcode carries the prescription IDX, the same value drawn on screen by
        ' createBarcode128.
        values.Code39 = __VerordnungIDX.ToString

        Dim d As New VerordnugVorlagen.hmv18
        d.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV18TaxX, JalnevanProperties.HMVPrinterOffsets.HMV18TaxY, JalnevanProperties.HMVPrinterOffsets.HMV18BarX, JalnevanProperties.HMVPrinterOffsets.HMV18BarY)
        d.print(values)
    End Sub

    ''' <summary>
    ''' Combines the taxation print with the barcode. It fills the same fields as the taxation
    ''' handler and also sets the barcode to the prescription IDX.
    ''' </summary>
    Private Sub TaxierungBarcodeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TaxierungBarcodeToolStripMenuItem.Click
        Dim values As VerordnugVorlagen.hmv18Data

        values.IK = TextBoxXIKLeistungserbringer.Text
        values.GesamtZuzahlg = TextBoxGesZuzahlg.Text
        values.GesamtBrutto = TextBoxXGesBrutto.Text

        values.HeilmittelPosNr_1 = TextBoxHeilmittelPos1.Text
        values.Faktor_1 = TextBoxFaktorH1.Text

        values.HeilmittelPosNr_2 = TextBoxHeilmittelPos3.Text
        values.Faktor_2 = TextBoxFaktorH2.Text
        values.HeilmittelPosNr_3 = TextBoxHeilmittelPos2.Text

        values.Wegegeld = TextBoxXWegegeld.Text
        values.Faktor_WG = TextBoxXFaktorWegegeld.Text
        values.Wegegeld_Km = TextBoxXKm.Text

        values.Hausbesuch_1 = TextBoxXHausbesuch1.Text
        values.Faktor_HB1 = TextBoxXFaktorHausbesuch1.Text

        values.Hausbesuch_2 = TextBoxXHausbesuch2.Text
        values.Faktor_HB2 = TextBoxXfaktorHausbesuch2.Text

        values.RG_Nummer = ""
        values.Belegnummer = ""

        values.Code39 = __VerordnungIDX.ToString

        Dim d As New VerordnugVorlagen.hmv18
        d.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV18TaxX, JalnevanProperties.HMVPrinterOffsets.HMV18TaxY, JalnevanProperties.HMVPrinterOffsets.HMV18BarX, JalnevanProperties.HMVPrinterOffsets.HMV18BarY)
        d.print(values)
    End Sub

    ''' <summary>
    ''' Checking one of the two fee boxes unchecks the other. Unchecking either one leaves both
    ''' unchecked.
    ''' </summary>
    Private Sub CheckBoxGebFrei_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxGebFrei.CheckedChanged
        If CheckBoxGebFrei.Checked = True Then
            CheckBoxGebPflichtig.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Setting the other box to False raises its handler, which does nothing when unchecked, so the
    ''' two handlers do not call each other in a loop. Co-payments already on screen are recomputed
    ''' only when a quantity changes.
    ''' </summary>
    Private Sub CheckBoxGebPflichtig_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxGebPflichtig.CheckedChanged
        If CheckBoxGebPflichtig.Checked = True Then
            CheckBoxGebFrei.Checked = False
        End If
    End Sub

    Private Sub ToolStripButtonHMVCheck_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonHMVCheck.Click
        ' The form is saved first, and the check is skipped if the save fails, so the dialog works
        ' on stored data.
        If Not save() Then Return

        Dim hmvChk As New HMKCheckvb

        Dim hmvDaten As New HMKCheckvb.HMVData
        hmvDaten.HMVIdx = __VerordnungIDX
        hmvDaten.hmvTyp = __iHMVTyp
        hmvDaten.patientIDX = __PatientIDX
        hmvDaten.arztIDX = __ArztIDX
        hmvDaten.patientName = UcPatientSelector1.Nachname
        hmvDaten.arztName = UcArztSelector1.Nachname
        hmvDaten.indikationsschluessel = TextBoxIndikationsschluessel.Text
        hmvDaten.hmvArt = ComboBoxErstFolgeVerordnung.Text
        ' CDate uses the current culture. Empty or invalid date text raises InvalidCastException
        ' here, after the save has already run.
        hmvDaten.rezeptDatum = CDate(TextBoxRezeptDatum.Text)
        hmvDaten.behandlStart = CDate(TextBoxBehandlungsbegin.Text)
        ' Quantities are read with tools.tools.saveCastToInteger rather than CDate or Convert.
        hmvDaten.Menge_1 = tools.tools.saveCastToInteger(TextBoxHeilmittelMenge1.Text)
        hmvDaten.Menge_2 = tools.tools.saveCastToInteger(TextBoxHeilmittelMenge2.Text)
        hmvDaten.Leistung_1 = TextBoxLeistung1.Text
        hmvDaten.Leistung_2 = TextBoxLeistung2.Text
        hmvDaten.Leistung_1_Text = TextBoxHeilmittelBeschreibung1.Text
        hmvDaten.Leistung_2_Text = TextBoxHeilmittelBeschreibung2.Text

        hmvChk.setHMVData(hmvDaten)
        hmvChk.ShowDialog()
    End Sub

    Private Sub ButtonXGenehmigung_Click(sender As System.Object, e As System.EventArgs) Handles ButtonXGenehmigung.Click
        ' The approval form is used as the project's default instance and receives the
        ' prescription IDX before it is shown modally.
        FormGenehmigung.setVerordnungIDX(__VerordnungIDX)
        FormGenehmigung.ShowDialog()
    End Sub

    Private Sub TextBoxXDiagnose_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBoxXDiagnose.ButtonCustomClick
        ' A new text-module picker is opened, filtered to the Diagnose category. The text box
        ' changes only when the result is marked valid, so cancelling keeps the current text.
        Dim d As New FormTextbausteine
        d.setFilter("Kategorie", "Diagnose")
        d.ShowDialog()

        Dim c As FormTextbausteine.sResult = d.GetResult()
        If c.valid Then
            TextBoxXDiagnose.Text = c.txt
        End If
    End Sub

    Private Sub TextBoxXBefund_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBoxXBefund.ButtonCustomClick
        ' The same picker flow as for the diagnosis, filtered to the Befund category.
        Dim d As New FormTextbausteine
        d.setFilter("Kategorie", "Befund")
        d.ShowDialog()

        Dim c As FormTextbausteine.sResult = d.GetResult()
        If c.valid Then
            TextBoxXBefund.Text = c.txt
        End If
    End Sub

    Private Sub TextBoxXICD10_ButtonCustomClick(sender As System.Object, e As System.EventArgs) Handles TextBoxXICD10.ButtonCustomClick
        ' The code list is the window the ICD-10 menu item keeps, loaded at start. Shown here as a
        ' dialog, it must not be visible or minimized from that use, and its last pick is cleared.
        FormICD10Codes.result.valid = False
        FormICD10Codes.Hide()
        FormICD10Codes.WindowState = FormWindowState.Normal
        FormICD10Codes.ShowDialog()
        ' Only the ICD code text of the pick is copied into the box.
        Dim c As FormICD10Codes.sResult = FormICD10Codes.GetResult()
        If c.valid Then
            TextBoxXICD10.Text = c.txtICD
        End If
    End Sub
End Class
