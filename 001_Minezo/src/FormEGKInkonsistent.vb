''' <summary>
''' Compares the patient data read from a health insurance card (eGK), obtained from
''' FormPatienten.getEGK, with the matching fields of the open FormPatienten record. Each field pair
''' is shown side by side: card values go in the plain text boxes and record values in the "_2"
''' boxes. setColors marks each compared pair red or green. Per-field buttons copy a card value over
''' the record value and recolour. The toolbar save button then writes the "_2" values back into
''' FormPatienten, calls its SaveData and closes, so that form must already be loaded and showing
''' the patient in question.
''' </summary>
Public Class FormEGKInkonsistent

    ''' <summary>
    ''' Colours both boxes of a pair together, so the card side and the record side always carry the
    ''' same mismatch state.
    ''' </summary>
    Private Sub setRed(t1 As TextBox, t2 As TextBox)
        t1.BackColor = Color.LightCoral
        t2.BackColor = Color.LightCoral

    End Sub

    Private Sub setGreen(t1 As TextBox, t2 As TextBox)
        t1.BackColor = Color.LightGreen
        t2.BackColor = Color.LightGreen

    End Sub

    ''' <summary>
    ''' Only nine pairs are compared, using plain string inequality, so formatting differences also
    ''' count as a mismatch. The Mitgliedsnr, Gültigkeit, Versicherungsschutzbeginn and
    ''' Zuzahlungsstatus pairs are never recoloured here and keep their existing background.
    ''' </summary>
    Private Sub setColors()
        If TextBoxGebDatum_2.Text <> TextBoxGebDatum.Text Then
            setRed(TextBoxGebDatum_2, TextBoxGebDatum)
        Else
            setGreen(TextBoxGebDatum_2, TextBoxGebDatum)
        End If
        If TextBoxIKK_2.Text <> TextBoxIKK.Text Then
            setRed(TextBoxIKK_2, TextBoxIKK)
        Else
            setGreen(TextBoxIKK_2, TextBoxIKK)
        End If
        If TextBoxKasse_2.Text <> TextBoxKasse.Text Then
            setRed(TextBoxKasse_2, TextBoxKasse)
        Else
            setGreen(TextBoxKasse_2, TextBoxKasse)
        End If
        If TextBoxName_2.Text <> TextBoxName.Text Then
            setRed(TextBoxName_2, TextBoxName)
        Else
            setGreen(TextBoxName_2, TextBoxName)
        End If
        If TextBoxVorname_2.Text <> TextBoxVorname.Text Then
            setRed(TextBoxVorname_2, TextBoxVorname)
        Else
            setGreen(TextBoxVorname_2, TextBoxVorname)
        End If
        If TextBoxOrt_2.Text <> TextBoxOrt.Text Then
            setRed(TextBoxOrt_2, TextBoxOrt)
        Else
            setGreen(TextBoxOrt_2, TextBoxOrt)
        End If
        If TextBoxPLZ_2.Text <> TextBoxPLZ.Text Then
            setRed(TextBoxPLZ_2, TextBoxPLZ)
        Else
            setGreen(TextBoxPLZ_2, TextBoxPLZ)
        End If
        If TextBoxStrasse_2.Text <> TextBoxStrasse.Text Then
            setRed(TextBoxStrasse_2, TextBoxStrasse)
        Else
            setGreen(TextBoxStrasse_2, TextBoxStrasse)
        End If
        If TextBoxStatus_2.Text <> TextBoxStatus.Text Then
            setRed(TextBoxStatus_2, TextBoxStatus)
        Else
            setGreen(TextBoxStatus_2, TextBoxStatus)
        End If
    End Sub

    Private Sub FormEGKInkonsistent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim egk As egkDialog.FormEGK.eGKDaten

        ' Fetches the card data through the VB default instance of FormPatienten, so it reads
        ' whatever card that form currently holds.
        egk = FormPatienten.getEGK

        TextBoxGebDatum.Text = egk.Gebdatum
        TextBoxGültig.Text = egk.Gueltigkeit
        TextBoxIKK.Text = egk.Kassenaerzlichevereinigung
        TextBoxKasse.Text = egk.Kassebezeichnung
        TextBoxMitglNr.Text = egk.Versichertennummer
        TextBoxName.Text = egk.Name
        TextBoxVorname.Text = egk.Vorname
        TextBoxOrt.Text = egk.Ort
        TextBoxPLZ.Text = egk.PLZ
        ' Street and house number are joined with a space: Strasse "Hauptstr" and HNR "5" give
        ' "Hauptstr 5". The record's single street field must match that exact text to turn green.
        TextBoxStrasse.Text = egk.Strasse + " " + egk.HNR
        TextBoxVerschutzBeg.Text = egk.Versicherungsschutzbeginn
        TextBoxZuzahlStatus.Text = egk.Zuzahlungsstatus
        TextBoxStatus.Text = egk.Versichertenart
        ' These two lines overwrite the values set just above for Kasse and IKK, so the card side
        ' shows Kostentraeger and AbrechnenderKostentraeger.
        TextBoxKasse.Text = egk.Kostentraeger
        TextBoxIKK.Text = egk.AbrechnenderKostentraeger


        TextBoxGebDatum_2.Text = FormPatienten.GeborenDateTimeInput.Text
        TextBoxIKK_2.Text = FormPatienten.IKKostentrTextBoxX.Text
        TextBoxKasse_2.Text = FormPatienten.KasseTextBoxX.Text
        TextBoxMitglNr_2.Text = FormPatienten.MitgliedsnrTextBoxX.Text
        TextBoxName_2.Text = FormPatienten.NachnameTextBoxX.Text
        TextBoxVorname_2.Text = FormPatienten.VornameTextBoxX.Text
        TextBoxOrt_2.Text = FormPatienten.OrtTextBoxX.Text
        TextBoxPLZ_2.Text = FormPatienten.PLZTextBoxX.Text
        TextBoxStrasse_2.Text = FormPatienten.StrasseTextBoxX.Text
        ' The status is compared through the combo box's SelectedValue rendered as text, not
        ' through its displayed entry.
        TextBoxStatus_2.Text = FormPatienten.ComboBoxExStatus.SelectedValue

        ' Colouring has to follow the filling of both sides, because it reads the text boxes
        ' rather than the source data.
        setColors()

    End Sub

    Private Sub ToolStripButtonBeenden_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBeenden.Click
        Me.Close()
    End Sub

    Private Sub ButtonName_Click(sender As Object, e As EventArgs) Handles ButtonName.Click
        TextBoxName_2.Text = TextBoxName.Text
        setColors()
    End Sub

    Private Sub ButtonPLZOrt_Click(sender As Object, e As EventArgs) Handles ButtonPLZOrt.Click
        TextBoxPLZ_2.Text = TextBoxPLZ.Text
        TextBoxOrt_2.Text = TextBoxOrt.Text
        setColors()
    End Sub

    Private Sub ButtonVorname_Click(sender As Object, e As EventArgs) Handles ButtonVorname.Click
        TextBoxVorname_2.Text = TextBoxVorname.Text
        setColors()
    End Sub

    Private Sub ButtonGebDatum_Click(sender As Object, e As EventArgs) Handles ButtonGebDatum.Click
        TextBoxGebDatum_2.Text = TextBoxGebDatum.Text
        setColors()
    End Sub

    Private Sub ButtonStrasse_Click(sender As Object, e As EventArgs) Handles ButtonStrasse.Click
        TextBoxStrasse_2.Text = TextBoxStrasse.Text
        setColors()
    End Sub

    Private Sub ButtonKasse_Click(sender As Object, e As EventArgs) Handles ButtonKasse.Click
        TextBoxKasse_2.Text = TextBoxKasse.Text
        setColors()
    End Sub

    Private Sub ButtonIKK_Click(sender As Object, e As EventArgs) Handles ButtonIKK.Click
        TextBoxIKK_2.Text = TextBoxIKK.Text
        setColors()
    End Sub

    Private Sub ButtonStatus_Click(sender As Object, e As EventArgs) Handles ButtonStatus.Click
        TextBoxStatus_2.Text = TextBoxStatus.Text
        setColors()
    End Sub

    ''' <summary>
    ''' ZuzahlStatus, VerschutzBeg and Gültig are outside setColors and the save handler. Copying
    ''' them here changes only this form's boxes.
    ''' </summary>
    Private Sub ButtonZuzahlStatus_Click(sender As Object, e As EventArgs) Handles ButtonZuzahlStatus.Click
        TextBoxZuzahlStatus_2.Text = TextBoxZuzahlStatus.Text
        setColors()
    End Sub

    Private Sub ButtonVerschutzBegin_Click(sender As Object, e As EventArgs) Handles ButtonVerschutzBegin.Click
        TextBoxVerschutzBeg_2.Text = TextBoxVerschutzBeg.Text
        setColors()
    End Sub

    Private Sub ButtonGueltig_Click(sender As Object, e As EventArgs) Handles ButtonGueltig.Click
        TextBoxGültig_2.Text = TextBoxGültig.Text
        setColors()
    End Sub

    ''' <summary>
    ''' Writes back only the record-side fields listed here. Kasse, Zuzahlungsstatus,
    ''' Versicherungsschutzbeginn and Gültigkeit are not transferred, even after a copy button was
    ''' used.
    ''' </summary>
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        FormPatienten.GeborenDateTimeInput.Text = TextBoxGebDatum_2.Text

        FormPatienten.IKKostentrTextBoxX.Text = TextBoxIKK_2.Text
        FormPatienten.MitgliedsnrTextBoxX.Text = TextBoxMitglNr_2.Text
        FormPatienten.NachnameTextBoxX.Text = TextBoxName_2.Text
        FormPatienten.VornameTextBoxX.Text = TextBoxVorname_2.Text
        FormPatienten.OrtTextBoxX.Text = TextBoxOrt_2.Text
        FormPatienten.PLZTextBoxX.Text = TextBoxPLZ_2.Text
        FormPatienten.StrasseTextBoxX.Text = TextBoxStrasse_2.Text

        ' The status text is turned back into an integer so it can serve as the combo box's
        ' SelectedValue, reversing the text form used when loading.
        FormPatienten.ComboBoxExStatus.SelectedValue = tools.tools.saveCastToInteger(TextBoxStatus_2.Text)

        ' SaveData runs only after all fields are assigned, so it persists the adopted values.
        ' Closing comes last so this form stays open until the save call returns.
        FormPatienten.SaveData()

        Me.Close()
    End Sub
End Class
