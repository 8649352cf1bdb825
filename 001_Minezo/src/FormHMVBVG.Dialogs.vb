' Handles three dialog actions on this form. The rule check calls save() first and, only if that
' returns True, copies the form's fields into an HMKCheckvb.HMVData record and shows the check
' dialog. The approval button passes the current VerordnungIDX straight to FormGenehmigung. The
' custom button on TextBoxXSelectBG opens a payer picker and writes back the chosen kasseIK, or
' clears the box.
Partial Public Class FormHMVBVG
    Inherits DevComponents.DotNetBar.Office2007Form

    Private Sub ToolStripButtonHMVCheck_Click(sender As Object, e As EventArgs) Handles ToolStripButtonHMVCheck.Click
        If (save()) Then
            Dim HMV As New HMKCheckvb
            Dim HMVData As New HMKCheckvb.HMVData
            HMVData.HMVIdx = VerordnungIDX
            ' hmvTyp is fixed at 18 here, and indikationsschluessel and hmvArt are passed as empty
            ' strings.
            HMVData.hmvTyp = 18
            HMVData.patientIDX = PatientIDX
            HMVData.arztIDX = __ArztIDX
            HMVData.patientName = UcPatientSelector1.Nachname
            HMVData.arztName = UcArztSelector1.Nachname
            HMVData.indikationsschluessel = ""
            HMVData.hmvArt = ""
            HMVData.rezeptDatum = TextBoxRezeptDatum.Text
            HMVData.behandlStart = TextBoxBehandlungsbegin.Text
            HMVData.Menge_1 = tools.tools.saveCastToInteger(TextBoxHeilmittelMenge1.Text)
            HMVData.Menge_2 = tools.tools.saveCastToInteger(TextBoxHeilmittelMenge2.Text)
            HMVData.Leistung_1 = TextBoxLeistung1.Text
            HMVData.Leistung_2 = TextBoxLeistung2.Text
            HMVData.Leistung_1_Text = TextBoxHeilmittelBeschreibung1.Text
            HMVData.Leistung_2_Text = TextBoxHeilmittelBeschreibung2.Text
            ' The data is handed over before ShowDialog so that it is in place when the modal
            ' dialog opens.
            HMV.setHMVData(HMVData)
            HMV.ShowDialog()
        End If

    End Sub


    Private Sub ButtonXGenehmigung_Click(sender As Object, e As EventArgs) Handles ButtonXGenehmigung.Click
        ' Unlike the rule check, this does not save first, so the approval dialog receives
        ' whatever VerordnungIDX holds at the time of the click.
        FormGenehmigung.setVerordnungIDX(VerordnungIDX)
        FormGenehmigung.ShowDialog()
    End Sub

    Private Sub CustomButtonClick(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBoxXSelectBG_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXSelectBG.ButtonCustomClick

        FormKasseSelectOnly.ShowDialog()
        ' Any result that is not valid clears the text box instead of keeping the previous IK.
        If (FormKasseSelectOnly.resultValid) Then
            Dim structToReturn As FormKasseSelectOnly.sResult = FormKasseSelectOnly.GetResult
            TextBoxXSelectBG.Text = structToReturn.kasseIK
        Else
            TextBoxXSelectBG.Text = ""
        End If

    End Sub


End Class
