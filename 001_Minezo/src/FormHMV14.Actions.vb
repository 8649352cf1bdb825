' Event handlers for one prescription form: choosing services for the remedy rows, pricing them,
' recomputing totals when a quantity changes, deleting rows, saving status flags, moving through
' the grid and printing the billing form. Each priced row has its own set of text boxes: service
' code, description, unit price, total and co-payment. Service selection writes the unit price
' that the quantity handler later reads, so a row must be chosen before typing a quantity updates
' its totals. The key fields __PatientIDX, __VerordnungIDX and the __HeilmittelIDX_* fields carry
' state between handlers. Row handlers find their row through each control's Tag: 0, 1 and 5 for
' the three remedy rows, 2 and 3 for home visits, and 4 for administration.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports System.Drawing.Printing
Imports sql.SQL
Imports System.Data.OleDb
Imports DevComponents.DotNetBar.Rendering
Imports TXTextControl
Imports DevComponents.DotNetBar.Controls
Imports VerordnugVorlagen
Imports System.Windows.Forms
Imports tools

Partial Public Class FormHMV14
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Picks the service for the second remedy row. Two checks come first: CheckDataForHeilmittel,
    ''' then the row's quantity validator. Only when both pass is the selection dialog opened and
    ''' the row's prices computed from the chosen service.
    ''' </summary>
    Private Sub TextBoxLeistung2_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxLeistung2.ButtonCustomClick
        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If

        ' A failed quantity check shows the hint about the number of secondary remedies and stops
        ' before any dialog opens. A passing check removes that hint, so a warning from an earlier
        ' attempt does not stay on screen.
        If SuperValidatorCheckHMMenge2.Validate = False Then
            StaticText.SetHinweisText(StaticText.Idx_AnzahlSekundaereHM)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlSekundaereHM)
        End If


        Dim f As New FormSelectLeistungOnlyNeu("LOGO")
        ' The dialog checks the patient's rate data for the insurer IK before it is shown. If that
        ' check fails, the dialog never opens and the row stays unchanged.
        If f.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then
            Exit Sub
        End If

        f.ShowDialog()
        ' An empty result means nothing was chosen, so the row keeps its previous contents.
        If String.IsNullOrEmpty(f.ResultLeistung) Then
            Exit Sub
        End If


        ' The patient's rate number is used as an index into the array of rates loaded for the
        ' chosen service. That array therefore needs at least nVsatz + 1 entries.
        Dim nVsatz As Integer = SQL.LoadVSatzForPatientNo(__PatientIDX)
        Dim heilmittelKurzBezeichnung As String = f.ResultLeistung
        Dim werte() As String = SQL.LoadAbrechnungssatz(heilmittelKurzBezeichnung)
        Dim Selbstbet As String
        Selbstbet = SQL.LoadSelbstbeteiligung(heilmittelKurzBezeichnung)

        Dim ePreis As Double
        Dim gPreis As Double
        Dim zuzahlg As Double
        Dim menge As Double

        ' The string at that index is converted implicitly to Double, using VB's string-to-number
        ' conversion.
        ePreis = werte(nVsatz)
        ' A quantity that cannot be parsed becomes 0. The unit price is still shown, but the total
        ' and co-payment both come out as 0.
        Try
            menge = Convert.ToDouble(TextBoxHeilmittelMenge2.Text)
        Catch ex As Exception
            menge = 0
        End Try

        gPreis = menge * ePreis

        ' A co-payment applies only when the service's Selbstbeteiligung value, trimmed of spaces,
        ' is "J" and the liable box is ticked. Example: unit price 20.50 and quantity 6 give a
        ' total of 123.00 and a co-payment of 2.05 × 6 = 12.30.
        If (Selbstbet.Trim(" "c) = "J") And (CheckBoxGebPflichtig.Checked = True) Then
            zuzahlg = ePreis * 10 / 100
            zuzahlg = zuzahlg * menge
        Else
            zuzahlg = 0.0
        End If

        ' Only the service code, description and the three price boxes are written here. The
        ' quantity box is not touched, so the quantity handler does not run as a result of this
        ' step.
        TextBoxLeistung2.Text = f.ResultLeistung
        TextBoxHeilmittelBeschreibung2.Text = f.ResultBeschreibung
        TextBoxEPreis2.Text = ReformatDoubleDE(ePreis)
        TextBoxGPreis2.Text = ReformatDoubleDE(gPreis)
        TextBoxZuzahlg2.Text = ReformatDoubleDE(zuzahlg)
    End Sub


    ''' <summary>
    ''' Does the same work as the second-row handler, but for the third remedy row. It uses its own
    ''' validator, the hint for supplementary remedies, and the third row's text boxes.
    ''' </summary>
    Private Sub TextBoxLeistung3_ButtonCustomClick(sender As Object, e As System.EventArgs) Handles TextBoxLeistung3.ButtonCustomClick

        If CheckDataForHeilmittel() = False Then
            Exit Sub
        End If

        If SuperValidatorCheckHMMenge3.Validate = False Then

            StaticText.SetHinweisText(StaticText.Idx_AnzahlErgaenzendeHM)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlErgaenzendeHM)
        End If


        Dim f As New FormSelectLeistungOnlyNeu("LOGO")
        If f.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) = False Then
            Exit Sub
        End If

        f.ShowDialog()
        If String.IsNullOrEmpty(f.ResultLeistung) Then
            Exit Sub
        End If
        Dim nVsatz As Integer = SQL.LoadVSatzForPatientNo(__PatientIDX)
        Dim heilmittelKurzBezeichnung As String = f.ResultLeistung
        Dim werte() As String = SQL.LoadAbrechnungssatz(heilmittelKurzBezeichnung)
        Dim Selbstbet As String
        Selbstbet = SQL.LoadSelbstbeteiligung(heilmittelKurzBezeichnung)

        Dim ePreis As Double
        Dim gPreis As Double
        Dim zuzahlg As Double
        Dim menge As Double

        ' Example: a rate of 15.00 with a quantity of 4 in the third row gives a total of 60.00,
        ' and 6.00 if a co-payment is due.
        ePreis = werte(nVsatz)
        Try
            menge = Convert.ToDouble(TextBoxHeilmittelMenge3.Text)
        Catch ex As Exception
            menge = 0
        End Try

        gPreis = menge * ePreis

        If (Selbstbet.Trim(" "c) = "J") And (CheckBoxGebPflichtig.Checked = True) Then
            zuzahlg = ePreis * 10 / 100
            zuzahlg = zuzahlg * menge
        Else
            zuzahlg = 0.0
        End If

        TextBoxLeistung3.Text = f.ResultLeistung
        TextBoxHeilmittelBeschreibung3.Text = f.ResultBeschreibung
        TextBoxEPreis3.Text = ReformatDoubleDE(ePreis)
        TextBoxGPreis3.Text = ReformatDoubleDE(gPreis)
        TextBoxZuzahlg3.Text = ReformatDoubleDE(zuzahlg)

    End Sub

    ''' <summary>
    ''' The button caption decides the mode. The first click creates the report from the RTF
    ''' template in Therapiebericht_Path, shows the text, copies it into column 7 of the active grid
    ''' row, and changes the caption. Later clicks pass the edited text back to fillReport with
    ''' False. Changing either caption string would break this switch.
    ''' </summary>
    Private Sub ButtonArztberichtAnlegen_Click(sender As Object, e As System.EventArgs) Handles ButtonArztberichtAnlegen.Click
        If ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen" Then
            Dim Berichttext As String
            Berichttext = berichtStart.fillReport(__VerordnungIDX, Therapiebericht_Path + "\Therapiebericht.rtf", True)
            TextBoxArztbericht.Text = Berichttext
            Dim ris As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
            tools.SuperGrid.setCellContent(SuperGridControl1, ris, 7, Berichttext)
            LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
            ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
        Else
            berichtStart.fillReport(__VerordnungIDX, TextBoxArztbericht.Text.Trim(" "c), False)
        End If
    End Sub


    ''' <summary>
    ''' The label always shows the ID between asterisks, even when the ID is empty. The Code 128
    ''' image, which includes a checksum, is drawn only for a non-empty ID.
    ''' </summary>
    Private Sub createBarcode128(Verordnung_ID As String)
        LabelVerordnungNr.Text = "*" + Verordnung_ID + "*"

        Dim barcodeDraw As Zen.Barcode.Code128BarcodeDraw = Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum

        If ((Verordnung_ID <> "") And (Verordnung_ID IsNot Nothing)) Then
            PictureBoxBarCode.Image = barcodeDraw.Draw(Verordnung_ID.ToString(), 40, 2)

        End If

    End Sub

    ''' <summary>
    ''' Writes one Boolean column of the current prescription's row. The value is stored as the text
    ''' of Boolean.ToString, meaning "True" or "False" in quotes, and the statement runs at once
    ''' through the named connection.
    ''' </summary>
    Public Sub UpdateVerwaltungInfo(spalte As String, f As Boolean)
        Dim szSql As String = ""
        szSql += spalte + "='" + f.ToString + "'"

        Dim strSql As String = "UPDATE [ALGE].[dbo].[Behandlungen_ERGO_64] SET "
        strSql += szSql
        strSql += " WHERE IDX = " + __VerordnungIDX.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", strSql)
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked, so any code that sets these three boxes
    ''' also writes the flag to the database.
    ''' </summary>
    Private Sub CheckBoxFreigeben_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxFreigeben.CheckedChanged
        UpdateVerwaltungInfo("freigegeben", CheckBoxFreigeben.Checked)
    End Sub

    Private Sub CheckBoxabgerechnet_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxabgerechnet.CheckedChanged
        UpdateVerwaltungInfo("abgerechnet", CheckBoxabgerechnet.Checked)
    End Sub

    Private Sub CheckBoxselbstzahler_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxselbstzahler.CheckedChanged
        UpdateVerwaltungInfo("selbstzahler", CheckBoxselbstzahler.Checked)
    End Sub

    ''' <summary>
    ''' One handler serves all six quantity boxes, and the sender's Tag picks the row. The quantity
    ''' must parse as Int16, which rules out fractions, empty text and values above 32767. It must
    ''' also be non-zero. If either rule fails, the handler exits and the old total and co-payment
    ''' stay in place.
    ''' </summary>
    Private Sub TextBoxHeilmittelMenge_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxHeilmittelMenge1.TextChanged, _
         TextBoxHeilmittelMenge2.TextChanged, TextBoxMengeHausbesuch.TextChanged, TextBoxMengeHausbesuch2.TextChanged, _
        TextBoxMengeVerwaltung.TextChanged, TextBoxHeilmittelMenge3.TextChanged

        Dim menge As String = sender.Text
        Dim menge_i As Integer = 0

        ' A disabled box is never recalculated, even if its text changes.
        If (sender.enabled = False) Then Exit Sub

        Try
            menge_i = Convert.ToInt16(menge)
        Catch ex As Exception
            Exit Sub
        End Try

        ' Clearing a quantity or setting it to 0 does not reset the row's totals. Only the delete
        ' handler clears them.
        If menge_i = 0 Then
            Exit Sub
        End If
        Dim ePreis_d As Double
        Dim gPreis_d As Double
        Dim zuzahlg_d As Double

        ' Tags are compared with numbers, so the Tag strings that the delete handler matches, such
        ' as "5", must also convert to these numbers.
        Dim wort As Object = sender.tag
        If wort = 0 Then
            Try
                ' If the unit price box is empty or not numeric, for example because no service
                ' has been chosen yet, the handler exits without touching the row.
                ePreis_d = Convert.ToDouble(TextBoxEPreis1.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            gPreis_d = menge_i * ePreis_d
            ' This is the same 10 percent per unit as in the service selection, under the same
            ' conditions. For example, a unit price of 12.00 and a quantity of 3 give 36.00 and 3.60.
            If ZuzahlungPflichtig(TextBoxLeistung1.Text, CheckBoxGebPflichtig.Checked) Then
                zuzahlg_d = ePreis_d * 10 / 100
                zuzahlg_d = zuzahlg_d * menge_i
            Else
                zuzahlg_d = 0.0
            End If
            TextBoxGPreis1.Text = ReformatDoubleDE(gPreis_d)
            TextBoxZuzahlg1.Text = ReformatDoubleDE(zuzahlg_d)
        ElseIf wort = 1 Then
            Try
                ePreis_d = Convert.ToDouble(TextBoxEPreis2.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            gPreis_d = menge_i * ePreis_d
            ' ZuzahlungPflichtig receives the row's service code and the liable checkbox, so the
            ' result can differ from row to row.
            If ZuzahlungPflichtig(TextBoxLeistung2.Text, CheckBoxGebPflichtig.Checked) Then
                zuzahlg_d = ePreis_d * 10 / 100
                zuzahlg_d = zuzahlg_d * menge_i
            Else
                zuzahlg_d = 0.0
            End If
            TextBoxGPreis2.Text = ReformatDoubleDE(gPreis_d)
            TextBoxZuzahlg2.Text = ReformatDoubleDE(zuzahlg_d)
        ElseIf wort = 5 Then
            Try
                ePreis_d = Convert.ToDouble(TextBoxEPreis3.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            gPreis_d = menge_i * ePreis_d
            If ZuzahlungPflichtig(TextBoxLeistung3.Text, CheckBoxGebPflichtig.Checked) Then
                zuzahlg_d = ePreis_d * 10 / 100
                zuzahlg_d = zuzahlg_d * menge_i
            Else
                zuzahlg_d = 0.0
            End If
            TextBoxGPreis3.Text = ReformatDoubleDE(gPreis_d)
            TextBoxZuzahlg3.Text = ReformatDoubleDE(zuzahlg_d)
        ElseIf wort = 2 Then
            Try
                ePreis_d = Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            gPreis_d = menge_i * ePreis_d
            If ZuzahlungPflichtig(TextBoxLeistungHausbesuch.Text, CheckBoxGebPflichtig.Checked) Then
                zuzahlg_d = ePreis_d * 10 / 100
                zuzahlg_d = zuzahlg_d * menge_i
            Else
                zuzahlg_d = 0.0
            End If
            TextBoxGPreisHausbesuch.Text = ReformatDoubleDE(gPreis_d)
            TextBoxZuzahlHausbesuch.Text = ReformatDoubleDE(zuzahlg_d)
        ElseIf wort = 3 Then
            Try
                ePreis_d = Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            gPreis_d = menge_i * ePreis_d
            If ZuzahlungPflichtig(TextBoxLeistungHausbesuch2.Text, CheckBoxGebPflichtig.Checked) Then
                zuzahlg_d = ePreis_d * 10 / 100
                zuzahlg_d = zuzahlg_d * menge_i
            Else
                zuzahlg_d = 0.0
            End If
            TextBoxGPreisHausbesuch2.Text = ReformatDoubleDE(gPreis_d)
            TextBoxZuzahlHausbesuch2.Text = ReformatDoubleDE(zuzahlg_d)
        ElseIf wort = 4 Then
            Try
                ePreis_d = Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
            Catch ex As Exception
                Exit Sub
            End Try
            gPreis_d = menge_i * ePreis_d
            If ZuzahlungPflichtig(TextBoxLeistungVerwaltung.Text, CheckBoxGebPflichtig.Checked) Then
                zuzahlg_d = ePreis_d * 10 / 100
                zuzahlg_d = zuzahlg_d * menge_i
            Else
                zuzahlg_d = 0.0
            End If
            TextBoxGPreisVerwaltung.Text = ReformatDoubleDE(gPreis_d)
            TextBoxZuzahlgVerwaltung.Text = ReformatDoubleDE(zuzahlg_d)
        End If
    End Sub

    ''' <summary>
    ''' One click handler serves several delete icons, and the sender's Tag selects which row is
    ''' removed. For that row it adds the stored record key to the DELETE statement, resets the key
    ''' to 0, and blanks all six of the row's text boxes.
    ''' </summary>
    Private Sub PictureBoxHMDelete1_Click(sender As Object, e As System.EventArgs) Handles PictureBoxHMDelete2.Click,
        PictureBoxHMDelete3.Click, PictureBoxHMDelete4.Click, PictureBoxHMDelete5.Click, PictureBoxHMDelete6.Click

        Dim strSql As String
        strSql = "DELETE FROM [ALGE].[dbo].[Heilmittel] WHERE IDX = "

        Select Case sender.tag
            Case "0"
                ' The key must be appended before it is reset. Reversing these two steps would put
                ' 0 into the statement instead of the real key.
                strSql += __HeilmittelIDX_1.ToString
                __HeilmittelIDX_1 = 0
                ' Blanking the quantity fires the quantity handler. An empty string fails the
                ' Int16 conversion, so no recalculation runs while the row is cleared.
                TextBoxHeilmittelMenge1.Text = ""
                TextBoxLeistung1.Text = ""
                TextBoxHeilmittelBeschreibung1.Text = ""
                TextBoxEPreis1.Text = ""
                TextBoxGPreis1.Text = ""
                TextBoxZuzahlg1.Text = ""
            Case "1"
                strSql += __HeilmittelIDX_2.ToString
                __HeilmittelIDX_2 = 0
                TextBoxHeilmittelMenge2.Text = ""
                TextBoxLeistung2.Text = ""
                TextBoxHeilmittelBeschreibung2.Text = ""
                TextBoxEPreis2.Text = ""
                TextBoxGPreis2.Text = ""
                TextBoxZuzahlg2.Text = ""
            Case "5"
                strSql += __HeilmittelIDX_3.ToString
                __HeilmittelIDX_3 = 0
                TextBoxHeilmittelMenge3.Text = ""
                TextBoxLeistung3.Text = ""
                TextBoxHeilmittelBeschreibung3.Text = ""
                TextBoxEPreis3.Text = ""
                TextBoxGPreis3.Text = ""
                TextBoxZuzahlg3.Text = ""
            Case "2"
                strSql += __HeilmittelIDX_Hausbesuch.ToString
                __HeilmittelIDX_Hausbesuch = 0
                TextBoxMengeHausbesuch.Text = ""
                TextBoxLeistungHausbesuch.Text = ""
                TextBoxBeschrHausbesuch.Text = ""
                TextBoxEPreisHausbesuch.Text = ""
                TextBoxGPreisHausbesuch.Text = ""
                TextBoxZuzahlHausbesuch.Text = ""
            Case "3"
                strSql += __HeilmittelIDX_Hausbesuch2.ToString
                __HeilmittelIDX_Hausbesuch2 = 0
                TextBoxMengeHausbesuch2.Text = ""
                TextBoxLeistungHausbesuch2.Text = ""
                TextBoxBeschrHausbesuch2.Text = ""
                TextBoxEPreisHausbesuch2.Text = ""
                TextBoxGPreisHausbesuch2.Text = ""
                TextBoxZuzahlHausbesuch2.Text = ""
            Case "4"
                strSql += __HeilmittelIDX_Verwaltung.ToString
                __HeilmittelIDX_Verwaltung = 0
                TextBoxMengeVerwaltung.Text = ""
                TextBoxLeistungVerwaltung.Text = ""
                TextBoxBeschrVerwaltung.Text = ""
                TextBoxEPreisVerwaltung.Text = ""
                TextBoxGPreisVerwaltung.Text = ""
                TextBoxZuzahlgVerwaltung.Text = ""
        End Select
        ' The delete runs after the form has already dropped its reference to the record.
        runUpdateAtomicSql("Minezo", strSql)
    End Sub

    ''' <summary>
    ''' The delete button is turned on only by a row click. Any cell click turns it off again.
    ''' </summary>
    Private Sub SuperGridControl1_RowClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridRowClickEventArgs) Handles SuperGridControl1.RowClick
        ToolStripButtonLoeschen1.Enabled = True
    End Sub

    Private Sub SuperGridControl1_CellClick(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridCellClickEventArgs) Handles SuperGridControl1.CellClick
        ToolStripButtonLoeschen1.Enabled = False
    End Sub

    ''' <summary>
    ''' Each navigation button activates the first-column cell of its target row.
    ''' </summary>
    Private Sub ToolStripButtonErster_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonErster.Click
        Me.SuperGridControl1.PrimaryGrid.GetCell(0, 0).SetActive()
    End Sub

    ''' <summary>
    ''' The last row's index is Count - 1. With 10 rows, row 9 becomes active.
    ''' </summary>
    Private Sub ToolStripButtonLetzter_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonLetzter.Click
        Dim rowCount As Integer = Me.SuperGridControl1.PrimaryGrid.Rows.Count
        Me.SuperGridControl1.PrimaryGrid.GetCell(rowCount - 1, 0).SetActive()
    End Sub

    Private Sub ToolStripButtonVorheriger_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonVorheriger.Click
        ' Reads the active row's index, so this button relies on a row being active. It stops at
        ' row 0.
        Dim rowActive As Integer = Me.SuperGridControl1.ActiveRow.Index
        If rowActive > 0 Then
            Me.SuperGridControl1.PrimaryGrid.GetCell(rowActive - 1, 0).SetActive()
        End If
    End Sub

    Private Sub ToolStripButtonNaechster_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonNaechster.Click
        ' Moves only while the active index is below Count - 1, so it never steps past the last
        ' row.
        Dim anzahlRows As Integer = Me.SuperGridControl1.PrimaryGrid.Rows.Count - 1
        Dim rowActive As Integer = Me.SuperGridControl1.ActiveRow.Index

        If rowActive < anzahlRows Then
            Me.SuperGridControl1.PrimaryGrid.GetCell(rowActive + 1, 0).SetActive()
        End If
    End Sub

    ''' <summary>
    ''' Fills the print data from the billing text boxes, including invoice and receipt numbers.
    ''' Code39 is left empty.
    ''' </summary>
    Private Sub TaxierungToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles TaxierungToolStripMenuItem.Click
        Dim data As New VerordnugVorlagen.hmv14Data

        data.IK = TextBoxXIKLeistungserbringer.Text
        data.GesamtZuzahlg = TextBoxGesZuzahlg.Text
        data.GesamtBrutto = TextBoxXGesBrutto.Text
        data.HeilmittelPosNr_1 = TextBoxHeilmittelPos1.Text
        data.Faktor_1 = TextBoxFaktorH1.Text
        data.HeilmittelPosNr_2 = TextBoxHeilmittelPos3.Text
        data.Faktor_2 = TextBoxFaktorH2.Text
        data.HeilmittelPosNr_3 = TextBoxHeilmittelPos2.Text
        data.Faktor_3 = TextBoxXFaktorH3.Text
        data.Wegegeld = TextBoxXWegegeld.Text
        data.Faktor_WG = TextBoxXFaktorWegegeld.Text
        data.Wegegeld_Km = TextBoxXKm.Text
        data.Hausbesuch_1 = TextBoxXHausbesuch1.Text
        data.Faktor_HB1 = TextBoxXFaktorHausbesuch1.Text
        data.Hausbesuch_2 = TextBoxXHausbesuch2.Text
        data.Faktor_HB2 = TextBoxXfaktorHausbesuch2.Text
        data.RG_Nummer = TextBoxXRechnungsnummer.Text
        data.Belegnummer = TextBoxXBelegnummer.Text
        data.Code39 = ""

        Dim pdf As New VerordnugVorlagen.hmv14

        ' The four offsets come from the printer settings. They set the X and Y positions of the
        ' billing block and the barcode block.
        pdf.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV14TaxX, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14TaxY, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14BarX, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14BarY _
                      )
        pdf.print(data)
    End Sub

    ''' <summary>
    ''' Every billing field is blank and only Code39 carries a value: the prescription key.
    ''' </summary>
    Private Sub BarcodeToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles BarcodeToolStripMenuItem.Click
        Dim data As New VerordnugVorlagen.hmv14Data

        data.IK = ""
        data.GesamtZuzahlg = ""
        data.GesamtBrutto = ""
        data.HeilmittelPosNr_1 = ""
        data.Faktor_1 = ""
        data.HeilmittelPosNr_2 = ""
        data.Faktor_2 = ""
        data.HeilmittelPosNr_3 = ""
        data.Faktor_3 = ""
        data.Wegegeld = ""
        data.Faktor_WG = ""
        data.Wegegeld_Km = ""
        data.Hausbesuch_1 = ""
        data.Faktor_HB1 = ""
        data.Hausbesuch_2 = ""
        data.Faktor_HB2 = ""
        data.RG_Nummer = ""
        data.Belegnummer = ""
        data.Code39 = __VerordnungIDX.ToString

        Dim pdf As New VerordnugVorlagen.hmv14

        pdf.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV14TaxX, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14TaxY, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14BarX, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14BarY _
                      )
        pdf.print(data)
    End Sub

    ''' <summary>
    ''' Prints the billing fields and the prescription key as Code39, but leaves the invoice and
    ''' receipt numbers blank.
    ''' </summary>
    Private Sub TaxierungBarcodeToolStripMenuItem_Click(sender As Object, e As System.EventArgs) Handles TaxierungBarcodeToolStripMenuItem.Click
        Dim data As New VerordnugVorlagen.hmv14Data

        data.IK = TextBoxXIKLeistungserbringer.Text
        data.GesamtZuzahlg = TextBoxGesZuzahlg.Text
        data.GesamtBrutto = TextBoxXGesBrutto.Text
        data.HeilmittelPosNr_1 = TextBoxHeilmittelPos1.Text
        data.Faktor_1 = TextBoxFaktorH1.Text
        data.HeilmittelPosNr_2 = TextBoxHeilmittelPos3.Text
        data.Faktor_2 = TextBoxFaktorH2.Text
        data.HeilmittelPosNr_3 = TextBoxHeilmittelPos2.Text
        data.Faktor_3 = TextBoxXFaktorH3.Text
        data.Wegegeld = TextBoxXWegegeld.Text
        data.Faktor_WG = TextBoxXFaktorWegegeld.Text
        data.Wegegeld_Km = TextBoxXKm.Text
        data.Hausbesuch_1 = TextBoxXHausbesuch1.Text
        data.Faktor_HB1 = TextBoxXFaktorHausbesuch1.Text
        data.Hausbesuch_2 = TextBoxXHausbesuch2.Text
        data.Faktor_HB2 = TextBoxXfaktorHausbesuch2.Text
        data.RG_Nummer = ""
        data.Belegnummer = ""
        data.Code39 = __VerordnungIDX.ToString

        Dim pdf As New VerordnugVorlagen.hmv14

        pdf.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV14TaxX, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14TaxY, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14BarX, _
                      JalnevanProperties.HMVPrinterOffsets.HMV14BarY _
                      )
        pdf.print(data)
    End Sub

    ''' <summary>
    ''' Ticking one box clears the other. Clearing it fires the other box's handler, which does
    ''' nothing when unchecked, so the two handlers never loop. Both boxes can still be unticked at
    ''' the same time.
    ''' </summary>
    Private Sub CheckBoxGebFrei_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxGebFrei.CheckedChanged
        If CheckBoxGebFrei.Checked Then
            CheckBoxGebPflichtig.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Changing the liable box does not recompute totals already shown. The new state is used only
    ''' at the next service selection or quantity change.
    ''' </summary>
    Private Sub CheckBoxGebPflichtig_CheckedChanged(sender As Object, e As System.EventArgs) Handles CheckBoxGebPflichtig.CheckedChanged
        If CheckBoxGebPflichtig.Checked Then
            CheckBoxGebFrei.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Shows a notice and does nothing else.
    ''' </summary>
    Private Sub ToolStripButtonHMVCheck_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonHMVCheck.Click
        USERMessage("Diese Funktion steht in dieser Version von ALGE leider nicht zur Verfügung", "Hinweis")
    End Sub
End Class
