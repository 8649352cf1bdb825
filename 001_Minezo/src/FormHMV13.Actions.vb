' Reacts to user actions on a prescription form. Status checkboxes write single flags to the
' treatment row keyed by __VerordnungIDX. Quantity boxes recompute total price and co-payment for
' one of five service slots, chosen by the sender's Tag. Delete icons remove a slot's Heilmittel
' row and clear that slot's boxes. Toolbar buttons move the active cell in SuperGridControl1, and
' three menu items fill an hmv18Data object from the form and pass it to hmv18 for printing the
' taxation block, the barcode or both. The row keys are form fields shared across the partial
' class; here only the delete handler changes them.
Imports System.Resources

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid

Imports Zen.Barcode
Imports VerordnugVorlagen
Imports System.Data.SqlClient

Imports tools.tools
Imports sql
Imports TXTextControl
Imports TXTextControl.Windows.Forms

Partial Public Class FormHMV13
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Shows the ID between asterisks in the label and draws it as a Code 128 barcode with
    ''' checksum, passing 40 as bar height and 2 as scale.
    ''' </summary>
    Private Sub createBarcode128(ByVal Verordnung_ID As String)
        LabelVerordnungNr.Text = "*" & Verordnung_ID & "*"
        Dim drawobj As Code128BarcodeDraw
        drawobj = BarcodeDrawFactory.Code128WithChecksum
        ' In VB, Nothing compares equal to an empty string, so an empty or Nothing ID leaves the
        ' previous barcode image in place while the label above is still updated.
        If Verordnung_ID <> "" And Verordnung_ID IsNot Nothing Then
            PictureBoxBarCode.Image = drawobj.Draw(Verordnung_ID.ToString, 40, 2)
        End If
    End Sub

    ''' <summary>
    ''' Builds an UPDATE that sets one column of the current treatment row to the text of a Boolean,
    ''' "True" or "False", which SQL Server converts when the column is a bit. The column name comes
    ''' only from the three checkbox handlers below.
    ''' </summary>
    Sub UpdateVerwaltungInfo(spalte As String, f As Boolean)
        Dim s As String = ""
        s += spalte + "='" + f.ToString + "'"
        Dim sqlText As String = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET "
        sqlText += s
        sqlText += " WHERE IDX = " + __VerordnungIDX.ToString
        sql.SQL.runUpdateAtomicSql(NameOf(Minezo), sqlText)
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when code sets Checked, so loading a record into these boxes
    ''' writes the same value back to the database.
    ''' </summary>
    Private Sub CheckBoxFreigeben_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFreigeben.CheckedChanged
        UpdateVerwaltungInfo("freigegeben", CheckBoxFreigeben.Checked)
    End Sub

    Private Sub CheckBoxabgerechnet_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxabgerechnet.CheckedChanged
        UpdateVerwaltungInfo("abgerechnet", CheckBoxabgerechnet.Checked)
    End Sub

    Private Sub CheckBoxselbstzahler_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxselbstzahler.CheckedChanged
        UpdateVerwaltungInfo("selbstzahler", CheckBoxselbstzahler.Checked)
    End Sub

    ''' <summary>
    ''' Shared by five quantity boxes; the sender's Tag (0 and 1 for the two remedies, 2 and 3 for
    ''' the home visits, 4 for administration) selects which unit price, service code and result
    ''' boxes are used. Members are reached late bound on sender, so any control wired here needs
    ''' Text, Enabled and Tag.
    ''' </summary>
    Private Sub TextBoxHeilmittelMenge_TextChanged(sender As Object, e As EventArgs) Handles TextBoxHeilmittelMenge2.TextChanged, TextBoxHeilmittelMenge1.TextChanged, TextBoxMengeHausbesuch.TextChanged, TextBoxMengeHausbesuch2.TextChanged, TextBoxMengeVerwaltung.TextChanged
        Dim s As String
        'TextBoxHeilmittelMenge.Tag=0 es handelt sich um die erste Heilmittelmenge
        'TextBoxHeilmittelMenge.Tag=1 es handelt sich um die zweite Heilmittelmenge
        s = sender.Text()
        Dim x As Integer = 0
        'ist die Speziee enabled
        If sender.enabled = True Then
            'dass ist nur der Fall wenn mit Hausbesuch + Heilmittel abgerechnet wird nicht aber bei reinen Hausbesuchen

            Try
                ' Non-numeric text, an empty box or a value beyond the Int16 range throws and ends
                ' the handler, leaving the previous totals shown.
                x = Convert.ToInt16(s)
            Catch ex As System.Exception
                Return
            End Try
            ' A quantity of 0 also returns without clearing the total and co-payment boxes.
            If x = 0 Then Return
            Dim pr, zpr, pu As Double
            ' Tag is compared with integers here, while the delete handler compares it with
            ' strings; both rely on late-bound conversion of the same Tag values.
            Select Case sender.tag
                Case 0
                    Try
                        ' The unit price is parsed with the current culture, so a German comma
                        ' decimal is read correctly there; an unparsable price stops the update.
                        pr = Convert.ToDouble(TextBoxEPreis1.Text)
                    Catch ex As System.Exception
                        Return
                    End Try
                    ' Example: quantity 6 at unit price 20.50 gives a total of 123.00; if
                    ' co-payment applies it is 20.50 * 10 / 100 = 2.05 per unit, times 6 = 12.30.
                    pu = x * pr
                    ' The co-payment is 10 percent of the unit price per unit, then multiplied by
                    ' the quantity, as in the service selection: only for a service marked "J" and
                    ' a patient liable for it; otherwise it is 0.
                    If ZuzahlungPflichtig(TextBoxLeistung1.Text, CheckBoxGebPflichtig.Checked) Then
                        zpr = (pr * 10 / 100)
                        zpr *= x
                    End If
                    TextBoxGPreis1.Text = tools.tools.ReformatDoubleDE(pu)
                    TextBoxZuzahlg1.Text = tools.tools.ReformatDoubleDE(zpr)
                Case 1
                    Try
                        pr = Convert.ToDouble(TextBoxEPreis2.Text)
                    Catch ex As System.Exception
                        Return
                    End Try
                    pu = x * pr
                    If ZuzahlungPflichtig(TextBoxLeistung2.Text, CheckBoxGebPflichtig.Checked) Then
                        zpr = (pr * 10 / 100)
                        zpr *= x
                    End If
                    TextBoxGPreis2.Text = tools.tools.ReformatDoubleDE(pu)
                    TextBoxZuzahlg2.Text = tools.tools.ReformatDoubleDE(zpr)
                Case 2
                    Try
                        pr = Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
                    Catch ex As System.Exception
                        Return
                    End Try
                    pu = x * pr
                    If ZuzahlungPflichtig(TextBoxLeistungHausbesuch.Text, CheckBoxGebPflichtig.Checked) Then
                        zpr = (pr * 10 / 100)
                        zpr *= x
                    End If
                    TextBoxGPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(pu)
                    TextBoxZuzahlHausbesuch.Text = tools.tools.ReformatDoubleDE(zpr)
                Case 3
                    Try
                        pr = Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
                    Catch ex As System.Exception
                        Return
                    End Try
                    pu = x * pr
                    If ZuzahlungPflichtig(TextBoxLeistungHausbesuch2.Text, CheckBoxGebPflichtig.Checked) Then
                        zpr = (pr * 10 / 100)
                        zpr *= x
                    End If
                    TextBoxGPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(pu)
                    TextBoxZuzahlHausbesuch2.Text = tools.tools.ReformatDoubleDE(zpr)
                Case 4
                    Try
                        pr = Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
                    Catch ex As System.Exception
                        Return
                    End Try
                    pu = x * pr
                    If ZuzahlungPflichtig(TextBoxLeistungVerwaltung.Text, CheckBoxGebPflichtig.Checked) Then
                        zpr = (pr * 10 / 100)
                        zpr *= x
                    End If
                    TextBoxGPreisVerwaltung.Text = tools.tools.ReformatDoubleDE(pu)
                    TextBoxZuzahlgVerwaltung.Text = tools.tools.ReformatDoubleDE(zpr)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Four icons are wired here, and their Tag strings "0" to "4" pick the slot whose database row
    ''' is deleted and whose six text boxes are emptied.
    ''' </summary>
    Private Sub PictureBoxHMDelete1_Click(sender As Object, e As EventArgs) Handles PictureBoxHMDelete5.Click, PictureBoxHMDelete4.Click, PictureBoxHMDelete3.Click, PictureBoxHMDelete2.Click
        Dim sqlText As String = "DELETE FROM [DALDEMEX].[dbo].[Heilmittel] WHERE IDX = "
        Select Case sender.tag
            Case "0"
                ' The key is appended to the SQL before being reset to 0, so the statement targets
                ' the stored row; the zero then marks the slot as empty for the form.
                sqlText += __HeilmittelIDX_1.ToString
                __HeilmittelIDX_1 = 0
                ' Clearing the quantity box raises its TextChanged handler, which fails the number
                ' conversion and returns without touching the price boxes being cleared here.
                TextBoxHeilmittelMenge1.Text = ""
                TextBoxLeistung1.Text = ""
                TextBoxHeilmittelBeschreibung1.Text = ""
                TextBoxEPreis1.Text = ""
                TextBoxGPreis1.Text = ""
                TextBoxZuzahlg1.Text = ""
            Case "1"
                sqlText += __HeilmittelIDX_2.ToString
                __HeilmittelIDX_2 = 0
                TextBoxHeilmittelMenge2.Text = ""
                TextBoxLeistung2.Text = ""
                TextBoxHeilmittelBeschreibung2.Text = ""
                TextBoxEPreis2.Text = ""
                TextBoxGPreis2.Text = ""
                TextBoxZuzahlg2.Text = ""
            Case "2"
                sqlText += __HeilmittelIDX_Hausbesuch.ToString
                __HeilmittelIDX_Hausbesuch = 0
                TextBoxMengeHausbesuch.Text = ""
                TextBoxLeistungHausbesuch.Text = ""
                TextBoxBeschrHausbesuch.Text = ""
                TextBoxEPreisHausbesuch.Text = ""
                TextBoxGPreisHausbesuch.Text = ""
                TextBoxZuzahlHausbesuch.Text = ""
            Case "3"
                sqlText += __HeilmittelIDX_Hausbesuch2.ToString
                __HeilmittelIDX_Hausbesuch2 = 0
                TextBoxMengeHausbesuch2.Text = ""
                TextBoxLeistungHausbesuch2.Text = ""
                TextBoxBeschrHausbesuch2.Text = ""
                TextBoxEPreisHausbesuch2.Text = ""
                TextBoxGPreisHausbesuch2.Text = ""
                TextBoxZuzahlHausbesuch2.Text = ""
            Case "4"
                sqlText += __HeilmittelIDX_Verwaltung.ToString
                __HeilmittelIDX_Verwaltung = 0
                TextBoxMengeVerwaltung.Text = ""
                TextBoxLeistungVerwaltung.Text = ""
                TextBoxBeschrVerwaltung.Text = ""
                TextBoxEPreisVerwaltung.Text = ""
                TextBoxGPreisVerwaltung.Text = ""
                TextBoxZuzahlgVerwaltung.Text = ""
        End Select
        ' The DELETE runs after the boxes are cleared.
        sql.SQL.runUpdateAtomicSql(NameOf(Minezo), sqlText)
    End Sub

    ''' <summary>
    ''' Clicking a row enables deletion; a plain cell click disables it again.
    ''' </summary>
    Private Sub SuperGridControl1_RowClick(sender As Object, e As GridRowClickEventArgs) Handles SuperGridControl1.RowClick
        ToolStripButtonLoeschen1.Enabled = True
    End Sub

    Private Sub SuperGridControl1_CellClick(sender As Object, e As GridCellClickEventArgs) Handles SuperGridControl1.CellClick
        ToolStripButtonLoeschen1.Enabled = False
    End Sub

    Private Sub ToolStripButtonErster_Click(sender As Object, e As EventArgs) Handles ToolStripButtonErster.Click
        ' Activating column 0 of a row moves the grid's selection to that row.
        SuperGridControl1.PrimaryGrid.GetCell(0, 0).SetActive()
    End Sub
    Private Sub ToolStripButtonLetzter_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLetzter.Click
        Dim gesamtzeilen As Integer = SuperGridControl1.PrimaryGrid.Rows.Count
        ' The last row has index count minus 1.
        SuperGridControl1.PrimaryGrid.GetCell(gesamtzeilen - 1, 0).SetActive()
    End Sub
    Private Sub ToolStripButtonVorheriger_Click(sender As Object, e As EventArgs) Handles ToolStripButtonVorheriger.Click

        ' Stops at the first row, so a click there does nothing.
        Dim aktzeile As Integer = SuperGridControl1.ActiveRow.Index
        If aktzeile > 0 Then
            SuperGridControl1.PrimaryGrid.GetCell(aktzeile - 1, 0).SetActive()
        End If
    End Sub
    Private Sub ToolStripButtonNaechster_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNaechster.Click
        ' Highest valid index; the next row is activated only while the current one is below it.
        Dim gesamtzeilen As Integer = SuperGridControl1.PrimaryGrid.Rows.Count - 1
        Dim aktzeile As Integer = SuperGridControl1.ActiveRow.Index
        If aktzeile < gesamtzeilen Then
            SuperGridControl1.PrimaryGrid.GetCell(aktzeile + 1, 0).SetActive()
        End If
    End Sub


    ''' <summary>
    ''' Prints only the taxation block: provider IK, totals, position numbers with factors, mileage
    ''' and home-visit amounts come from the form's text boxes, while invoice number, receipt number
    ''' and Code39 stay empty.
    ''' </summary>
    Private Sub TaxierungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxierungToolStripMenuItem.Click
        Dim Inh As New hmv18Data
        With Inh

            .IK = TextBoxXIKLeistungserbringer.Text
            .GesamtZuzahlg = TextBoxGesZuzahlg.Text ' Zuzahlung
            .GesamtBrutto = TextBoxXGesBrutto.Text
            .HeilmittelPosNr_1 = TextBoxHeilmittelPos1.Text
            .Faktor_1 = TextBoxFaktorH1.Text
            ' Position number 2 is read from TextBoxHeilmittelPos3 and number 3 from
            ' TextBoxHeilmittelPos2.
            .HeilmittelPosNr_2 = TextBoxHeilmittelPos3.Text
            .Faktor_2 = TextBoxFaktorH2.Text
            .HeilmittelPosNr_3 = TextBoxHeilmittelPos2.Text
            .Wegegeld = TextBoxXWegegeld.Text ' Wegegeld
            .Faktor_WG = TextBoxXFaktorWegegeld.Text
            .Wegegeld_Km = TextBoxXKm.Text ' km

            .Hausbesuch_1 = TextBoxXHausbesuch1.Text
            .Faktor_HB1 = TextBoxXFaktorHausbesuch1.Text
            .Hausbesuch_2 = TextBoxXHausbesuch2.Text
            .Faktor_HB2 = TextBoxXfaktorHausbesuch2.Text

            .RG_Nummer = ""
            .Belegnummer = ""

            .Code39 = ""

        End With

        Dim s As New VerordnugVorlagen.hmv18
        ' All three print actions use the same HMV13 offsets for the taxation area (X, Y) and the
        ' barcode area (X, Y), read from JalnevanProperties.
        s.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV13TaxX, JalnevanProperties.HMVPrinterOffsets.HMV13TaxY, JalnevanProperties.HMVPrinterOffsets.HMV13BarX, JalnevanProperties.HMVPrinterOffsets.HMV13BarY)
        s.print(Inh)
    End Sub

    ''' <summary>
    ''' Prints only the barcode: every text field is empty and Code39 carries the treatment row key.
    ''' </summary>
    Private Sub BarcodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BarcodeToolStripMenuItem.Click

        Dim Inh As New hmv18Data
        With Inh

            .IK = ""
            .GesamtZuzahlg = "" ' Zuzahlung
            .GesamtBrutto = ""
            .HeilmittelPosNr_1 = ""
            .Faktor_1 = ""
            .HeilmittelPosNr_2 = ""
            .Faktor_2 = ""
            .HeilmittelPosNr_3 = ""
            .Wegegeld = "" ' Wegegeld
            .Faktor_WG = ""
            .Wegegeld_Km = "" ' km

            .Hausbesuch_1 = ""
            .Faktor_HB1 = ""
            .Hausbesuch_2 = ""
            .Faktor_HB2 = ""

            .RG_Nummer = ""
            .Belegnummer = ""

            ' The barcode content is the same IDX that UpdateVerwaltungInfo uses to find the
            ' treatment row.
            .Code39 = __VerordnungIDX.ToString

        End With

        Dim s As New VerordnugVorlagen.hmv18
        s.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV13TaxX, JalnevanProperties.HMVPrinterOffsets.HMV13TaxY, JalnevanProperties.HMVPrinterOffsets.HMV13BarX, JalnevanProperties.HMVPrinterOffsets.HMV13BarY)
        s.print(Inh)
    End Sub

    ''' <summary>
    ''' Combines both printouts in one pass: the taxation fields as in the taxation-only action plus
    ''' Code39 set to the treatment row key.
    ''' </summary>
    Private Sub TaxierungBarcodeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TaxierungBarcodeToolStripMenuItem.Click
        Dim Inh As New hmv18Data
        With Inh
            .IK = TextBoxXIKLeistungserbringer.Text
            .GesamtZuzahlg = TextBoxGesZuzahlg.Text ' Zuzahlung
            .GesamtBrutto = TextBoxXGesBrutto.Text
            .HeilmittelPosNr_1 = TextBoxHeilmittelPos1.Text
            .Faktor_1 = TextBoxFaktorH1.Text
            .HeilmittelPosNr_2 = TextBoxHeilmittelPos3.Text
            .Faktor_2 = TextBoxFaktorH2.Text
            .HeilmittelPosNr_3 = TextBoxHeilmittelPos2.Text
            .Wegegeld = TextBoxXWegegeld.Text ' Wegegeld
            .Faktor_WG = TextBoxXFaktorWegegeld.Text
            .Wegegeld_Km = TextBoxXKm.Text ' km

            .Hausbesuch_1 = TextBoxXHausbesuch1.Text
            .Faktor_HB1 = TextBoxXFaktorHausbesuch1.Text
            .Hausbesuch_2 = TextBoxXHausbesuch2.Text
            .Faktor_HB2 = TextBoxXfaktorHausbesuch2.Text

            .RG_Nummer = ""
            .Belegnummer = ""

            .Code39 = __VerordnungIDX.ToString

        End With

        Dim s As New VerordnugVorlagen.hmv18
        s.setMargins(JalnevanProperties.HMVPrinterOffsets.HMV13TaxX, JalnevanProperties.HMVPrinterOffsets.HMV13TaxY, JalnevanProperties.HMVPrinterOffsets.HMV13BarX, JalnevanProperties.HMVPrinterOffsets.HMV13BarY)
        s.print(Inh)
    End Sub

    ''' <summary>
    ''' Keeps the fee-exempt and fee-liable boxes from both being checked; unchecking one never
    ''' checks the other, so both may end up unchecked.
    ''' </summary>
    Private Sub CheckBoxGebFrei_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGebFrei.CheckedChanged
        If CheckBoxGebFrei.Checked = True Then
            ' Setting Checked to False raises the other box's handler, which does nothing because
            ' that box is now unchecked, so the two handlers do not loop.
            CheckBoxGebPflichtig.Checked = False
        End If
    End Sub

    Private Sub CheckBoxGebPflichtig_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxGebPflichtig.CheckedChanged
        If CheckBoxGebPflichtig.Checked = True Then
            CheckBoxGebFrei.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The HMV check button only shows a notice that the function is unavailable.
    ''' </summary>
    Private Sub ToolStripButtonHMVCheck_Click(sender As Object, e As EventArgs) Handles ToolStripButtonHMVCheck.Click
        Jalnevan.UserMessage("Diese Funktion steht in dieser Version von DALDEMEX leider nicht zur Verfügung", "Hinweis")
    End Sub
End Class
