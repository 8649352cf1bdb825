' Lets the form save a prescription together with its remedy lines, and price each line when a
' service code is picked or a quantity changes. save() branches on _NeueVerordnung: a new
' prescription is inserted first and its ID is passed to every remedy and appointment row, while
' an existing one is updated in place. Five remedy slots (primary, secondary, two house visits,
' administration) each keep their database row ID in a __HeilmittelIDX_ field; zero means no row
' has been stored yet. The lookup, quantity and delete handlers read and reset those same fields
' and text boxes, so save() later knows whether to insert or update.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.DotNetBar
Imports Minezo.HMVSql
Imports sql.SQL
Imports DevComponents.DotNetBar.Controls
Imports Zen.Barcode
Imports TXTextControl

Partial Public Class FormHMVPrivat
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Runs validation, then the insert or update path, then taxierung(), then resets both edit
    ''' flags and leaves edit mode; if validation fails it returns before any database call, so the
    ''' flags and edit state stay unchanged.
    ''' </summary>
    Private Sub save()

        ' Grows by one element per filled slot through ReDim Preserve; hmcnt is always the index
        ' of the next free element.
        Dim myHMs(0) As HMVSql.sHeilmittel
        Dim hmcnt As Integer = 0

        ' überprüfe zuerst ob alle 
        ' Validierungen OK sind
        If Not SuperValidatorSave.Validate() Then
            ' Shows the "incomplete data" hint and stops here, so nothing is written and the user
            ' stays in edit mode.
            StaticText.SetHinweisText(StaticText.Idx_DatenUnvollstaendig)
            Exit Sub
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_DatenUnvollstaendig)
        End If

        ' Disabled only after validation passes, so a failed save still lets the user cancel the
        ' edit.
        ToolStripButtonBearbeitenAbbrechen1.Enabled = False

        ' neue Verordnung mit Heilmitteln
        If _NeueVerordnung Then

            ' Re-enabled because a new prescription is being committed, so another one may be
            ' started afterwards.
            ToolStripButtonNeueVerordnung1.Enabled = True

            ' Im 'Terminplaner.vb' müssen natürlich
            ' auch die genutzten Felder einfliessen

            Dim myVOID As Integer = InsertVerordnung(copyVerordnungsdataIntoStruct())

            ' Taken from the first remedy's Anzahl; it sets how many appointment rows are created
            ' below.
            Dim anzahlTermine As Integer

            ' es gibt immer ein Heilmittel ohne Behandlungstag!
            myHMs(hmcnt) = copyHeilmitteldataIntoStruct(1, myVOID)
            ' The first slot is added unconditionally; the others below are added only when their
            ' quantity box is non-empty, so slot 1 is saved even if blank.
            hmcnt += 1

            ' Read from element 0 before any ReDim, so the count always comes from the primary
            ' remedy, never from a house visit or administration line.
            anzahlTermine = myHMs(0).Anzahl

            ' anlegen heilmittel 2
            If TextBoxHeilmittelMenge2.Text <> "" Then
                ' ReDim Preserve copies the existing structs into an array one element longer, so
                ' earlier slots keep their data.
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(2, myVOID)
                hmcnt += 1
            End If

            ' nur wenn Hausbesuch eingetragen ist den Datensatz anlegen
            If TextBoxMengeHausbesuch.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(3, myVOID)
                hmcnt += 1
            End If

            ' nur wenn Hausbesuch2 eingetragen ist den Datensatz anlegen
            If TextBoxMengeHausbesuch2.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(4, myVOID)
                hmcnt += 1
            End If

            ' nur wenn verwaltung eingetragen ist den Datensatz anlegen
            If TextBoxMengeVerwaltung.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(5, myVOID)
                hmcnt += 1
            End If

            ' und jetzt die Heilmittel alle eintragen
            Dim tmp As Integer = 0
            ' Built inside the loop, but every pass assigns the same text, so it simply holds the
            ' patient's first and last name once the loop ends.
            Dim mypatName As String = ""

            ' Inserts every collected struct and sorts each returned row ID into the slot field
            ' that matches the struct's HMType; those fields are what a later save checks to
            ' choose update over insert.
            For cnt As Integer = 0 To myHMs.Length - 1
                Dim ret As Integer = InsertHeilmittel(myHMs(cnt))
                If myHMs(cnt).HMType = 0 Then
                    ' Only the primary remedy's ID is kept in tmp, because the appointment rows
                    ' below are linked to that remedy alone.
                    tmp = ret
                    __HeilmittelIDX_1 = ret
                End If
                If myHMs(cnt).HMType = 1 Then
                    __HeilmittelIDX_2 = ret
                End If

                If myHMs(cnt).HMType = 2 Then
                    __HeilmittelIDX_Hausbesuch = ret
                End If

                If myHMs(cnt).HMType = 3 Then
                    __HeilmittelIDX_Hausbesuch2 = ret
                End If

                If myHMs(cnt).HMType = 4 Then
                    __HeilmittelIDX_Verwaltung = ret
                End If

                mypatName = TextBoxPatientVorname.Text & " " & TextBoxXPatientName.Text

            Next

            ' Built once and reused for every insert, so all appointments of this prescription
            ' share the same data.
            Dim myTermin As HMVSql.sTermin = copyTermindataIntoStruct(tmp, mypatName)

            ' HINWEIS!
            ' Inserts in die Behandlungstermine-Tabelle mit
            ' AnzahlBeh=X müssen X-mal ausgeführt werden
            ' somit wird die Anzahl Termine berücksichtigt
            For c As Integer = 0 To anzahlTermine - 1
                ' If Anzahl is zero or negative the loop body never runs and no appointments are
                ' created.
                Dim ret = InsertBehandlungstermin(myTermin)
            Next

            ' Loaded after the inserts so the detail view shows the appointments just written.
            LoadTermineIntoDetail(myVOID)

            ' The grid is enabled only once the prescription exists, since its row is added to the
            ' grid next.
            SuperGridControl1.Enabled = True

            ' Activated, the new row is the form's current prescription, whose IDX the print takes as
            ' its barcode.
            Dim firstRow As GridRow = FillGrid(SelectOne(myVOID), SuperGridControl1)
            ' FillGrid can return Nothing, for example if the select finds no row, in which case
            ' no row is activated.
            If firstRow IsNot Nothing Then firstRow.SetActive(True)

        Else

            ' die ID muss ja bekannt sein -> das Grid ist gefüllt.
            UpdateVerordnung(copyVerordnungsdataIntoStruct(), __VerordnungIDX)

            ' und nun die Heilmittel updaten --------------------------
            ' genaugenommen erstmal die, die zu dieser Verordnung gehören
            ' wenn wir hier in diesem Codeteil sind, dann reicht es
            ' die grundsätzlichen Einstellungen upzudaten,
            ' sprich Hausbesuch -> selbstzahler, etc. hier aus

            hmcnt = 0

            ' nix mehr lesen -> ist ja grad geändert worden

            myHMs(hmcnt) = copyHeilmitteldataIntoStruct(1, __VerordnungIDX)
            ' In this path the array is still the single element from the declaration, so hmcnt
            ' restarts at 0 and the same growth pattern as the insert path applies.
            hmcnt += 1
            ' Holds a copy of the primary remedy struct taken right after it is built.
            Dim myHM1 As HMVSql.sHeilmittel = myHMs(0)

            If TextBoxHeilmittelMenge2.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(2, __VerordnungIDX)
                hmcnt += 1
            End If

            If TextBoxMengeHausbesuch.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(3, __VerordnungIDX)
                hmcnt += 1
            End If

            If TextBoxMengeHausbesuch2.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(4, __VerordnungIDX)
                hmcnt += 1
            End If

            If TextBoxMengeVerwaltung.Text <> "" Then
                ReDim Preserve myHMs(hmcnt)
                myHMs(hmcnt) = copyHeilmitteldataIntoStruct(5, __VerordnungIDX)
                hmcnt += 1
            End If

            ' dann alle heilmittel eintragen
            For cnt As Integer = 0 To myHMs.Length - 1

                ' The Case labels are string literals compared against this Integer, so "0" to "4"
                ' act as the numbers 0 to 4.
                Dim HMType As Integer = myHMs(cnt).HMType

                ' A zero slot ID means no row exists yet: the line is inserted and the new ID
                ' stored, so a second save updates it instead of inserting it again.
                Select Case HMType

                    Case "0" ' Heilmittel 1
                        ' Example: a house visit added during this edit has
                        ' __HeilmittelIDX_Hausbesuch = 0, so it is inserted; the already saved
                        ' primary remedy has a non-zero ID and is updated.
                        If __HeilmittelIDX_1 = 0 Then
                            __HeilmittelIDX_1 = InsertHeilmittel(myHMs(cnt))
                        Else
                            UpdateHeilmittel(myHMs(cnt), __HeilmittelIDX_1)
                        End If
                    Case "1" ' Heilmittel 2
                        If __HeilmittelIDX_2 = 0 Then
                            __HeilmittelIDX_2 = InsertHeilmittel(myHMs(cnt))
                        Else
                            UpdateHeilmittel(myHMs(cnt), __HeilmittelIDX_2)
                        End If
                    Case "2" ' hausbesuch
                        If __HeilmittelIDX_Hausbesuch = 0 Then
                            __HeilmittelIDX_Hausbesuch = InsertHeilmittel(myHMs(cnt))
                        Else
                            UpdateHeilmittel(myHMs(cnt), __HeilmittelIDX_Hausbesuch)
                        End If
                    Case "3" ' hausbesuch2
                        If __HeilmittelIDX_Hausbesuch2 = 0 Then
                            __HeilmittelIDX_Hausbesuch2 = InsertHeilmittel(myHMs(cnt))
                        Else
                            UpdateHeilmittel(myHMs(cnt), __HeilmittelIDX_Hausbesuch2)
                        End If
                    Case "4" ' verwaltung
                        If __HeilmittelIDX_Verwaltung = 0 Then
                            __HeilmittelIDX_Verwaltung = InsertHeilmittel(myHMs(cnt))
                        Else
                            UpdateHeilmittel(myHMs(cnt), __HeilmittelIDX_Verwaltung)
                        End If

                End Select

            Next

            ' Runs only in the update path, on the grid row that is currently active.
            tools.SuperGrid.setRowCrean(SuperGridControl1, tools.SuperGrid.getActiveRowIdx(SuperGridControl1))

            ' Reloads the table after all updates so the grid shows the saved values.
            refreshTable()

        End If

        ' Runs after both branches, once the prescription and its remedies are written.
        taxierung()

        ' zurücksetzen auf Ausgangsstand
        _NeueVerordnung = False
        ' Both flags are cleared together, so the form goes back to the neutral state in which
        ' neither the insert nor the update path is pending.
        _GeaenderteVerordnung = False

        disableEdit()

    End Sub

    ''' <summary>
    ''' Routes the toolbar save button straight into save(), which does all validation itself.
    ''' </summary>
    Private Sub ToolStripButtonSichern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSpeichern1.Click

        save()

    End Sub

    ''' <summary>
    ''' Sets the edit flag before enabling the controls, so a later save() with _NeueVerordnung
    ''' False takes the update path.
    ''' </summary>
    Private Sub ToolStripButtonAendern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBearbeiten1.Click

        _GeaenderteVerordnung = True

        enableEdit()

    End Sub

    ' checkt, ob daten im Patienten- und Artzteil korrekt gefüllt sind.
    Private Function CheckDataForHeilmittel() As Boolean

        ' Each passing validator subtracts 1 and each failing one adds 1, so the sum is −2 only
        ' when both pass.
        Dim errcnt As Integer = 0
        Dim ret As Boolean = False

        If Not SuperValidatorCheckPatient.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_PatientAuswaehlen)
            errcnt += 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_PatientAuswaehlen)
            errcnt -= 1
        End If

        If Not SuperValidatorCheckArzt.Validate() Then
            StaticText.SetHinweisText(StaticText.Idx_ArztAuswaehlen)
            errcnt += 1
        Else
            StaticText.RemoveHinweisText(StaticText.Idx_ArztAuswaehlen)
            errcnt -= 1
        End If

        ' Worked cases: both valid gives −2 and True; one valid and one invalid gives 0 and False;
        ' both invalid gives 2 and False.
        If errcnt >= 0 Then
            ret = False
        Else
            ret = True
        End If

        Return ret
    End Function

    ' Positionsnummer suchen und Verwaltungstext schreiben
    Private Sub TextBoxLeistungVerwaltung_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungVerwaltung.ButtonCustomClick

        ' Lookup is only offered once patient and doctor data pass validation, because the rate
        ' depends on the patient's insurer IK and patient ID.
        If CheckDataForHeilmittel() = True Then

            ' The quantity must validate before the dialog opens, since it is multiplied into the
            ' total below.
            If Not SuperValidatorVerwAufwand.Validate() Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlVerwaltungskosten)
                Exit Sub
            End If

            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlVerwaltungskosten)

            Dim form As New FormSelectLeistungOnlyNeu

            ' The dialog is shown only if the patient has rate records; otherwise nothing happens
            ' apart from releasing the form.
            If form.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) Then

                form.ShowDialog()
                ' An empty result means the user closed the dialog without picking a code, so the
                ' boxes stay untouched and the form is released.
                If String.IsNullOrEmpty(form.ResultLeistung) Then form.Dispose() : Exit Sub

                ' Gives the index of the patient's rate column; it selects one price from the
                ' array that LoadAbrechnungssatz returns for the chosen code.
                Dim myVSatz As Integer = LoadVSatzForPatientNo(__PatientIDX)

                Dim sRet As String = form.ResultLeistung
                Dim myAbrSaetze As String() = LoadAbrechnungssatz(sRet)
                Dim mySBS As String = LoadSelbstbeteiligung(sRet)

                ' CDbl throws if the stored rate text is not numeric, and indexing fails if the
                ' patient's index is past the end of the array.
                Dim myEPreis As Double = CDbl(myAbrSaetze(myVSatz))
                Dim myGesamtpreis As Double
                Dim myZuzahlung As Double
                Dim myMenge As Double

                Try
                    ' An unparsable quantity counts as 0, so total and co-payment come out as 0.
                    myMenge = Convert.ToDouble(TextBoxMengeVerwaltung.Text)
                Catch ex As Exception
                    myMenge = 0
                End Try

                myGesamtpreis = myMenge * myEPreis

                ' A co-payment of 10 % of the unit price per unit applies only when the code's
                ' flag is "J" and the liability box is checked. Example: unit price 20.00,
                ' quantity 3 gives a total of 60.00 and a co-payment of 6.00.
                If mySBS.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked Then
                    myZuzahlung = myEPreis * 10 / 100
                    myZuzahlung = myZuzahlung * myMenge
                Else
                    myZuzahlung = 0
                End If

                ' Writing these boxes can also fire the quantity TextChanged handler through the
                ' other boxes it reads, which recomputes the same values.
                TextBoxLeistungVerwaltung.Text = form.ResultLeistung
                TextBoxBeschrVerwaltung.Text = form.ResultBeschreibung

                TextBoxEPreisVerwaltung.Text = tools.tools.ReformatDoubleDE(myEPreis)
                TextBoxGPreisVerwaltung.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
                TextBoxZuzahlgVerwaltung.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

            End If

            ' Reached both after a successful pick and when the patient has no rate records, so
            ' the dialog form is released on each of those paths.
            form.Dispose()

        End If

    End Sub

    ' Positionsnummer suchen und Hausbesuchstext schreiben
    Private Sub TextBoxLeistungHausbesuch2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch2.ButtonCustomClick

        ' Same flow as the administration lookup, but reads and writes the second house-visit
        ' boxes and checks the house-visit quantity.
        If CheckDataForHeilmittel() = True Then

            If Not SuperValidatorCheckMengeHausbesuch2.Validate() Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
                Exit Sub
            End If

            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)

            ' A new dialog form is created per click and released before the handler ends.
            Dim form As New FormSelectLeistungOnlyNeu

            If form.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) Then

                form.ShowDialog()
                If String.IsNullOrEmpty(form.ResultLeistung) Then form.Dispose() : Exit Sub

                Dim myVSatz As Integer = LoadVSatzForPatientNo(__PatientIDX)

                Dim sRet As String = form.ResultLeistung
                Dim myAbrSaetze As String() = LoadAbrechnungssatz(sRet)
                Dim mySBS As String = LoadSelbstbeteiligung(sRet)

                ' The price is taken from the patient's rate column for the chosen code.
                Dim myEPreis As Double = CDbl(myAbrSaetze(myVSatz))
                Dim myGesamtpreis As Double
                Dim myZuzahlung As Double
                Dim myMenge As Double

                Try
                    ' Any text that cannot be converted counts as quantity 0.
                    myMenge = Convert.ToDouble(TextBoxMengeHausbesuch2.Text)
                Catch ex As Exception
                    myMenge = 0
                End Try

                myGesamtpreis = myMenge * myEPreis

                ' The "J" flag is compared after trimming spaces, so padded values from the
                ' database still match.
                If mySBS.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked Then
                    myZuzahlung = myEPreis * 10 / 100
                    myZuzahlung = myZuzahlung * myMenge
                Else
                    myZuzahlung = 0
                End If

                TextBoxLeistungHausbesuch2.Text = form.ResultLeistung
                TextBoxBeschrHausbesuch2.Text = form.ResultBeschreibung

                TextBoxEPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(myEPreis)
                TextBoxGPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
                TextBoxZuzahlHausbesuch2.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

            End If

            form.Dispose()

        End If

    End Sub

    ' Positionsnummer suchen und Hausbesuchstext schreiben
    Private Sub TextBoxLeistungHausbesuch_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistungHausbesuch.ButtonCustomClick

        ' Same flow as the second house visit, but for the first house-visit boxes; both share the
        ' same hint text index.
        If CheckDataForHeilmittel() = True Then

            If Not SuperValidatorCheckMengeHausbesuch.Validate() Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlHausbesuche)
                Exit Sub
            End If

            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlHausbesuche)

            Dim form As New FormSelectLeistungOnlyNeu

            If form.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) Then

                form.ShowDialog()
                If String.IsNullOrEmpty(form.ResultLeistung) Then form.Dispose() : Exit Sub

                Dim myVSatz As Integer = LoadVSatzForPatientNo(__PatientIDX)

                Dim sRet As String = form.ResultLeistung
                Dim myAbrSaetze As String() = LoadAbrechnungssatz(sRet)
                Dim mySBS As String = LoadSelbstbeteiligung(sRet)

                ' Same rate lookup as the other handlers: the chosen code's rate array indexed by
                ' the patient's rate column.
                Dim myEPreis As Double = CDbl(myAbrSaetze(myVSatz))
                Dim myGesamtpreis As Double
                Dim myZuzahlung As Double
                Dim myMenge As Double

                Try
                    myMenge = Convert.ToDouble(TextBoxMengeHausbesuch.Text)
                Catch ex As Exception
                    myMenge = 0
                End Try

                myGesamtpreis = myMenge * myEPreis

                ' Same 10 % per-unit co-payment rule as the other lookups.
                If mySBS.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked Then
                    myZuzahlung = myEPreis * 10 / 100
                    myZuzahlung = myZuzahlung * myMenge
                Else
                    myZuzahlung = 0
                End If

                TextBoxLeistungHausbesuch.Text = form.ResultLeistung
                TextBoxBeschrHausbesuch.Text = form.ResultBeschreibung

                TextBoxEPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(myEPreis)
                TextBoxGPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
                TextBoxZuzahlHausbesuch.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

            End If

            form.Dispose()

        End If

    End Sub

    ' Positionsnummer suchen und Heimittelbeschreibung schreiben
    Private Sub TextBoxLeistung1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung1.ButtonCustomClick

        ' Same flow for the primary remedy, checked with its own quantity validator and hint.
        If CheckDataForHeilmittel() = True Then

            If Not SuperValidatorCheckHMMenge1.Validate() Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlPrimaereHM)
                Exit Sub
            End If

            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlPrimaereHM)

            Dim form As New FormSelectLeistungOnlyNeu

            If form.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) Then

                form.ShowDialog()
                If String.IsNullOrEmpty(form.ResultLeistung) Then form.Dispose() : Exit Sub

                Dim myVSatz As Integer = LoadVSatzForPatientNo(__PatientIDX)

                Dim sRet As String = form.ResultLeistung
                Dim myAbrSaetze As String() = LoadAbrechnungssatz(sRet)
                Dim mySBS As String = LoadSelbstbeteiligung(sRet)

                ' The unit price comes from the patient's rate column for the chosen code.
                Dim myEPreis As Double = CDbl(myAbrSaetze(myVSatz))
                Dim myGesamtpreis As Double
                Dim myZuzahlung As Double
                Dim myMenge As Double

                Try
                    ' The primary quantity is also what save() later uses as the appointment
                    ' count.
                    myMenge = Convert.ToDouble(TextBoxHeilmittelMenge1.Text)
                Catch ex As Exception
                    myMenge = 0
                End Try

                myGesamtpreis = myMenge * myEPreis

                ' Same 10 % per-unit co-payment rule as the other lookups.
                If mySBS.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked Then
                    myZuzahlung = myEPreis * 10 / 100
                    myZuzahlung = myZuzahlung * myMenge
                Else
                    myZuzahlung = 0
                End If

                TextBoxLeistung1.Text = form.ResultLeistung
                TextBoxHeilmittelBeschreibung1.Text = form.ResultBeschreibung
                TextBoxEPreis1.Text = tools.tools.ReformatDoubleDE(myEPreis)
                ' Each price box is invalidated right after its text is set, so it is repainted
                ' with the new value.
                TextBoxEPreis1.Invalidate()
                TextBoxGPreis1.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
                TextBoxGPreis1.Invalidate()
                TextBoxZuzahlg1.Text = tools.tools.ReformatDoubleDE(myZuzahlung)
                TextBoxZuzahlg1.Invalidate()

            End If

            form.Dispose()

        End If

    End Sub

    ' Positionsnummer suchen und Heimittelbeschreibung schreiben
    Private Sub TextBoxLeistung2_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxLeistung2.ButtonCustomClick

        ' Same flow for the secondary remedy, checked with its own quantity validator and hint.
        If CheckDataForHeilmittel() = True Then

            If Not SuperValidatorCheckHMMenge2.Validate() Then
                StaticText.SetHinweisText(StaticText.Idx_AnzahlSekundaereHM)
                Exit Sub
            End If

            StaticText.RemoveHinweisText(StaticText.Idx_AnzahlSekundaereHM)

            Dim form As New FormSelectLeistungOnlyNeu

            If form.checkIfPatientHasVsaetze(TextBoxKasseIK.Text, __PatientIDX) Then

                form.ShowDialog()
                If String.IsNullOrEmpty(form.ResultLeistung) Then form.Dispose() : Exit Sub

                Dim myVSatz As Integer = LoadVSatzForPatientNo(__PatientIDX)

                Dim sRet As String = form.ResultLeistung
                Dim myAbrSaetze As String() = LoadAbrechnungssatz(sRet)
                Dim mySBS As String = LoadSelbstbeteiligung(sRet)

                ' The unit price comes from the patient's rate column for the chosen code.
                Dim myEPreis As Double = CDbl(myAbrSaetze(myVSatz))
                Dim myGesamtpreis As Double
                Dim myZuzahlung As Double
                Dim myMenge As Double

                Try
                    ' An unparsable secondary quantity counts as 0.
                    myMenge = Convert.ToDouble(TextBoxHeilmittelMenge2.Text)
                Catch ex As Exception
                    myMenge = 0
                End Try

                myGesamtpreis = myMenge * myEPreis

                ' Same 10 % per-unit co-payment rule as the other lookups.
                If mySBS.Trim(" "c) = "J" And CheckBoxGebPflichtig.Checked Then
                    myZuzahlung = myEPreis * 10 / 100
                    myZuzahlung = myZuzahlung * myMenge
                Else
                    myZuzahlung = 0
                End If

                TextBoxLeistung2.Text = form.ResultLeistung
                TextBoxHeilmittelBeschreibung2.Text = form.ResultBeschreibung

                TextBoxEPreis2.Text = tools.tools.ReformatDoubleDE(myEPreis)
                TextBoxGPreis2.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
                TextBoxZuzahlg2.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

            End If

            form.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' The button's caption holds the state: with the "create" caption it builds a report from the
    ''' template, otherwise it opens the existing one.
    ''' </summary>
    Private Sub ButtonArztberichtAnlegen_Click(sender As Object, e As EventArgs) Handles ButtonArztberichtAnlegen.Click

        If ButtonArztberichtAnlegen.Text = "Therapiebericht anlegen" Then

            ' The template is a fixed file name inside the configured report folder.
            Dim myTherapieberichtTemplate As String = Jalnevan.Therapiebericht_Path & "\Therapiebericht.rtf"

            ' The third argument is True when a new report is built from the template and False
            ' when an existing one is opened.
            Dim myBericht As String = berichtStart.fillReport(__VerordnungIDX, myTherapieberichtTemplate, True)

            TextBoxArztbericht.Text = myBericht
            Dim myRow As Integer = tools.SuperGrid.getActiveRowIdx(SuperGridControl1)
            ' The returned report value is also written into column 7 of the active grid row, so
            ' the grid matches the text box without a reload.
            tools.SuperGrid.setCellContent(SuperGridControl1, myRow, 7, myBericht)

            LabelArztbericht.Text = " Für diese Verordnung ist bereits ein Therapiebericht vorhanden"
            ' After the caption changes, later clicks take the Else branch and open this report
            ' instead of creating another.
            ButtonArztberichtAnlegen.Text = "Therapiebericht ändern"
        Else
            ' über berichtStart.fillReport wird der vorhandene Therapiebericht
            ' des Benutzers geöffnet!
            berichtStart.fillReport(__VerordnungIDX, TextBoxArztbericht.Text.Trim(" "c), False)
        End If
    End Sub

    ''' <summary>
    ''' The label always shows the ID between asterisks, while the barcode image encodes only the
    ''' bare ID.
    ''' </summary>
    Private Sub createBarcode128(ByVal Verordnung_ID As String)

        Dim myText As String

        myText = "*" & Verordnung_ID & "*"
        LabelVerordnungNr.Text = myText

        Dim b As Code128BarcodeDraw = Zen.Barcode.BarcodeDrawFactory.Code128WithChecksum

        ' No image is drawn for an empty ID, so the picture box keeps whatever it showed before.
        If Verordnung_ID <> "" And Verordnung_ID IsNot Nothing Then
            PictureBoxBarCode.Image = b.Draw(Verordnung_ID.ToString, 40, 2)
        End If

    End Sub

    ''' <summary>
    ''' Writes one flag column of the current prescription straight to the database; the value is
    ''' the Boolean's text form, "True" or "False", in quotes.
    ''' </summary>
    Public Sub UpdateVerwaltungInfo(ByVal spalte As String, ByVal f As Boolean)

        Dim sql As String = ""

        sql &= spalte & "='" & f.ToString() & "'"

        Dim SQLUpdate As String = "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET "
        SQLUpdate &= sql
        ' Targets the row given by __VerordnungIDX, so it must hold the current prescription's ID
        ' when this runs.
        SQLUpdate &= " WHERE IDX = " & __VerordnungIDX.ToString()

        runUpdateAtomicSql("Minezo", SQLUpdate)

    End Sub

    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including when code sets it while loading a
    ''' prescription, so each change is written straight away.
    ''' </summary>
    Private Sub CheckBoxFreigeben_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxFreigeben.CheckedChanged
        UpdateVerwaltungInfo("freigegeben", CheckBoxFreigeben.Checked)
    End Sub

    ''' <summary>
    ''' Writes the "abgerechnet" flag of the current prescription on every change of the box.
    ''' </summary>
    Private Sub CheckBoxabgerechnet_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxabgerechnet.CheckedChanged
        UpdateVerwaltungInfo("abgerechnet", CheckBoxabgerechnet.Checked)
    End Sub

    ''' <summary>
    ''' Writes the "selbstzahler" flag of the current prescription on every change of the box.
    ''' </summary>
    Private Sub CheckBoxselbstzahler_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxselbstzahler.CheckedChanged
        UpdateVerwaltungInfo("selbstzahler", CheckBoxselbstzahler.Checked)
    End Sub

    ' updated je nach gewählter position die taxe und tountiert die zuzahlung sowie den gesamtpreis
    ' !! aufgrund von updates (s.u.) wird dieses event mehrfach ausgelöst. 
    ' ANM: Der Aufruf historisch ins event gelegt, updates eigentlich nur noch notwendig, wenn die Maske dahingehend verändert wird
    ' momentaner Stand 4.1.2016
    Private Sub TextBoxHeilmittelMenge_TextChanged(sender As Object, e As EventArgs) Handles TextBoxHeilmittelMenge2.TextChanged, TextBoxHeilmittelMenge1.TextChanged, TextBoxMengeHausbesuch.TextChanged, TextBoxMengeHausbesuch2.TextChanged, TextBoxMengeVerwaltung.TextChanged

        ' sender is Object, so Text, enabled and tag are resolved at run time on whichever
        ' quantity box raised the event.
        Dim myMenge As String = sender.Text
        Dim val As Integer = 0

        ' Disabled boxes are skipped, so filling the form outside edit mode does not recompute
        ' prices.
        If sender.enabled = False Then
            Exit Sub
        End If

        Try
            ' Empty text, non-numbers and values outside the Int16 range throw and end the
            ' handler, so clearing a box leaves its old totals.
            val = Convert.ToInt16(myMenge)
        Catch ex As Exception
            Exit Sub
        End Try

        ' A quantity of 0 also leaves the totals as they are.
        If val = 0 Then
            Exit Sub
        End If

        ' Each quantity box's Tag is its slot number 0 to 4, matching the HMType values save()
        ' uses.
        Dim myScat As Object = sender.tag

        If myScat = 0 Then
            Dim myEPreis1 As Double
            Dim myGesamtpreis As Double
            Dim myZuzahlung As Double

            ' Without a price from an earlier lookup the conversion fails and nothing is
            ' recomputed.
            Try
                myEPreis1 = Convert.ToDouble(TextBoxEPreis1.Text)
            Catch ex As Exception
                Exit Sub
            End Try

            myGesamtpreis = val * myEPreis1
            ' Here the co-payment is 10 % of the unit price times the quantity, with the same
            ' check of the "J" flag and the liability box as in the lookup handlers. Example: 15.50
            ' × 4 gives a total of 62.00 and a co-payment of 6.20.
            If ZuzahlungPflichtig(TextBoxLeistung1.Text, CheckBoxGebPflichtig.Checked) Then
                myZuzahlung = myEPreis1 * 10 / 100
                myZuzahlung = myZuzahlung * val
            Else
                myZuzahlung = 0
            End If

            TextBoxGPreis1.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
            TextBoxZuzahlg1.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

        ElseIf myScat = 1 Then
            Dim myEPreis2 As Double
            Dim myGesamtpreis As Double
            Dim myZuzahlung As Double

            Try
                ' The secondary slot's unit price; if it cannot be converted nothing is
                ' recomputed.
                myEPreis2 = Convert.ToDouble(TextBoxEPreis2.Text)
            Catch ex As Exception
                Exit Sub
            End Try

            myGesamtpreis = val * myEPreis2
            ' Same co-payment rule, checked against the secondary service code.
            If ZuzahlungPflichtig(TextBoxLeistung2.Text, CheckBoxGebPflichtig.Checked) Then
                myZuzahlung = myEPreis2 * 10 / 100
                myZuzahlung = myZuzahlung * val
            Else
                myZuzahlung = 0
            End If

            TextBoxGPreis2.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
            TextBoxZuzahlg2.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

        ElseIf myScat = 2 Then
            Dim myEPreisHB As Double
            Dim myGesamtpreis As Double
            Dim myZuzahlung As Double

            Try
                ' The first house visit's unit price; if it cannot be converted nothing is
                ' recomputed.
                myEPreisHB = Convert.ToDouble(TextBoxEPreisHausbesuch.Text)
            Catch ex As Exception
                Exit Sub
            End Try

            myGesamtpreis = val * myEPreisHB
            If ZuzahlungPflichtig(TextBoxLeistungHausbesuch.Text, CheckBoxGebPflichtig.Checked) Then
                myZuzahlung = myEPreisHB * 10 / 100
                myZuzahlung = myZuzahlung * val
            Else
                myZuzahlung = 0
            End If

            TextBoxGPreisHausbesuch.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
            TextBoxZuzahlHausbesuch.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

        ElseIf myScat = 3 Then
            Dim myEPreisHB As Double
            Dim myGesamtpreis As Double
            Dim myZuzahlung As Double

            Try
                ' The second house visit's unit price; if it cannot be converted nothing is
                ' recomputed.
                myEPreisHB = Convert.ToDouble(TextBoxEPreisHausbesuch2.Text)
            Catch ex As Exception
                Exit Sub
            End Try

            myGesamtpreis = val * myEPreisHB
            If ZuzahlungPflichtig(TextBoxLeistungHausbesuch2.Text, CheckBoxGebPflichtig.Checked) Then
                myZuzahlung = myEPreisHB * 10 / 100
                myZuzahlung = myZuzahlung * val
            Else
                myZuzahlung = 0
            End If

            TextBoxGPreisHausbesuch2.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
            TextBoxZuzahlHausbesuch2.Text = tools.tools.ReformatDoubleDE(myZuzahlung)
        ElseIf myScat = 4 Then

            Dim myEPreis As Double
            Dim myGesamtpreis As Double
            Dim myZuzahlung As Double

            Try
                ' The administration unit price; if it cannot be converted nothing is recomputed.
                myEPreis = Convert.ToDouble(TextBoxEPreisVerwaltung.Text)
            Catch ex As Exception
                Exit Sub
            End Try

            myGesamtpreis = val * myEPreis
            If ZuzahlungPflichtig(TextBoxLeistungVerwaltung.Text, CheckBoxGebPflichtig.Checked) Then
                myZuzahlung = myEPreis * 10 / 100
                myZuzahlung = myZuzahlung * val
            Else
                myZuzahlung = 0
            End If

            TextBoxGPreisVerwaltung.Text = tools.tools.ReformatDoubleDE(myGesamtpreis)
            TextBoxZuzahlgVerwaltung.Text = tools.tools.ReformatDoubleDE(myZuzahlung)

        End If

    End Sub

    ' delete Heilmittel
    Private Sub PictureBoxHMDelete1_Click(sender As Object, e As EventArgs) Handles PictureBoxHMDelete5.Click, PictureBoxHMDelete4.Click, PictureBoxHMDelete3.Click, PictureBoxHMDelete2.Click

        ' The row ID is appended per slot below; the statement runs against the same connection
        ' name used for the flag updates.
        Dim mySQL As String = "DELETE FROM [DALDEMEX].[dbo].[Heilmittel] WHERE IDX = "
        Dim id As Integer

        ' The picture box's Tag names the slot to delete, using the same 0 to 4 numbering as the
        ' quantity boxes.
        Dim tag As Object = sender.tag

        If tag = "0" Then
            id = __HeilmittelIDX_1
            mySQL &= id.ToString()
            ' Resetting the slot ID to 0 makes a later save() insert a new row for this slot
            ' rather than update the deleted one.
            __HeilmittelIDX_1 = 0

            ' Clearing the quantity fires its TextChanged handler, which ends early because empty
            ' text does not convert.
            TextBoxHeilmittelMenge1.Text = ""
            TextBoxLeistung1.Text = ""
            TextBoxHeilmittelBeschreibung1.Text = ""
            TextBoxEPreis1.Text = ""
            TextBoxGPreis1.Text = ""
            TextBoxZuzahlg1.Text = ""
        ElseIf tag = "1" Then
            id = __HeilmittelIDX_2
            mySQL &= id.ToString()
            __HeilmittelIDX_2 = 0

            TextBoxHeilmittelMenge2.Text = ""
            TextBoxLeistung2.Text = ""
            TextBoxHeilmittelBeschreibung2.Text = ""
            TextBoxEPreis2.Text = ""
            TextBoxGPreis2.Text = ""
            TextBoxZuzahlg2.Text = ""
        ElseIf tag = "2" Then
            id = __HeilmittelIDX_Hausbesuch
            mySQL &= id.ToString()
            __HeilmittelIDX_Hausbesuch = 0

            TextBoxMengeHausbesuch.Text = ""
            TextBoxLeistungHausbesuch.Text = ""
            TextBoxBeschrHausbesuch.Text = ""
            TextBoxEPreisHausbesuch.Text = ""
            TextBoxGPreisHausbesuch.Text = ""
            TextBoxZuzahlHausbesuch.Text = ""
        ElseIf tag = "3" Then
            id = __HeilmittelIDX_Hausbesuch2
            mySQL &= id.ToString()
            __HeilmittelIDX_Hausbesuch2 = 0

            TextBoxMengeHausbesuch2.Text = ""
            TextBoxLeistungHausbesuch2.Text = ""
            TextBoxBeschrHausbesuch2.Text = ""
            TextBoxEPreisHausbesuch2.Text = ""
            TextBoxGPreisHausbesuch2.Text = ""
            TextBoxZuzahlHausbesuch2.Text = ""
        ElseIf tag = "4" Then
            id = __HeilmittelIDX_Verwaltung
            mySQL &= id.ToString()
            __HeilmittelIDX_Verwaltung = 0

            TextBoxMengeVerwaltung.Text = ""
            TextBoxLeistungVerwaltung.Text = ""
            TextBoxBeschrVerwaltung.Text = ""
            TextBoxEPreisVerwaltung.Text = ""
            TextBoxGPreisVerwaltung.Text = ""
            TextBoxZuzahlgVerwaltung.Text = ""
        End If

        ' The delete runs after the fields are reset, using the ID captured before the reset.
        runUpdateAtomicSql("Minezo", mySQL)

    End Sub

End Class
