' Handles the events of a cash-sale prescription form. It picks a service for each line through a
' selection dialog, prices that service from a loaded row of billing rates, and recalculates
' totals and co-payment when a quantity changes. It also deletes stored lines, writes status flags
' to the database, moves through the grid of prescriptions, creates or changes a therapy report
' and prints. Each service line is a group of text boxes: quantity, service key, description, unit
' price, total and co-payment. The selection handlers write the unit price, and the quantity
' handler later reads it back to recompute the line. The field __VerordnungIDX identifies the
' current prescription for the flag updates, the report, the barcode value passed to printing and
' the row the updates target.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar.Validator


Partial Public Class FormHMVBarverkauf
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Fills the second home-visit line from the service selection dialog. The four selection
    ''' handlers in this file follow the same steps and differ only in validator, hint index and
    ''' target boxes, so a change to pricing must be made in all four.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch2.ButtonCustomClick
        If (CheckDataForHeilmittel()) Then

            ' The hint is set when the quantity fails validation and removed once it passes, so it
            ' reflects only the latest attempt for this line.
            If (SuperValidatorCheckMengeHausbesuch2.Validate() = False) Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
                Exit Sub
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
            End If

            Dim frmS115 = New FormSelectLeistungOnlyNeu
            ' The rate-set check runs before the dialog is shown; when it fails, the handler
            ' returns without showing the dialog and without disposing it.
            Dim erlaubt As Boolean = frmS115.checkIfPatientHasVsaetze(ComboBoxExVergSatz.SelectedValue)
            If (erlaubt = False) Then
                Exit Sub
            End If
            frmS115.ShowDialog()
            ' An empty result means no service was chosen; the dialog is disposed and every box of
            ' the line keeps its old value.
            If String.IsNullOrEmpty(frmS115.ResultLeistung) Then frmS115.Dispose() : Exit Sub
            ' The combo value counts from 1 while the loaded rate row is a 0-based array. Example:
            ' a selected value of 3 reads abrechnungsSatz(2).
            Dim VSatzIDX As Integer = tools.tools.saveCastToInteger(ComboBoxExVergSatz.SelectedValue) - 1
            Dim ABKey As String = frmS115.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(ABKey)
            Dim selbstbeteiligung As String = sql.SQL.LoadSelbstbeteiligung(ABKey)

            ' CDbl parses the rate string with the current culture.
            Dim EinzelPreis As Double = CDbl(abrechnungsSatz(VSatzIDX))
            Dim GesamtPreis As Double
            Dim Menge As Double
            ' A quantity that does not parse counts as 0, so total and co-payment are written as 0
            ' while the unit price is still shown.
            Try
                Menge = Convert.ToDouble(Me.TextBoxMengeHausbesuch2.Text)
            Catch ex As Exception
                Menge = 0
            End Try

            GesamtPreis = Menge * EinzelPreis
            Dim Zuzahlung As Double
            ' Co-payment applies only when the service's loaded flag is "J" after trimming spaces
            ' and the liability checkbox is checked. Example: unit price 20.00 and quantity 2 give
            ' a total of 40.00 and a co-payment of 2.00 × 2 = 4.00.
            If selbstbeteiligung.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked = True Then
                Zuzahlung = EinzelPreis * 10 / 100
                Zuzahlung = Zuzahlung * Menge
            Else
                Zuzahlung = 0
            End If
            TextBoxLeistungHausbesuch2.Text = frmS115.ResultLeistung
            TextBoxBeschrHausbesuch2.Text = frmS115.ResultBeschreibung
            TextBoxEPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(EinzelPreis)
            TextBoxGPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(GesamtPreis)
            TextBoxZuzahlHausbesuch2.Text = tools.tools.ReformatDoubleDE(Zuzahlung)
            frmS115.Dispose()

        End If
    End Sub
    ''' <summary>
    ''' Fills the first home-visit line with the same steps as the handler above, using its own
    ''' validator, quantity box and price boxes.
    ''' </summary>
    Private Sub TextBoxLeistungHausbesuch_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch.ButtonCustomClick


        If (CheckDataForHeilmittel()) Then

            If (SuperValidatorCheckMengeHausbesuch.Validate() = False) Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
                Exit Sub
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)
            End If

            Dim frmS115 = New FormSelectLeistungOnlyNeu
            Dim erlaubt As Boolean = frmS115.checkIfPatientHasVsaetze(ComboBoxExVergSatz.SelectedValue)
            If (erlaubt = False) Then
                Exit Sub
            End If
            frmS115.ShowDialog()
            If String.IsNullOrEmpty(frmS115.ResultLeistung) Then frmS115.Dispose() : Exit Sub
            Dim VSatzIDX As Integer = tools.tools.saveCastToInteger(ComboBoxExVergSatz.SelectedValue) - 1
            Dim ABKey As String = frmS115.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(ABKey)
            Dim selbstbeteiligung As String = sql.SQL.LoadSelbstbeteiligung(ABKey)

            Dim EinzelPreis As Double = CDbl(abrechnungsSatz(VSatzIDX))
            Dim GesamtPreis As Double
            Dim Menge As Double
            Try
                Menge = Convert.ToDouble(Me.TextBoxMengeHausbesuch.Text)
            Catch ex As Exception
                Menge = 0
            End Try

            GesamtPreis = Menge * EinzelPreis
            Dim Zuzahlung As Double
            If selbstbeteiligung.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked = True Then
                Zuzahlung = EinzelPreis * 10 / 100
                Zuzahlung = Zuzahlung * Menge
            Else
                Zuzahlung = 0
            End If
            TextBoxLeistungHausbesuch.Text = frmS115.ResultLeistung
            TextBoxBeschrHausbesuch.Text = frmS115.ResultBeschreibung
            TextBoxEPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(EinzelPreis)
            TextBoxGPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(GesamtPreis)
            TextBoxZuzahlHausbesuch.Text = tools.tools.ReformatDoubleDE(Zuzahlung)
            frmS115.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' Fills the primary service line. It follows the same steps as the home-visit handlers but
    ''' also invalidates the three price boxes after writing them, so they are redrawn at once.
    ''' </summary>
    Private Sub TextBoxLeistung1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung1.ButtonCustomClick

        If (CheckDataForHeilmittel()) Then

            If (SuperValidatorCheckHMMenge1.Validate() = False) Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlPrimaereHM)
                Exit Sub
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlPrimaereHM)
            End If

            Dim frmS115 = New FormSelectLeistungOnlyNeu
            Dim erlaubt As Boolean = frmS115.checkIfPatientHasVsaetze(ComboBoxExVergSatz.SelectedValue)
            If (erlaubt = False) Then
                Exit Sub
            End If
            frmS115.ShowDialog()
            If String.IsNullOrEmpty(frmS115.ResultLeistung) Then frmS115.Dispose() : Exit Sub
            Dim VSatzIDX As Integer = tools.tools.saveCastToInteger(ComboBoxExVergSatz.SelectedValue) - 1
            Dim ABKey As String = frmS115.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(ABKey)
            Dim selbstbeteiligung As String = sql.SQL.LoadSelbstbeteiligung(ABKey)

            Dim EinzelPreis As Double = CDbl(abrechnungsSatz(VSatzIDX))
            Dim GesamtPreis As Double
            Dim Menge As Double
            Try
                Menge = Convert.ToDouble(Me.TextBoxHeilmittelMenge1.Text)
            Catch ex As Exception
                Menge = 0
            End Try

            GesamtPreis = Menge * EinzelPreis
            Dim Zuzahlung As Double
            If selbstbeteiligung.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked = True Then
                Zuzahlung = EinzelPreis * 10 / 100
                Zuzahlung = Zuzahlung * Menge
            Else
                Zuzahlung = 0
            End If
            TextBoxLeistung1.Text = frmS115.ResultLeistung
            TextBoxHeilmittelBeschreibung1.Text = frmS115.ResultBeschreibung
            TextBoxEPreis1.Text = tools.tools.ReformatDoubleDE(EinzelPreis)
            TextBoxEPreis1.Invalidate()
            TextBoxGPreis1.Text = tools.tools.ReformatDoubleDE(GesamtPreis)
            TextBoxGPreis1.Invalidate()
            TextBoxZuzahlg1.Text = tools.tools.ReformatDoubleDE(Zuzahlung)
            TextBoxZuzahlg1.Invalidate()
            frmS115.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' Fills the secondary service line. It uses its own validator and the hint index for the
    ''' secondary quantity.
    ''' </summary>
    Private Sub TextBoxLeistung2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung2.ButtonCustomClick
        If (CheckDataForHeilmittel()) Then

            If (SuperValidatorCheckHMMenge2.Validate() = False) Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlSekundaereHM)
                Exit Sub
            Else
                StaticText.RemoveHinweisText(StaticText.Idx_AnzahlSekundaereHM)
            End If


            Dim frmS115 = New FormSelectLeistungOnlyNeu
            Dim erlaubt As Boolean = frmS115.checkIfPatientHasVsaetze(ComboBoxExVergSatz.SelectedValue)
            If (erlaubt = False) Then
                Exit Sub
            End If
            frmS115.ShowDialog()
            If String.IsNullOrEmpty(frmS115.ResultLeistung) Then frmS115.Dispose() : Exit Sub
            Dim VSatzIDX As Integer = tools.tools.saveCastToInteger(ComboBoxExVergSatz.SelectedValue) - 1
            Dim ABKey As String = frmS115.ResultLeistung
            Dim abrechnungsSatz() As String = sql.SQL.LoadAbrechnungssatz(ABKey)
            Dim selbstbeteiligung As String = sql.SQL.LoadSelbstbeteiligung(ABKey)

            Dim EinzelPreis As Double = CDbl(abrechnungsSatz(VSatzIDX))
            Dim GesamtPreis As Double
            Dim Menge As Double
            Try
                Menge = Convert.ToDouble(Me.TextBoxHeilmittelMenge2.Text)
            Catch ex As Exception
                Menge = 0
            End Try

            GesamtPreis = Menge * EinzelPreis
            Dim Zuzahlung As Double
            If selbstbeteiligung.Trim(" ") = "J" And CheckBoxGebPflichtig.Checked = True Then
                Zuzahlung = EinzelPreis * 10 / 100
                Zuzahlung = Zuzahlung * Menge
            Else
                Zuzahlung = 0
            End If
            TextBoxLeistung2.Text = frmS115.ResultLeistung
            TextBoxHeilmittelBeschreibung2.Text = frmS115.ResultBeschreibung
            TextBoxEPreis2.Text = tools.tools.ReformatDoubleDE(EinzelPreis)
            TextBoxGPreis2.Text = tools.tools.ReformatDoubleDE(GesamtPreis)
            TextBoxZuzahlg2.Text = tools.tools.ReformatDoubleDE(Zuzahlung)
            frmS115.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' The button text holds the state. While it reads "Therapiebericht anlegen", a report is
    ''' created from the RTF template, shown, copied into the grid and the button is relabelled.
    ''' Every later click takes the else branch, which passes the edited text where the first branch
    ''' passes the template path, with False as third argument.
    ''' </summary>
    Private Sub ButtonArztberichtAnlegen_Click(sender As Object, e As EventArgs) Handles ButtonArztberichtAnlegen.Click
        If ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen" Then
            Dim therapieberichtText As String = berichtStart.fillReport(__VerordnungIDX, Jalnevan.Therapiebericht_Path & "\Therapiebericht.rtf", True)
            TextBoxArztbericht.Text = therapieberichtText

            ' Writes the report text into column 7 of the active row, so the grid shows it without
            ' reloading.
            Dim actRowIdx = tools.SuperGrid.getActiveRowIdx(Me.SuperGridControl1)
            tools.SuperGrid.setCellContent(Me.SuperGridControl1, actRowIdx, 7, therapieberichtText)
            LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
            ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
        Else
            berichtStart.fillReport(__VerordnungIDX, TextBoxArztbericht.Text.Trim(" "), False)
        End If
    End Sub

    ''' <summary>
    ''' The label shows the ID wrapped in asterisks, while the barcode encodes the bare ID with a
    ''' Code 128 checksum. The image is drawn with the arguments 40 and 2 only when the ID is
    ''' neither empty nor Nothing; otherwise the previous image stays.
    ''' </summary>
    Private Sub createBarcode128(Verordnung_ID As String)
        Me.LabelVerordnungNr.Text = "*" & Verordnung_ID & "*"
        Dim cBarcode As Zen.Barcode.Code128BarcodeDraw = Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum
        If Not Verordnung_ID = "" And Not Verordnung_ID Is Nothing Then
            PictureBoxBarCode.Image = cBarcode.Draw(Verordnung_ID.ToString, 40, 2)
        End If
    End Sub


    ''' <summary>
    ''' Sets one column of the current prescription's row to the Boolean's string form. Example:
    ''' ("abgerechnet", True) with IDX 42 runs SET abgerechnet='True' WHERE IDX = 42. The column
    ''' name is concatenated as given, and the three shown callers pass literal names.
    ''' </summary>
    Sub UpdateVerwaltungInfo(spalte As String, f As Boolean)
        Dim sqlset As String = ""

        sqlset = sqlset & spalte & "='" & f.ToString & "'"

        Dim sqlS As String = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET "
        sqlS = sqlS & sqlset
        sqlS = sqlS & " WHERE IDX = " & Me.__VerordnungIDX.ToString
        sql.SQL.runUpdateAtomicSql("Minezo", sqlS)

    End Sub

    ''' <summary>
    ''' Each of the three checkboxes writes its new state straight to the database on every change,
    ''' with no separate save step.
    ''' </summary>
    Private Sub CheckBoxFreigeben_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFreigeben.CheckedChanged
        UpdateVerwaltungInfo("freigegeben", Me.CheckBoxFreigeben.Checked)

    End Sub

    Private Sub CheckBoxabgerechnet_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxabgerechnet.CheckedChanged
        UpdateVerwaltungInfo("abgerechnet", Me.CheckBoxabgerechnet.Checked)
    End Sub

    Private Sub CheckBoxselbstzahler_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxselbstzahler.CheckedChanged
        UpdateVerwaltungInfo("selbstzahler", Me.CheckBoxselbstzahler.Checked)
    End Sub


    ''' <summary>
    ''' One handler serves all five quantity boxes, and the sender's Tag selects the line: 0
    ''' primary, 1 secondary, 2 and 3 home visits, 4 administration. It recomputes total and
    ''' co-payment from the unit price already in the line's price box, so it changes figures only
    ''' once that box holds a number.
    ''' </summary>
    Private Sub TextBoxHeilmittelMenge_TextChanged(sender As Object, e As EventArgs) Handles TextBoxHeilmittelMenge2.TextChanged, TextBoxHeilmittelMenge1.TextChanged, TextBoxMengeHausbesuch.TextChanged, TextBoxMengeHausbesuch2.TextChanged, TextBoxMengeVerwaltung.TextChanged
        Dim t As String = sender.Text
        Dim i As Integer = 0

        ' A disabled box is skipped, so text set on a locked line does not recompute its prices.
        If sender.enabled = False Then Exit Sub

        ' The quantity must be a whole number that fits Int16. Example: "2,5", an empty box or
        ' "40000" each end the handler with the old figures left in place.
        Try
            i = Convert.ToInt16(t)
        Catch ex As Exception
            Exit Sub
        End Try

        ' A zero quantity also leaves the previous total and co-payment shown, whereas the
        ' selection handlers write 0 for an unparsable quantity.
        If i = 0 Then Exit Sub
        Select Case sender.tag
            Case 0
                Dim ep1 As Double
                Dim gp1 As Double
                Dim zuzahlg1 As Double
                Try
                    ' The unit price is read back from the box the selection handler filled; an
                    ' empty or unparsable box ends the handler without touching the line.
                    ep1 = Convert.ToDouble(Me.TextBoxEPreis1.Text)
                Catch ex As Exception
                    Exit Sub
                End Try
                gp1 = i * ep1
                ' Here the co-payment, when it applies, is 10 % of the unit price per unit. Example: 3 ×
                ' 12.40 gives a total of 37.20 and a co-payment of 3.72.
                zuzahlg1 = ep1 * 10 / 100
                zuzahlg1 = zuzahlg1 * i
                ' Here liability comes from ZuzahlungPflichtig on the service key and the
                ' checkbox, not from the loaded flag. The 10 % amount is computed first and then
                ' zeroed when that check fails.
                If Not ZuzahlungPflichtig(TextBoxLeistung1.Text, CheckBoxGebPflichtig.Checked) Then zuzahlg1 = 0
                TextBoxGPreis1.Text = tools.tools.ReformatDoubleDE(gp1)
                TextBoxZuzahlg1.Text = tools.tools.ReformatDoubleDE(zuzahlg1)
            Case 1
                Dim ep2 As Double
                Dim gp2 As Double
                Dim zuzahlg2 As Double
                Try
                    ep2 = Convert.ToDouble(Me.TextBoxEPreis2.Text)
                Catch ex As Exception
                    Exit Sub
                End Try
                gp2 = i * ep2
                ' Same rule as the primary line. Example: quantity 4 at 15.00 gives a total of
                ' 60.00 and a co-payment of 6.00.
                zuzahlg2 = ep2 * 10 / 100
                zuzahlg2 = zuzahlg2 * i
                If Not ZuzahlungPflichtig(TextBoxLeistung2.Text, CheckBoxGebPflichtig.Checked) Then zuzahlg2 = 0
                TextBoxGPreis2.Text = tools.tools.ReformatDoubleDE(gp2)
                TextBoxZuzahlg2.Text = tools.tools.ReformatDoubleDE(zuzahlg2)

            ' The home-visit and administration cases repeat the same calculation, each with its
            ' own unit price box, service key and output boxes.
            Case 2
                Dim ep2 As Double
                Dim gp2 As Double
                Dim zuzahl As Double
                Try
                    ep2 = Convert.ToDouble(Me.TextBoxEPreisHausbesuch.Text)
                Catch ex As Exception
                    Exit Sub
                End Try
                gp2 = i * ep2
                zuzahl = ep2 * 10 / 100
                zuzahl = zuzahl * i
                If Not ZuzahlungPflichtig(TextBoxLeistungHausbesuch.Text, CheckBoxGebPflichtig.Checked) Then zuzahl = 0
                TextBoxGPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(gp2)
                TextBoxZuzahlHausbesuch.Text = tools.tools.ReformatDoubleDE(zuzahl)
            Case 3
                Dim ep2 As Double
                Dim gp2 As Double
                Dim zuzahl As Double
                Try
                    ep2 = Convert.ToDouble(Me.TextBoxEPreisHausbesuch2.Text)
                Catch ex As Exception
                    Exit Sub
                End Try
                gp2 = i * ep2
                zuzahl = ep2 * 10 / 100
                zuzahl = zuzahl * i
                If Not ZuzahlungPflichtig(TextBoxLeistungHausbesuch2.Text, CheckBoxGebPflichtig.Checked) Then zuzahl = 0
                TextBoxGPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(gp2)
                TextBoxZuzahlHausbesuch2.Text = tools.tools.ReformatDoubleDE(zuzahl)

            Case 4
                Dim ep2 As Double
                Dim gp2 As Double
                Dim zuzahl As Double
                Try
                    ep2 = Convert.ToDouble(Me.TextBoxEPreisVerwaltung.Text)
                Catch ex As Exception
                    Exit Sub
                End Try
                gp2 = i * ep2
                zuzahl = ep2 * 10 / 100
                zuzahl = zuzahl * i
                If Not ZuzahlungPflichtig(TextBoxLeistungVerwaltung.Text, CheckBoxGebPflichtig.Checked) Then zuzahl = 0
                TextBoxGPreisVerwaltung.Text = tools.tools.ReformatDoubleDE(gp2)
                TextBoxZuzahlgVerwaltung.Text = tools.tools.ReformatDoubleDE(zuzahl)
        End Select

    End Sub

    ''' <summary>
    ''' Removes one stored line and clears its boxes. The sender's Tag, as a string "0" to "4",
    ''' picks the line in the same order as the quantity handler.
    ''' </summary>
    Private Sub PictureBoxHMDelete1_Click(sender As Object, e As EventArgs) Handles PictureBoxHMDelete5.Click, PictureBoxHMDelete4.Click, PictureBoxHMDelete3.Click, PictureBoxHMDelete2.Click
        Dim sqlS As String = "DELETE FROM [DALDEMEX].[dbo].[Heilmittel] WHERE IDX = "
        Select Case sender.tag
            Case "0"
                ' The stored IDX is appended to the statement before the field is reset to 0.
                ' Swapping these two lines would put 0 into the WHERE clause.
                sqlS = sqlS & __HeilmittelIDX_1.ToString
                __HeilmittelIDX_1 = 0
                ' Clearing the quantity raises the quantity handler, which exits because an empty
                ' string does not convert, so no figures are recomputed for the cleared line.
                Me.TextBoxHeilmittelMenge1.Text = ""
                Me.TextBoxLeistung1.Text = ""
                Me.TextBoxHeilmittelBeschreibung1.Text = ""
                Me.TextBoxEPreis1.Text = ""
                Me.TextBoxGPreis1.Text = ""
                Me.TextBoxZuzahlg1.Text = ""
            Case "1"
                sqlS = sqlS & __HeilmittelIDX_2.ToString
                __HeilmittelIDX_2 = 0
                Me.TextBoxHeilmittelMenge2.Text = ""
                Me.TextBoxLeistung2.Text = ""
                Me.TextBoxHeilmittelBeschreibung2.Text = ""
                Me.TextBoxEPreis2.Text = ""
                Me.TextBoxGPreis2.Text = ""
                Me.TextBoxZuzahlg2.Text = ""
            Case "2"
                sqlS = sqlS & __HeilmittelIDX_Hausbesuch.ToString
                __HeilmittelIDX_Hausbesuch = 0
                Me.TextBoxMengeHausbesuch.Text = ""
                Me.TextBoxLeistungHausbesuch.Text = ""
                Me.TextBoxBeschrHausbesuch.Text = ""
                Me.TextBoxEPreisHausbesuch.Text = ""
                Me.TextBoxGPreisHausbesuch.Text = ""
                Me.TextBoxZuzahlHausbesuch.Text = ""
            Case "3"
                sqlS = sqlS & __HeilmittelIDX_Hausbesuch2.ToString
                __HeilmittelIDX_Hausbesuch2 = 0
                Me.TextBoxMengeHausbesuch2.Text = ""
                Me.TextBoxLeistungHausbesuch2.Text = ""
                Me.TextBoxBeschrHausbesuch2.Text = ""
                Me.TextBoxEPreisHausbesuch2.Text = ""
                Me.TextBoxGPreisHausbesuch2.Text = ""
                Me.TextBoxZuzahlHausbesuch2.Text = ""
            Case "4"
                sqlS = sqlS & __HeilmittelIDX_Verwaltung.ToString
                __HeilmittelIDX_Verwaltung = 0
                Me.TextBoxMengeVerwaltung.Text = ""
                Me.TextBoxLeistungVerwaltung.Text = ""
                Me.TextBoxBeschrVerwaltung.Text = ""
                Me.TextBoxEPreisVerwaltung.Text = ""
                Me.TextBoxGPreisVerwaltung.Text = ""
                Me.TextBoxZuzahlgVerwaltung.Text = ""
        End Select
        ' The row is deleted after the fields are cleared. The IDX field is reset to 0, so the next
        ' save inserts the line again if it is filled in anew.
        sql.SQL.runUpdateAtomicSql("Minezo", sqlS)
    End Sub


    ''' <summary>
    ''' A row click enables the delete button and a cell click disables it, so its state follows
    ''' whichever of the two events the grid raised last.
    ''' </summary>
    Private Sub SuperGridControl1_RowClick(sender As Object, e As GridRowClickEventArgs) Handles SuperGridControl1.RowClick
        ToolStripButtonLoeschen1.Enabled = True
    End Sub

    Private Sub SuperGridControl1_CellClick(sender As Object, e As GridCellClickEventArgs) Handles SuperGridControl1.CellClick
        ToolStripButtonLoeschen1.Enabled = False
    End Sub

    ''' <summary>
    ''' All four navigation buttons move by activating column 0 of the target row, and the active
    ''' row follows that cell.
    ''' </summary>
    Private Sub ToolStripButtonErster_Click(sender As Object, e As EventArgs) Handles ToolStripButtonErster.Click
        Dim tree As SuperGridControl = Me.SuperGridControl1
        Dim grid As GridContainer
        Dim GiH As GridCell

        grid = tree.PrimaryGrid
        GiH = grid.GetCell(0, 0)
        GiH.SetActive()

    End Sub

    ''' <summary>
    ''' The last row index is the count minus one. Example: 5 rows put the active cell at row 4.
    ''' </summary>
    Private Sub ToolStripButtonLetzter_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLetzter.Click
        Dim tree As SuperGridControl = Me.SuperGridControl1
        Dim grid As GridContainer
        Dim anzRows As Integer
        Dim lastRowIdx As Integer
        grid = tree.PrimaryGrid
        anzRows = grid.Rows.Count
        lastRowIdx = anzRows - 1

        Dim GiH As GridCell
        GiH = grid.GetCell(lastRowIdx, 0)
        GiH.SetActive()

    End Sub

    ''' <summary>
    ''' Reads the grid's active row, so an active row must exist; at row 0 nothing moves.
    ''' </summary>
    Private Sub ToolStripButtonVorheriger_Click(sender As Object, e As EventArgs) Handles ToolStripButtonVorheriger.Click
        Dim tree As SuperGridControl = Me.SuperGridControl1
        Dim grid As GridContainer
        Dim actRowIdx As Integer = tree.ActiveRow.Index
        grid = tree.PrimaryGrid
        If actRowIdx > 0 Then
            Dim GiH As GridCell
            GiH = grid.GetCell(actRowIdx - 1, 0)
            GiH.SetActive()
        End If
    End Sub

    ''' <summary>
    ''' Moves one row down unless the active row is already the last. Example: with 5 rows and row 4
    ''' active, the condition 4 &lt; 4 fails and nothing moves.
    ''' </summary>
    Private Sub ToolStripButtonNaechster_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNaechster.Click
        Dim tree As SuperGridControl = Me.SuperGridControl1
        Dim grid As GridContainer
        Dim anzRows As Integer
        Dim lastRowIdx As Integer

        grid = tree.PrimaryGrid
        anzRows = grid.Rows.Count
        lastRowIdx = anzRows - 1
        Dim actRowIdx As Integer = tree.ActiveRow.Index

        If actRowIdx < lastRowIdx Then
            Dim GiH As GridCell
            GiH = grid.GetCell(actRowIdx + 1, 0)
            GiH.SetActive()
        End If

    End Sub

    ''' <summary>
    ''' Passes the gross total as displayed text and the prescription IDX as the Code39 value to the
    ''' print template.
    ''' </summary>
    Private Sub ToolStripButtonBedrucken_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBedrucken.Click
        Dim d As VerordnugVorlagen.hmv3Data

        d.GesamtBrutto = Me.TextBoxXGesBrutto.Text
        d.Code39 = Me.__VerordnungIDX.ToString
        Dim hmv As New VerordnugVorlagen.hmv3
        hmv.print(d)
    End Sub
End Class
