' Shows the data decoded from a scanned PDF417 prescription code and links it to stored patient,
' doctor and prescription records. setText must be called first: it parses the scanned text into
' the pdf417 structure, fills the labels and looks up the patient by insurance number and the
' doctor by LANR. The per-party eAction states select what the two action buttons do and whether a
' new prescription may be created. The IDs gathered here are handed to FormHMV18 when a
' prescription is created or displayed, after which this form closes.
Imports Zen.Barcode
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Public Class FormScannCodePDF417

    ''' <summary>
    ''' Holds the decoded scan; filled by FillStruct in setText and read by every later handler.
    ''' </summary>
    Private pdf417 As RezeptPDF4171.SPdf417
    ''' <summary>
    ''' Per party: Einfuegen means no stored record, so its button inserts one; Anzeigen means a
    ''' record exists.
    ''' </summary>
    Enum eAction
        Einfuegen
        Anzeigen
        Nichts
    End Enum
    Private UserActionPatient As eAction
    Private UserActionArzt As eAction

    ''' <summary>
    ''' Set at the end of setText; the next click reaching either action button is swallowed and
    ''' clears it.
    ''' </summary>
    Private ignoreLF As Boolean

    ''' <summary>
    ''' Zero means no stored record is known yet; setText only searches for an existing prescription
    ''' when both patientID and arztID are non-zero.
    ''' </summary>
    Private patientID As Integer
    Private arztID As Integer
    Private verordnungID As Integer

    Private Sub FormScannCodePDF417_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Creating a prescription needs both parties stored, so the button is enabled only when both
    ''' states are Anzeigen.
    ''' </summary>
    Private Sub checkActionState()
        If UserActionPatient = eAction.Anzeigen And UserActionArzt = eAction.Anzeigen Then
            ButtonXCreateRezept.Enabled = True
        Else
            ButtonXCreateRezept.Enabled = False
        End If
    End Sub
    Public Sub setText(ByVal s As String)

        RezeptPDF4171.FillStruct(pdf417, s)

        'patient
        LabelName.Text = pdf417.Vorname & " " & pdf417.Nachname
        LabelGebDatum.Text = pdf417.DT_GebDatum.ToShortDateString
        LabelVersSchutz.Text = pdf417.DT_VersSchutzEnde.ToShortDateString
        LabelVersNummer.Text = pdf417.VersNummer
        LabelGruppe.Text = pdf417.Personengruppe
        LabelDMP.Text = pdf417.DMPKennzeichen

        LabelDatum.Text = pdf417.DT_Ausstellungsdatum.ToShortDateString
        ' Any other form code leaves the template label unchanged.
        If pdf417.Formularcode = "18" Then
            Label1Vorlage.Text = "HMV 18, ERGOTHERAPIE"
        ElseIf pdf417.Formularcode = "13" Then
            Label1Vorlage.Text = "HMV 13, PHYSIOTHERAPIE"
        ElseIf pdf417.Formularcode = "14" Then
            Label1Vorlage.Text = "HMV 14, LOGOPAEDIE"
        End If


        'arzt
        LabelBetriebsstaette.Text = pdf417.Betriebsstaette
        LabelLNR.Text = pdf417.LANR

        Dim sPatient As String() = sql.SQL.LoadPatientFromVersNummer(pdf417.VersNummer)
        Dim sArzt As String() = sql.SQL.LoadArztFromLANR(pdf417.LANR)

        ' An empty or blank second field counts as "patient not found"; otherwise the fifth field
        ' is taken as the patient ID.
        If sPatient(1) = " " Or sPatient(1) Is Nothing Then
            ButtonXAction.Text = "Patient hinzufügen"
            UserActionPatient = eAction.Einfuegen
            LabelHinweisPatient.Text = "Der Patient ist nicht in der Datenbank vorhanden"
            LabelHinweisPatient.ForeColor = Color.Coral
        Else
            patientID = tools.tools.saveCastToInteger(sPatient(4))
            ButtonXAction.Text = "Stammdaten anzeigen"
            UserActionPatient = eAction.Anzeigen
            LabelHinweisPatient.Text = "Der Patient ist bereits in der Datenbank vorhanden"
            LabelHinweisPatient.ForeColor = Color.ForestGreen
        End If

        ' The doctor lookup is judged by its fifth field; when found, the twelfth field is the ID
        ' and the third and fourth fill the name boxes used for inserting.
        If sArzt(4) = " " Or sArzt(4) Is Nothing Then
            ButtonXArzt.Text = "Arzt hinzufügen"
            UserActionArzt = eAction.Einfuegen
            LabelHinweisArzt.Text = "Der Arzt ist nicht in der Datenbank vorhanden"
            LabelHinweisArzt.ForeColor = Color.Coral
        Else
            arztID = tools.tools.saveCastToInteger(sArzt(11))
            ButtonXArzt.Text = "Stammdaten anzeigen"
            UserActionArzt = eAction.Anzeigen
            LabelHinweisArzt.Text = "Der Arzt ist bereits in der Datenbank vorhanden"
            LabelHinweisArzt.ForeColor = Color.ForestGreen

            TextBoxXArztName.Text = sArzt(2)
            TextBoxXArztVorname.Text = sArzt(3)
        End If


        ignoreLF = True
        checkActionState()

        Dim sVerordnung As String(,)
        ' An existing prescription is matched on patient, doctor, issue date and form code; its
        ' first cell becomes verordnungID and unlocks the view button.
        If patientID <> 0 And arztID <> 0 Then
            sVerordnung = sql.verordnung.LoadVerordnungDataFromPDF417(patientID, arztID, pdf417.DT_Ausstellungsdatum, pdf417.Formularcode)
            If sql.SQL.getAnzahlDatensaetze(sVerordnung) <> 0 Then
                If sVerordnung(0, 0) IsNot Nothing Then
                    verordnungID = tools.tools.saveCastToInteger(sVerordnung(0, 0))
                    ButtonXRezeptAnzeigen.Enabled = True
                Else
                    ButtonXRezeptAnzeigen.Enabled = False
                End If
            Else
                ButtonXRezeptAnzeigen.Enabled = False
            End If

        End If
    End Sub

    Private Sub ButtonXAction_Click(sender As Object, e As EventArgs) Handles ButtonXAction.Click
        If ignoreLF Then
            ignoreLF = False
            Exit Sub
        End If

        ' Only Einfuegen does work: the patient is inserted from the scan, an open patient list is
        ' reloaded and the state moves to Anzeigen. A second click then falls into the empty
        ' Anzeigen case.
        Select Case UserActionPatient

            Case eAction.Einfuegen
                patientID = RezeptPDF4171.insertPAtient(pdf417)
                If FormPatienten.Visible Then FormPatienten.loadData()
                UserActionPatient = eAction.Nichts
                ButtonXAction.Text = "Stammdaten anzeigen"
                UserActionPatient = eAction.Anzeigen
                LabelHinweisPatient.Text = "Der Patient ist bereits in der Datenbank vorhanden"
                LabelHinweisPatient.ForeColor = Color.ForestGreen

            Case eAction.Anzeigen

        End Select
        ' Rechecked so the create button unlocks once both patient and doctor are stored.
        checkActionState()

    End Sub

    Private Sub ButtonXArzt_Click(sender As Object, e As EventArgs) Handles ButtonXArzt.Click
        If ignoreLF Then
            ignoreLF = False
            Exit Sub
        End If

        Select Case UserActionArzt

            ' Unlike the patient, the doctor's surname and first name come from the editable text
            ' boxes and not from the scan.
            Case eAction.Einfuegen
                Dim name = TextBoxXArztName.Text
                Dim vorname = TextBoxXArztVorname.Text
                arztID = RezeptPDF4171.insertArzt(pdf417, vorname, name)
                If FormAerzte.Visible Then FormAerzte.loadData()
                UserActionArzt = eAction.Nichts
                ButtonXArzt.Text = "Stammdaten anzeigen"
                UserActionArzt = eAction.Anzeigen
                LabelHinweisArzt.Text = "Der Arzt ist bereits in der Datenbank vorhanden"
                LabelHinweisArzt.ForeColor = Color.ForestGreen

            Case eAction.Anzeigen

        End Select
        checkActionState()
    End Sub

    Private Sub TextBoxXArztName_Enter(sender As Object, e As EventArgs) Handles TextBoxXArztName.Enter
        ' Both name boxes make the same call with False when they gain focus.
        mainForm.supressScannerInput(False)
    End Sub

    Private Sub TextBoxXArztVorname_Enter(sender As Object, e As EventArgs) Handles TextBoxXArztVorname.Enter
        mainForm.supressScannerInput(False)
    End Sub

    Private Sub ButtonXCreateRezept_Click(sender As Object, e As EventArgs) Handles ButtonXCreateRezept.Click
        ' Only form code 18 is handled. FormHMV18 is reused if already shown, otherwise opened as
        ' an MDI child, and then given a new record preset with the patient, the doctor and the
        ' issue date.
        If pdf417.Formularcode = "18" Then
            If FormHMV18.Visible Then
                FormHMV18.reloadGrid(0)
            Else
                mainForm.openMdiChildForm(FormHMV18)
            End If
            mainForm.setScannerActive(False)
            FormHMV18.createNew()
            FormHMV18.preloadPatient(patientID)
            FormHMV18.LoadArztDataIntoDetail(arztID)
            FormHMV18.setVDatum(pdf417.DT_Ausstellungsdatum)
        ElseIf pdf417.Formularcode = "13" Then
            UserMessage("Warnung", "In dieser Version von ALGE nicht implementiert")
        ElseIf pdf417.Formularcode = "14" Then
            UserMessage("Warnung", "In dieser Version von ALGE nicht implementiert")
        End If
        ' Closes for every form code, including the ones that only show a warning.
        Me.Close()
    End Sub

    Private Sub ButtonXRezeptAnzeigen_Click(sender As Object, e As EventArgs) Handles ButtonXRezeptAnzeigen.Click
        If pdf417.Formularcode = "18" Then
            If Not FormHMV18.Visible Then
                mainForm.openMdiChildForm(FormHMV18)
            End If
            mainForm.setScannerActive(False)
            ' Uses verordnungID found in setText; the button is only enabled after such a match.
            FormHMV18.presetGrid(verordnungID)
            FormHMV18.TopMost = True
        ElseIf pdf417.Formularcode = "13" Then
            UserMessage("Warnung", "In dieser Version von ALGE nicht implementiert")
        ElseIf pdf417.Formularcode = "14" Then
            UserMessage("Warnung", "In dieser Version von ALGE nicht implementiert")
        End If
        Me.Close()
    End Sub
End Class
