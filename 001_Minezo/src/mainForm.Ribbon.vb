' Handles the ribbon, toolbar and dock-bar commands of the main MDI window. Each handler either
' opens a child form through openMdiChildForm, shows a modal or modeless window, or first checks
' configuration paths and user rights before launching a module. Paths from My.Settings and the
' shared DTA_Path and PrivRg_Path are checked for existence and then handed to the module forms
' through setter calls, which all run before Show or ShowDialog. InitDocPanels restores the saved
' dock layout and sets the View toggle buttons from the bars' state, and the toggle handlers keep
' the two in step afterwards. The style command switches the DotNetBar visual style and, when
' entering or leaving a Metro style, adjusts the tab text casing, the ribbon font and the switch
' button sizes.
Imports DevComponents.DotNetBar
Imports System.Globalization

Partial Public Class mainForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' A new updateManager is created on every click, and the same instance that ran
    ''' checkForUpdates is the one asked to show the balloon, with this form passed in.
    ''' </summary>
    Private Sub ButtonItemCheckUpdate_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemCheckUpdate.Click
        Dim uMan As New updateManager

        ' No update: a message. An update: the update balloon offers the download.
        If Not uMan.checkForUpdates Then
            UserMessage("Es sind keine Aktualisierungen für ALGE vorhanden", "Updatemanager")
        Else
            uMan.startBallon(Me)
        End If
    End Sub

    Private Sub ButtonItemDefaultTemplates_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemDefaultTemplates.Click
        FormInstallTemplates.ShowDialog()
    End Sub

    Private Sub ButtonItemICD10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemICD10.Click
        ' If the ICD-10 window is already visible, it is maximized and put back in the taskbar
        ' instead of calling Show again, so a minimized window comes back to the front.
        If FormICD10Codes.Visible Then
            FormICD10Codes.WindowState = FormWindowState.Maximized
            FormICD10Codes.ShowInTaskbar = True
            Exit Sub
        End If
        FormICD10Codes.Show()
    End Sub

    Private Sub ButtonItem40_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem40.Click
        openMdiChildForm(FormRechnungen)
    End Sub

    Private Sub ButtonItem39_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem39.Click
        FormDruckParameter.ShowDialog()
    End Sub

    Private Sub ButtonItemDBCheck_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemDBCheck.Click
        FormDBConsistenzCheck.ShowDialog()
    End Sub

    Private Sub ButtonItemSMTP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemSMTP.Click
        FormSMTP.ShowDialog()
    End Sub

    Private Sub ButtonItem2RSAKeys_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem2RSAKeys.Click
        ' The keystore directory is checked before the form is created; the path goes in through
        ' setKeystorePath before ShowDialog, so the dialog starts with it.
        If IO.Directory.Exists(My.Settings.KeystorePath) Then
            Dim f = New X509.Form1
            f.setKeystorePath(My.Settings.KeystorePath)
            f.ShowDialog()
        Else
            UserErr("Der Angegebene Pfad auf den Keystore existiert nicht!", "Konfigurationsfehler")
        End If
    End Sub

    Private Sub ButtonItemStandorte_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemStandorte.Click
        openMdiChildForm(FormStandorte)
    End Sub

    Private Sub ButtonItemKodatVisualize_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemKodatVisualize.Click
        Call starter.startKoDat()
    End Sub

    Private Sub ButtonItemKodatImport_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemKodatImport.Click
        ' There are two gates before the import assistant opens. An empty parser setting ends the
        ' handler with an error, and otherwise the parser is actually run as a probe.
        If (My.Settings.EdiParseExe = "") Then
            UserErr("Der Pfad auf den Edifact Parser ist nicht gesetzt." & vbNewLine _
                    & "Bitte tragen sie in den Programmeinstellungen den korrekten Pfad ein", "Edifact Parser Fehler")
            Exit Sub
        End If

        ' The setting holds a directory and the executable name is appended to it. Only output
        ' from "Ko2XML.exe -version" that contains "Ko2XML" opens the assistant; any other result
        ' leads to the error that names the configured directory.
        If tools.tools.ShellExec(My.Settings.EdiParseExe & "\Ko2XML.exe", "-version").Contains("Ko2XML") Then
            AssiKodatImport.ShowDialog()
        Else
            UserErr("Der Pfad auf den Edifact Parser (Ko2XML.exe) ist möglicherweise falsch" & vbNewLine & _
                    "oder die Datei Ko2XML.exe ist in diesem Verzeichnis " & vbNewLine & _
                    "nicht vorhanden:" & vbNewLine & My.Settings.EdiParseExe, "Edifact Parser Fehler")

        End If
    End Sub


    Private Sub ButtonItemBarcode_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemBarcode.Click
        FormScannCode.ShowDialog()

    End Sub


    Private Sub ButtonItemEinzelscann_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemEinzelscann.Click
        ' Exceptions from the single-scan dialog are written to the log file with the handler name
        ' as context and are not shown to the user.
        Try
            FormSingleScann.ShowDialog()
        Catch exp As Exception
            logfile.log(exp.ToString, "ButtonItemEinzelscann_Click")
        End Try

    End Sub

    Private Sub ButtonItemBarverkauf_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemBarverkauf.Click
        openMdiChildForm(FormHMVBarverkauf)
    End Sub

    Private Sub ButtonItemHMVPr_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMVPr.Click
        openMdiChildForm(FormHMVPrivat)
    End Sub

    Private Sub ButtonItemHMV18_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMV18.Click
        openMdiChildForm(FormHMV18)
    End Sub

    Private Sub ButtonItemHMV13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMV13.Click
        openMdiChildForm(FormHMV13)
    End Sub

    Private Sub ButtonItemHMV14_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMV14.Click
        openMdiChildForm(FormHMV14)
    End Sub

    Private Sub ButtonItemHMVBVG_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMVBVG.Click
        openMdiChildForm(FormHMVBVG)
    End Sub

    Private Sub ButtonItemADatVisualisieren_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemADatVisualisieren.Click
        ' A new viewer form is made per click, and initialPath is set before ShowDialog so the
        ' viewer opens at the DTA output folder from mainProperties.
        Dim formADat As New adat.FormMain
        formADat.initialPath = mainProperties.DTAOutput

        formADat.ShowDialog()

    End Sub

    Private Sub ButtonItemResourcen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemResourcen.Click
        openMdiChildForm(FormResourcen)
    End Sub

    Private Sub ButtonItemPraxisdaten_Click_1(sender As System.Object, e As System.EventArgs) Handles ButtonItemPraxisdaten.Click
        openMdiChildForm(FormPraxisdaten)
    End Sub

    Private Sub ButtonItemStartseite_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemStartseite.Click
        openMdiChildForm(FormExplorer)

    End Sub

    Private Sub ButtonItemPrivatrechnung_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemPrivatrechnung.Click
        ' An empty PrivRg_Path and a directory that cannot be found each get their own error
        ' message; only an existing directory leads to the invoice form.
        If Not PrivRg_Path = "" Then
            If IO.Directory.Exists(PrivRg_Path) Then

                Dim f As New MultiPrivat.FormPrivatRechnung

                ' All five setters run before ShowDialog. The Begleitscheine path comes from
                ' MainDTAPath, not from PrivRg_Path, and the auto-archive flag comes from
                ' MarkAsAbgerechnetAuto.
                f.SetDTAPath(PrivRg_Path)
                f.setGPGPath(My.Settings.DTA_GPG_Path)
                f.setTemplatePath(My.Settings.Path_Templates)
                f.setBegleitscheinePath(My.Settings.MainDTAPath)
                f.setAutoArchivate(My.Settings.MarkAsAbgerechnetAuto)

                f.ShowDialog()

            Else
                Call UserErr("Auf das Privatrechnungs Ausgabeverzeichnis konnte nicht zugegriffen werden" & vbNewLine & _
                              "Bitte überprüfen Sie die Programmeinstellungen!", "Dateifehler")
            End If
        Else
            UserErr("Das Privatrechnungs Ausgabeverzeichnis wurde nicht angegeben!" & vbNewLine & _
                    "Bitte überprüfen Sie die Programmeinstellungen!", "Dateifehler")
        End If
    End Sub

    Private Sub ButtonItemEinzel302_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemEinzel302.Click
        Dim f As New Einzel302.FormMain
        f.ShowDialog()

    End Sub


    Private Sub ButtonItem302Sammel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem302Sammel.Click
        ' There are three gates in this order: the keystore directory must exist, DTA_Path must be
        ' non-empty, and DTA_Path must exist. Each failure shows its own message.
        If IO.Directory.Exists(My.Settings.KeystorePath) Then
            If Not DTA_Path = "" Then
                If IO.Directory.Exists(DTA_Path) Then
                    ' Each click creates a new Form302 and opens it with Show, not ShowDialog. The
                    ' handler therefore returns at once, and several of these windows can be open
                    ' at the same time.
                    Dim f As New Multi302.Form302

                    f.SetDTAPath(DTA_Path)
                    f.setGPGPath(My.Settings.DTA_GPG_Path)
                    f.setTemplatePath(My.Settings.Path_Templates)
                    ' The setters match the private-invoice module, plus the keystore path that
                    ' was already checked at the top of this handler.
                    f.setKeystorePath(My.Settings.KeystorePath)
                    f.setBegleitscheinePath(My.Settings.MainDTAPath)
                    f.setAutoArchivate(My.Settings.MarkAsAbgerechnetAuto)

                    f.Show()

                Else
                    Call UserErr("Auf das DTA Ausgabeverzeichnis konnte nicht zugegriffen werden" & vbNewLine & _
                                   "Bitte überprüfen Sie die Programmeinstellungen!", "Dateifehler")
                End If
            Else
                UserErr("Das DTA Ausgabeverzeichnis wurde nicht angegeben!" & vbNewLine & _
                                "Bitte überprüfen Sie die Programmeinstellungen!", "Dateifehler")
            End If
        Else
            UserErr("Der Pfad auf den Keystore wurde nicht angegebenn oder ist falsch!" & _
                     vbNewLine & "Bitte überprüfen Sie die Programmeinstellungen!", "Konfigurationsfehler")
        End If
    End Sub

    Private Sub ButtonItemSperren_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem6.Click
        ' The lock screen reuses the login dialog but limits it to the current user: the list
        ' holds only that name, it is selected and the list is disabled, and Cancel is turned off
        ' so the dialog cannot be dismissed that way.
        FormLogin.ComboBox1.Items.Clear()
        FormLogin.ComboBox1.Items.Add(currentUser.UserName)
        FormLogin.ComboBox1.SelectedIndex = 0
        FormLogin.ComboBox1.Enabled = False
        FormLogin.Cancel.Enabled = False

        FormLogin.ShowDialog()

        ' The status label is refreshed from currentUser only when the dialog reports that cancel
        ' was not pressed. Cancel is then re-enabled, because FormLogin keeps its control state
        ' for its next use.
        If Not FormLogin.cancelButtonPressed Then StatusLabelUserValue.Text = currentUser.UserName
        FormLogin.Cancel.Enabled = True

    End Sub

    Private Sub ButtonItemAerzte_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAerzte.Click
        ' The master-data handlers here and below share a two-step rights pattern. Without
        ' CanViewStammDat a message appears and nothing opens. With the view right but without
        ' CanChangeStammDat, the form still opens, but its BindingNavigator toolbar is disabled
        ' after opening.
        If Not checkRights.hasRight(checkRights.CanViewStammDat) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If

        openMdiChildForm(FormAerzte)

        If Not checkRights.hasRight(checkRights.CanChangeStammDat) Then
            FormAerzte.AerzteverzeichnisBindingNavigator.Enabled = False
        End If
    End Sub

    Private Sub ButtonItemPatienten_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemPatienten.Click
        ' This is the same view/change rights gate as for the Ärzte form, applied to the patient
        ' form and its navigator.
        If Not checkRights.hasRight(checkRights.CanViewStammDat) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If
        openMdiChildForm(FormPatienten)

        If Not checkRights.hasRight(checkRights.CanChangeStammDat) Then
            FormPatienten.PatientenBindingNavigator.Enabled = False
        End If

    End Sub

    Private Sub ButtonItemVergSaetze_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemVergSaetze.Click
        ' This is the same rights gate, applied to the Vergütungssätze form.
        If Not checkRights.hasRight(checkRights.CanViewStammDat) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If

        openMdiChildForm(FormVerguetungssaetze)

        If Not checkRights.hasRight(checkRights.CanChangeStammDat) Then
            FormVerguetungssaetze.Verguetungssaetze_NeuBindingNavigator.Enabled = False
        End If

    End Sub

    Private Sub ButtonItemDatenAnnahme_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemDatenAnnahme.Click
        ' This is the same rights gate, applied to the Datenannahmestellen form.
        If Not checkRights.hasRight(checkRights.CanViewStammDat) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If

        openMdiChildForm(FormDatenannahmestellen)

        If Not checkRights.hasRight(checkRights.CanChangeStammDat) Then
            FormDatenannahmestellen.DatenannahmestellenBindingNavigator.Enabled = False
        End If

    End Sub

    Private Sub ButtonItemKK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemKK.Click
        ' This is the same rights gate, applied to the Krankenkassen form.
        If Not checkRights.hasRight(checkRights.CanViewStammDat) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If

        openMdiChildForm(FormKrankenkassen)
        If Not checkRights.hasRight(checkRights.CanChangeStammDat) Then
            FormKrankenkassen.KrankenkassenBindingNavigator.Enabled = False
        End If

    End Sub

    Private Sub ButtonItemForm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemForm.Click
        ' This is the same rights gate, applied to the Formulare form.
        If Not checkRights.hasRight(checkRights.CanViewStammDat) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If

        openMdiChildForm(FormFormulare)
        If Not checkRights.hasRight(checkRights.CanChangeStammDat) Then
            FormFormulare.FormulareBindingNavigator.Enabled = False
        End If
    End Sub

    Private Sub ButtonItem3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem3.Click
        ' The settings dialog has only one right and no read-only mode, so without
        ' CanChangeAppSettings it does not open at all.
        If Not checkRights.hasRight(checkRights.CanChangeAppSettings) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If
        FormMainSettings.ShowDialog()


    End Sub

    Private Sub ButtonItem20_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemKalender.Click
        ' This uses the same restore-if-visible pattern as the ICD-10 window: a visible calendar
        ' is maximized and put back in the taskbar rather than shown again.
        If FormKalender.Visible Then
            FormKalender.WindowState = FormWindowState.Maximized
            FormKalender.ShowInTaskbar = True
            Exit Sub
        End If
        FormKalender.Show()
    End Sub

    Private Sub ButtonItem4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem4.Click
        ' User management has its own pair of rights: CanViewUser to open the form and
        ' CanChangeUser to keep its navigator enabled.
        If Not checkRights.hasRight(checkRights.CanViewUser) Then
            Call checkRights.ShowNoAccesMessage()
            Exit Sub
        End If

        openMdiChildForm(FormUser)

        If Not checkRights.hasRight(checkRights.CanChangeUser) Then
            FormUser.BenutzerBindingNavigator.Enabled = False
        End If
    End Sub

    Private Sub ButtonItemPraxisdaten_Click(sender As System.Object, e As System.EventArgs)
        openMdiChildForm(FormPraxisdaten)
    End Sub

    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs)
    End Sub


    Private Sub ButtonItem23_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAbout.Click
        AboutBox.ShowDialog()

    End Sub


    Private Sub ButtonItemAbrechnungszentrum_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAbrechnungszentrum.Click
        FormRezeptListe.ShowDialog()
    End Sub


    Private Sub ButtonItemPatientenkartei_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemPatientenkartei.Click
        openMdiChildForm(FormPKartei)

    End Sub

    Private Sub ButtonItemHandbuch_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHandbuch.Click
        FormHilfe.Show()
    End Sub

    Private Sub ButtonItemEGK_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemEGK.Click
        ' All three dialogs are created before the card is read, but only the one that matches the
        ' card type is shown. All three are disposed at the end, whatever branch ran.
        Dim egk As New egkDialog.FormEGK
        Dim egkData As New egkDialog.FormEgkDaten
        Dim kvkData As New egkDialog.FormKVKDaten

        ' logEvent is wired to main.logMain before ShowDialog, so events the reader raises while
        ' the dialog is open reach the main log.
        AddHandler egk.logEvent, AddressOf main.logMain

        egk.ShowDialog()
        ' getEGK is read after the reader dialog closes. With cardType "KVK", only the kvkData
        ' text is appended to the viewer. With "eGK", the whole result goes to loadData. Any other
        ' cardType shows the damaged-card message.
        Dim cardData = egk.getEGK

        If cardData.cardType = "KVK" Then
            kvkData.RichTextBox2.AppendText(cardData.kvkData)
            kvkData.ShowDialog()
        ElseIf cardData.cardType = "eGK" Then
            egkData.loadData(cardData)
            egkData.ShowDialog()
        Else
            UserMessage("Die Karte ist beschädigt, oder es handelt sich nicht um eine Krankenversichertenkarte", "Kartenfehler")
        End If
        ' Forms shown with ShowDialog are not disposed when they close, so these three created
        ' with New are released here explicitly.
        egk.Dispose()
        egkData.Dispose()
        kvkData.Dispose()


    End Sub

    Private Sub ButtonItemOffenePosten_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemOffenePosten.Click
        openMdiChildForm(FormOffenePosten)
    End Sub


    Private Sub ButtonItemLizenzen_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemLizenzen.Click
        FormLizenzen.ShowDialog()
    End Sub


    Private Sub ButtonItemEdit_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemEdit.Click
        Call berichtStart.editStart()

    End Sub

    Private Sub ButtonItem5_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem5.Click
        Call LogOff()
    End Sub

    Private Sub ButtonItemHMKTabelle_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMKTabelle.Click
        HMKTabelle.Show()
    End Sub

    Private Sub ButtonItemHMKListe_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMKListe.Click
        HMKTabelle.Show()
    End Sub
    Private Sub ButtonItemHMKHeilm_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemHMKHeilm.Click
        HMKHeilmittel.Show()
    End Sub

    Private Sub ToolStripButtonHome_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonHome.Click
        ' BaseDirectory ends with a directory separator, so the relative help path can be appended
        ' directly.
        HelpBrowser.Navigate(System.AppDomain.CurrentDomain.BaseDirectory() & "Hilfe\hilfe.html")
    End Sub

    Private Sub AlleMeldungenLöschenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AlleMeldungenLöschenToolStripMenuItem.Click
        errorProvider.ClearErrors()

    End Sub

    Private Sub VerordngAnzeigenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VerordngAnzeigenToolStripMenuItem.Click
        ' The selected node's Tag is converted with CInt and passed to showVerordnung.
        ' CInt(Nothing) gives 0, so a node without a Tag, or with a Tag below 1, takes the same
        ' "nothing selected" message as having no node selected.
        Dim nd = AdvTreeErrorProvider.SelectedNode
        If nd IsNot Nothing Then
            Dim tg As Integer = CInt(nd.Tag)
            If tg >= 1 Then
                FormScannCode.showVerordnung(tg)
            Else
                UserMessage("Es ist keine Verordnung ausgewählt!", "Hinweis")
            End If
        Else
            UserMessage("Es ist keine Verordnung ausgewählt!", "Hinweis")
        End If
    End Sub
    Private Sub AdvTreeSuche_NodeClick_1(sender As System.Object, e As DevComponents.AdvTree.TreeNodeMouseEventArgs) Handles AdvTreeSuche.NodeClick
    End Sub

    Private Sub ToolStripTextBoxSucheRezepte_TextChanged(sender As System.Object, e As System.EventArgs) Handles ToolStripTextBoxSucheRezepte.TextChanged
    End Sub

    Private Sub ToolStripButtonAlleRezepteAnzeigen_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonAlleRezepteAnzeigen.Click
        ' Clearing the search box is the whole action; it also raises TextChanged on the box.
        ToolStripTextBoxSucheRezepte.Clear()
    End Sub

    Private Sub InitDocPanels()
        Try
            ' Debug_Ignore_Bar_Layout skips both the layout load and the first-run handling. On
            ' the first run no layout is loaded; firstRun is cleared and saved at once, so every
            ' later start loads layout.dbm from APPDATA_PATH.
            If Not My.Settings.Debug_Ignore_Bar_Layout Then
                If Not My.Settings.firstRun Then
                    ' Any exception while loading the layout is caught and ignored, so the window
                    ' keeps the layout from the designer and startup goes on.
                    DotNetBarManager1.LoadLayout(APPDATA_PATH & "\layout.dbm")
                Else
                    My.Settings.firstRun = False
                    My.Settings.Save()
                End If
            End If

        Catch ex As Exception

        End Try



        ' These checks run after LoadLayout, so the buttons match the restored layout. A bar
        ' counts as shown when it is Visible or AutoHide; for example, an auto-hidden Berichte bar
        ' still leaves its button checked.
        If BarPBerichte.Visible Or BarPBerichte.AutoHide Then
            ButtonItemPBericht.Checked = True
        Else
            ButtonItemPBericht.Checked = False
        End If

        If BarBibliothek.Visible Or BarBibliothek.AutoHide Then
            ButtonItemBibliothek.Checked = True
        Else
            ButtonItemBibliothek.Checked = False
        End If

        If BarHilfe.Visible Or BarHilfe.AutoHide Then
            ButtonItemAnsichtHilfe.Checked = True
        Else
            ButtonItemAnsichtHilfe.Checked = False
        End If

        If BarRezeptSuche.Visible Or BarRezeptSuche.AutoHide Then
            ButtonItemAnsichtRezept.Checked = True
        Else
            ButtonItemAnsichtRezept.Checked = False
        End If

        If BarAusgabe.Visible Or BarAusgabe.AutoHide Then
            ButtonItemAnsichtAusgabe.Checked = True
        Else
            ButtonItemAnsichtAusgabe.Checked = False
        End If

        If BarTxtWindow.Visible Or BarTxtWindow.AutoHide Then
            ButtonItemAnsichtMeldungen.Checked = True
        Else
            ButtonItemAnsichtMeldungen.Checked = False
        End If

    End Sub


    Private Sub ButtonItemAnsichtKalender_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The button's Checked state decides the direction, and it is flipped together with the bar.
    ''' Closing sets Visible to False and also calls Hide, while opening only sets Visible to True.
    ''' </summary>
    Private Sub ButtonItemPBericht_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemPBericht.Click
        If ButtonItemPBericht.Checked Then
            ButtonItemPBericht.Checked = False
            BarPBerichte.Visible = False
            BarPBerichte.Hide()
        Else
            ButtonItemPBericht.Checked = True
            BarPBerichte.Visible = True
        End If
    End Sub

    Private Sub ButtonItemBibliothek_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemBibliothek.Click
        ' This is the same toggle as for the Berichte bar, applied to the Bibliothek bar.
        If ButtonItemBibliothek.Checked Then
            ButtonItemBibliothek.Checked = False
            BarBibliothek.Visible = False
            BarBibliothek.Hide()
        Else
            ButtonItemBibliothek.Checked = True
            BarBibliothek.Visible = True
        End If
    End Sub

    Private Sub ButtonItemAnsichtHilfe_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAnsichtHilfe.Click
        ' This is the same toggle, applied to the help bar.
        If ButtonItemAnsichtHilfe.Checked Then
            ButtonItemAnsichtHilfe.Checked = False
            BarHilfe.Visible = False
            BarHilfe.Hide()
        Else
            ButtonItemAnsichtHilfe.Checked = True
            BarHilfe.Visible = True
        End If
    End Sub

    Private Sub ButtonItemAnsichtRezept_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAnsichtRezept.Click
        ' This is the same toggle, applied to the prescription search bar.
        If ButtonItemAnsichtRezept.Checked Then
            ButtonItemAnsichtRezept.Checked = False
            BarRezeptSuche.Visible = False
            BarRezeptSuche.Hide()
        Else
            ButtonItemAnsichtRezept.Checked = True
            BarRezeptSuche.Visible = True
        End If


    End Sub

    Private Sub ButtonItemAnsichtAusgabe_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAnsichtAusgabe.Click
        ' This is the same toggle, applied to the output bar.
        If ButtonItemAnsichtAusgabe.Checked Then
            ButtonItemAnsichtAusgabe.Checked = False
            BarAusgabe.Visible = False
            BarAusgabe.Hide()
        Else
            ButtonItemAnsichtAusgabe.Checked = True
            BarAusgabe.Visible = True
        End If
    End Sub

    Private Sub ButtonItemMeldungsfenster_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemAnsichtMeldungen.Click
        ' This is the same toggle, applied to the message text bar.
        If ButtonItemAnsichtMeldungen.Checked Then
            ButtonItemAnsichtMeldungen.Checked = False
            BarTxtWindow.Visible = False
            BarTxtWindow.Hide()
        Else
            ButtonItemAnsichtMeldungen.Checked = True
            BarTxtWindow.Visible = True
        End If
    End Sub

    Private Sub ButtonItemTerminliste_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemTerminliste.Click
        FormTerminliste.Show()
    End Sub

    Private Sub ButtonItemDebugFenster_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItemDebugFenster.Click
        FormDebug.Show()
    End Sub

    Private Sub AlleMeldungenLöschenToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles AlleMeldungenLöschenToolStripMenuItem1.Click
        ' This clears only the text of the message window; the error tree is cleared separately
        ' through errorProvider.
        RichTextBoxTxt.Clear()
    End Sub


    Private Sub RibbonStateCommand_Executed(ByVal sender As Object, ByVal e As EventArgs) Handles RibbonStateCommand.Executed
        ' Expanded takes the current Checked value, and only then is Checked inverted. For
        ' example, Checked True expands the ribbon and leaves Checked False, so the next run
        ' collapses it and sets Checked back to True.
        RibbonControl1.Expanded = RibbonStateCommand.Checked
        RibbonStateCommand.Checked = Not RibbonStateCommand.Checked
    End Sub

    ''' <summary>
    ''' Title-cases text while keeping one mnemonic ampersand. It records the position of the first
    ''' "&amp;", removes every "&amp;", lowercases and title-cases the rest, then puts one "&amp;"
    ''' back at the recorded index. For example, "ST&amp;ART" has its "&amp;" at 2, becomes "START",
    ''' then "Start", then "St&amp;art".
    ''' </summary>
    Private Function ToTitleCase(ByVal text As String) As String
        If text.Contains("&") Then
            Dim index As Integer = text.IndexOf("&"c)
            text = text.Replace("&", "")
            text = CultureInfo.CurrentCulture.TextInfo.ToTitleCase(text.ToLower())
            ' An index of 0 means the ampersand led the text, so it is placed in front. For
            ' example, "&DATEI" becomes "&Datei".
            If index > 0 Then
                text = text.Substring(0, index) & "&" & text.Substring(index)
            Else
                text = "&" & text
            End If
            Return text
        End If
        Return CultureInfo.CurrentCulture.TextInfo.ToTitleCase(text.ToLower())
    End Function
    Private Sub StyleChangedCommand_Executed(ByVal sender As Object, ByVal e As EventArgs) Handles StyleChangedCommand.Executed
        ' CommandParameter is either a String that names an eStyle member, parsed with Enum.Parse,
        ' or a Color used for tinting; other types fall through both branches and nothing changes.
        Dim command As DevComponents.DotNetBar.ICommandSource = TryCast(sender, DevComponents.DotNetBar.ICommandSource)
        If TypeOf command.CommandParameter Is String Then
            Dim style As eStyle = CType([Enum].Parse(GetType(eStyle), command.CommandParameter.[ToString]()), eStyle)

            ' Entering a Metro style uppercases every ribbon tab and sets a fixed Segoe UI 9.25 pt
            ' strip font. It uses the DarkBlue colour generator only for plain Metro and sets the
            ' smaller switch button sizes (12/42/19). StyleManager.Style is assigned last.
            If StyleManager.IsMetro(style) Then
                ' Make top level tabs appear as uppercase since it's the right way for this style
                For Each item As BaseItem In RibbonControl1.Items
                    Dim tab As RibbonTabItem = TryCast(item, RibbonTabItem)
                    If tab IsNot Nothing Then
                        tab.Text = tab.Text.ToUpper()
                    End If
                Next
                RibbonControl1.RibbonStripFont = New System.Drawing.Font("Segoe UI", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                ' We can either define our own color generation parameters or use one of the pre-defined ones
                If style = eStyle.Metro Then
                    StyleManager.MetroColorGeneratorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.DarkBlue
                End If
                SwitchButtonItemMenu.SwitchWidth = 12
                SwitchButtonItemMenu.ButtonWidth = 42
                SwitchButtonItemMenu.ButtonHeight = 19
                StyleManager.Style = style
            Else
                ' The undo steps run only when the current style is Metro, so moving between two
                ' non-Metro styles keeps the text and sizes. The strip font is reset to Nothing,
                ' the file button and tabs are title-cased back, and the switch button sizes
                ' return to 28/62/20.
                If StyleManager.IsMetro(StyleManager.Style) Then
                    RibbonControl1.RibbonStripFont = Nothing
                    buttonFile.Text = ToTitleCase(buttonFile.Text)
                    For Each item As BaseItem In RibbonControl1.Items
                        Dim tab As Global.DevComponents.DotNetBar.RibbonTabItem = TryCast(item, Global.DevComponents.DotNetBar.RibbonTabItem)
                        If tab IsNot Nothing Then
                            tab.Text = ToTitleCase(tab.Text)
                        End If
                    Next
                    SwitchButtonItemMenu.SwitchWidth = 28
                    SwitchButtonItemMenu.ButtonWidth = 62
                    SwitchButtonItemMenu.ButtonHeight = 20

                End If
                StyleManager.ChangeStyle(style, Color.Empty)
            End If
        ElseIf TypeOf command.CommandParameter Is Color Then
            ' A chosen colour is applied according to the current style. Under Metro, new
            ' generator parameters are built from Color.White and the chosen colour; otherwise the
            ' colour becomes StyleManager.ColorTint.
            If StyleManager.IsMetro(StyleManager.Style) Then
                StyleManager.MetroColorGeneratorParameters = New DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters(Color.White, CType(command.CommandParameter, Color))
            Else
                StyleManager.ColorTint = CType(command.CommandParameter, Color)
            End If
        End If
    End Sub


End Class
