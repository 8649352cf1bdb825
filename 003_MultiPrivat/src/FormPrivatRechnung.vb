' Runs a private-billing workflow in four steps: load the unbilled prescriptions for the chosen
' sender into the grid, write one EDI file per receiver, build RTF invoices from a template and
' record them in the database, then print. The invoice array multiPrivat.rechng is shared by every
' step. DTAXMLFiles carries the folders written in the DTA step into the invoice step. SetNextStep
' enables one toolbar button at a time, which keeps the steps in order. The path fields must be
' set through their setters before the steps that read them run.
Imports System.IO
Imports Einzel302
Imports Einzel302.EDI
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization
Imports TX_Text_Control_Words_Express
Imports TX_Text_Control_Words_Express.FormMain
Imports sql.user
Imports tools
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.SuperGrid
Public Class FormPrivatRechnung
    ''' <summary>
    ''' Output folder for the EDI files. SetDTAPath appends the backslash, so callers pass the
    ''' folder without a trailing separator.
    ''' </summary>
    Dim DTA_Path As String = " "
    ''' <summary>
    ''' Folder that holds gpgsm.exe, which Execute starts. It must be set through setGPGPath before
    ''' Execute runs.
    ''' </summary>
    Dim GPGPath As String = ""
    ''' <summary>
    ''' Folder that must contain Privatrechnung.rtf. A backslash is added when the file name is
    ''' built, so the value carries no trailing separator.
    ''' </summary>
    Dim templatePath As String = ""
    Dim BegleitscheinePath As String = ""
    ''' <summary>
    ''' When True, the invoice step marks every loaded prescription as billed, but only after all
    ''' database writes have succeeded.
    ''' </summary>
    Dim AutoArchivate As Boolean = False

    ''' <summary>
    ''' Index j holds the path returned by createEDIFile for receiver j. The invoice step appends
    ''' "ArbrechnungsfallGesamt.xml" to each entry directly, so each entry must end with a
    ''' separator.
    ''' </summary>
    Dim DTAXMLFiles() As String = {}

    ''' <summary>
    ''' Workflow steps in the order they run. SetNextStep switches the toolbar to match.
    ''' </summary>
    Enum eNextStep As Integer
        CreateList
        SaveDTA
        Urbelege
        Print
    End Enum
    Dim NextStep As eNextStep

    Public Sub setGPGPath(p As String)
        GPGPath = p
    End Sub
    Public Sub setTemplatePath(p As String)
        templatePath = p
    End Sub
    Public Sub setBegleitscheinePath(p As String)
        BegleitscheinePath = p
    End Sub
    ''' <summary>
    ''' Enables only the button for step n and disables the other three. It also fills the wizard
    ''' indicator of the step just finished, for example SaveDTA sets StepItem1 to 100. CreateList
    ''' sets no StepItem value.
    ''' </summary>
    Sub SetNextStep(n As eNextStep)
        Select Case n
            Case eNextStep.CreateList
                ToolStripButtonCreateList.Enabled = True
                ToolStripButtonDTA.Enabled = False
                ToolStripButtonUrbelege.Enabled = False
                ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.SaveDTA
                StepItem1.Value = 100
                ToolStripButtonCreateList.Enabled = False
                ToolStripButtonDTA.Enabled = True
                ToolStripButtonUrbelege.Enabled = False
                ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.Urbelege
                StepItem2.Value = 100
                ToolStripButtonCreateList.Enabled = False
                ToolStripButtonDTA.Enabled = False
                ToolStripButtonUrbelege.Enabled = True
                ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.Print
                StepItem3.Value = 100
                ToolStripButtonCreateList.Enabled = False
                ToolStripButtonDTA.Enabled = False
                ToolStripButtonUrbelege.Enabled = False
                ToolStripDropDownButtonPrint.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Shows a modal stop-icon box, with s1 as the text and s2 as the caption.
    ''' </summary>
    Private Sub UserErr(s1 As String, s2 As String)
        DevComponents.DotNetBar.MessageBoxEx.Show(s1,
                                                  s2,
                                                  MessageBoxButtons.OK,
                                                  MessageBoxIcon.Stop)
    End Sub
    ''' <summary>
    ''' Runs gpgsm.exe from GPGPath with the given arguments and returns everything it printed:
    ''' standard output first, then standard error.
    ''' </summary>
    Private Function Execute(ByVal args As String) As String
        Dim p As New System.Diagnostics.Process() 'Set up a new process

        p.StartInfo.FileName = GPGPath & "\gpgsm.exe" 'Specify the exe to use [A console application]

        p.StartInfo.Arguments = args

        p.StartInfo.UseShellExecute = False ' Do not use a shell (the exe is a console application and does not need one)
        p.StartInfo.RedirectStandardOutput = True 'Redirect the output so it can be read

        p.StartInfo.RedirectStandardError = True ' Also do that with errors

        p.StartInfo.CreateNoWindow = True ' Do not show a window (not needed)

        p.Start() ' Start the process with the info we specified.

        ' Standard error is drained asynchronously while standard output is read synchronously. If
        ' both were read one after the other, the child could block on a full error pipe while
        ' this thread waits for standard output to end.
        Dim errTask As System.Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
        ' errTask.Result blocks until the process has closed its error stream, so both texts are
        ' complete before they are joined.
        Dim retval As String = p.StandardOutput.ReadToEnd() + errTask.Result ' Get the output and the error messages

        p.WaitForExit() ' Wait for the process to be done.

        p.Close() ' Close the process (free memory)

        Return retval 'Return the output and the error messages

    End Function

    Sub SetDTAPath(Path As String)
        ' The module gets the same folder, so EDI code in multiPrivat and this form write to one
        ' place.
        DTA_Path = Path & "\"
        multiPrivat.DTA_Path = DTA_Path
    End Sub
    Sub setAutoArchivate(a As Boolean)
        AutoArchivate = a
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The module must receive the form reference before LoadAbsenderDropDown or the grid code
        ' calls into multiPrivat.
        multiPrivat.InitModul(Me)
        LoadAbsenderDropDown()


        ReInitPanel()

        Dim d As Integer = Now.Month
        ' Selects item Now.Month - 1, so in March Items(2) is chosen. The combo must hold the
        ' twelve months in calendar order.
        ComboBoxExAbrechnungsmonat.SelectedItem = ComboBoxExAbrechnungsmonat.Items(d - 1)

        ' Presets the third entry of the test indicator list.
        ComboBoxExTestindikator.SelectedItem = ComboBoxExTestindikator.Items(2)
        SetNextStep(eNextStep.CreateList)
    End Sub

    Private Sub FormMain_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Persists the application settings, such as LastMandant read in LoadAbsenderDropDown,
        ' when the form closes.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Copies fixed positions of the user record into the form: index 4 to the sender IK, 12 to the
    ''' tax number, and 23 to the VAT choice. "J" picks the second VAT item and any other value
    ''' picks the first. The returned array needs at least 24 elements.
    ''' </summary>
    Private Sub loadUserData(userName As String)
        Dim a() As String = sql.user.LoadDataForUser(userName)
        Me.TextBoxXAbsenderIK.Text = a(4)
        Me.TextBoxXSteuernummer.Text = a(12)
        If a(23) = "J" Then
            ComboBoxExUmsatzsteuer.SelectedItem = ComboBoxExUmsatzsteuer.Items(1)
        Else
            ComboBoxExUmsatzsteuer.SelectedItem = ComboBoxExUmsatzsteuer.Items(0)
        End If
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Selecting a sender reloads that sender's IK, tax number and VAT setting.
        Dim s As String = ComboBox1.SelectedItem
        loadUserData(s)

    End Sub
    ''' <summary>
    ''' Switches the custom two-line detail area of the grid rows on or off. Both source columns
    ''' stay hidden in either state, because their text is drawn only in the detail area. Checking
    ''' attaches the height and paint handlers and unchecking detaches them. InvalidateLayout makes
    ''' the grid ask for row heights again, so the change shows at once.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        Dim panel As GridPanel = Me.SuperGridControl1.PrimaryGrid
        panel.Columns("GridColumnDetails").Visible = False
        panel.Columns("GridColumnArzt").Visible = False
        If CheckBox1.Checked = True Then
            AddHandler SuperGridControl1.GetDetailRowHeight, AddressOf SuperGridControl1RowGetDetailHeight
            AddHandler SuperGridControl1.PostRenderRow, AddressOf SuperGridControl1PostRenderRow

        Else
            RemoveHandler SuperGridControl1.GetDetailRowHeight, AddressOf SuperGridControl1RowGetDetailHeight
            RemoveHandler SuperGridControl1.PostRenderRow, AddressOf SuperGridControl1PostRenderRow
        End If
        panel.InvalidateLayout()
        Me.SuperGridControl1.Focus()

    End Sub

    ''' <summary>
    ''' Fills the sender combo with all users. Both template combos get the same form names from the
    ''' Formulare table through the "Minezo" connection. Finally the last used sender's data is
    ''' shown.
    ''' </summary>
    Private Sub LoadAbsenderDropDown()

        Dim Absender() As String = sql.user.LoadAllUsers()
        ComboBox1.Items.AddRange(Absender)

        Dim sqlText As String = "SELECT [Name] FROM [ALGE].[dbo].[Formulare]"
        Dim formulare() As String = sql.SQL.runSelectSql("Minezo", sqlText)
        ComboBoxVorlageBegleitschein.Items.AddRange(formulare)
        ComboBoxVorlageUrbeleg.Items.AddRange(formulare)

        loadUserData(My.Settings.LastMandant)
    End Sub

    ''' <summary>
    ''' One-shot tick that hides the progress bar after the DTA step. Disabling the timer stops
    ''' further ticks until the next DTA run enables it again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ToolStripProgressBar1.Visible = False
        Timer1.Enabled = False
    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCreateList.Click
        ' An empty required field (see the custom validator) stops the step before anything is
        ' loaded.
        If Not SuperValidator1.Validate() Then
            Exit Sub
        End If

        ToolStripStatusLabel1.Text = " "
        ' Returns the number of unbilled prescriptions for the sender name. Zero ends the step
        ' with a status message, and the workflow stays at CreateList.
        Dim n As Integer = multiPrivat.LoadRezepteFrei(ComboBox1.Text)

        If n = 0 Then

            Me.ToolStripStatusLabel1.Text = "keine Verordnungen gefunden"
            Me.ToolStripStatusLabel1.Visible = True
            Exit Sub
        End If
        multiPrivat.ShowRezepte()

        If multiPrivat.rechng.Length > 0 Then
            ToolStripButtonDTA.Enabled = True
            StepItem1.Value = 100
        End If
        ' Enables the DTA button and sets StepItem1 in every case that gets this far.
        SetNextStep(eNextStep.SaveDTA)
    End Sub

    ''' <summary>
    ''' Writes one EDI file per receiver and records each result path in DTAXMLFiles. The grid is
    ''' refreshed after every file and the progress bar advances. Afterwards the whole invoice array
    ''' is saved as Abrechnungsfall.xml, and the workflow moves on to Urbelege.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDTA.Click

        Dim DTA_ERR As String = ""

        Dim receivers() As String = multiPrivat.createReceiverList
        ' Passed to every createEDIFile call and afterwards used as the target folder of
        ' Abrechnungsfall.xml, so the value it holds after the loop decides where that summary is
        ' written.
        Dim abrechnungsverzeichnis As String = ""

        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Enabled = True

        ' The Integer assignment rounds the percentage per receiver. With 3 receivers, 33.33
        ' becomes 33 and the bar ends at 99. With 8 receivers, 12.5 rounds to even 12.
        Dim r As Integer = 100.0 / receivers.Length
        For j As Integer = 0 To receivers.Length - 1

            ' The index list for this receiver is stored in the module before the call, so
            ' createEDIFile and later module code see the same selection.
            multiPrivat.indexes = multiPrivat.getRgIndexForReceiver(receivers(j))
            Dim fn$ = EDI.createEDIFile(multiPrivat.rechng, multiPrivat.indexes, DTA_Path, abrechnungsverzeichnis, DTA_ERR)

            ' Grows the array to j + 1 elements so each receiver's file path sits at its own
            ' index.
            ReDim Preserve DTAXMLFiles(j)
            DTAXMLFiles(j) = fn


            ' Clearing and refilling the grid after each file shows the invoice state as
            ' createEDIFile left it. ReInitPanel restores the editor type of column 8 on the
            ' rebuilt grid.
            CType(Me.SuperGridControl1.PrimaryGrid, GridPanel).Rows.Clear()

            multiPrivat.ShowRezepte()

            ReInitPanel()
            ' Math.Min keeps the value within the bar's Maximum whatever the rounded step adds up
            ' to.
            ToolStripProgressBar1.Value = Math.Min(ToolStripProgressBar1.Value + r, ToolStripProgressBar1.Maximum)
        Next


        EDI.serialize(abrechnungsverzeichnis, "Abrechnungsfall.xml", multiPrivat.rechng)

        ToolStripDropDownButtonPrint.Enabled = True
        ' The timer hides the progress bar on its next tick.
        Timer1.Enabled = True
        SetNextStep(eNextStep.Urbelege)
    End Sub
    ''' <summary>
    ''' Reads an XML-serialized PrivRechng array from path &amp; filename, so path must end with a
    ''' separator. The pre-sized array only supplies its type to the XmlSerializer; Deserialize
    ''' returns a new array that replaces it. Example: three "&lt;PrivRechng&gt;" tags split the
    ''' text into four parts, UBound gives 3, and rechng gets four slots before being replaced.
    ''' </summary>
    Public Function deserialize(path As String, filename As String) As EDI.PrivRechng()
        Dim rechng() As EDI.PrivRechng
        Dim n As Integer = UBound(Split(File.ReadAllText(path & filename), "<PrivRechng>"))
        ReDim rechng(n)

        Dim DeSerializer As XmlSerializer
        DeSerializer = New XmlSerializer(rechng.GetType())
        Dim fs As New FileStream(path & filename, FileMode.Open)
        rechng = DeSerializer.Deserialize(fs)
        fs.Close()
        Return rechng

    End Function
    ''' <summary>
    ''' Builds one column of the invoice table as strings, selected by value. Every column follows
    ''' the same loop, so equal indexes across the columns form one table row. For each invoice it
    ''' writes its service lines, then a prescription row, and after the last invoice a totals row.
    ''' Example: two invoices with 2 and 1 services give services at 0–1, a prescription row at 2, a
    ''' service at 3, a prescription row at 4 and totals at 5.
    ''' </summary>
    Public Function getValueArrayLeistung(ByVal rechng() As EDI.PrivRechng, value As String) As String()
        Dim vals() As String = {}
        Dim ix As Integer = 0
        For i As Integer = 0 To rechng.Length - 1
            For j As Integer = 0 To rechng(i).leistung.Length - 1
                ReDim Preserve vals(ix)
                Select Case value
                    Case "Patient"
                        vals(ix) = rechng(i).leistung(j).NamePatient
                    Case "Position"
                        vals(ix) = rechng(i).leistung(j).Leistung
                    Case "Anzahl"
                        ' For a flat-rate house visit the quantity column shows the total
                        ' kilometres instead of the count.
                        If rechng(i).leistung(j).isHausbesuchPauschal Then
                            vals(ix) = rechng(i).leistung(j).kmGesamt
                        Else
                            vals(ix) = rechng(i).leistung(j).Anzahl
                        End If
                    Case "EPreis"
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(i).leistung(j).EPreis)
                    Case "GPreis"
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(i).leistung(j).GPreis)
                    Case "Zuzahlung"
                        Dim sum As Double = 0
                        ' Sums every co-payment entry of the service. An empty array yields 0,
                        ' which is still formatted.
                        For z As Integer = 0 To rechng(i).leistung(j).Zuzahlung.Length - 1
                            sum = sum + rechng(i).leistung(j).Zuzahlung(z)
                        Next
                        vals(ix) = tools.tools.ReformatDoubleDE(sum)
                    Case "Netto"
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(i).leistung(j).Netto)

                End Select
                ix = ix + 1
            Next
            ReDim Preserve vals(ix)
            Select Case value
                Case "Patient"
                    ' HMVType "4" labels the row as a cash sale, and its fee cells stay empty
                    ' because no prescription fee applies.
                    If rechng(i).verordnung.HMVType = "4" Then
                        vals(ix) = "Barverkauf Nr.:" & rechng(i).Rezept_Nr.ToString
                    Else
                        vals(ix) = "Rezept Nr.:" & rechng(i).Rezept_Nr.ToString
                    End If
                Case "Position"
                    vals(ix) = ""
                Case "Anzahl"
                    vals(ix) = ""
                Case "EPreis"
                    vals(ix) = ""
                Case "GPreis"
                    vals(ix) = ""
                Case "Zuzahlung"
                    If rechng(i).verordnung.HMVType = "4" Then
                        vals(ix) = ""
                    Else
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(i).verordnung.Rezeptgebuehr)
                    End If

                Case "Netto"
                    If rechng(i).verordnung.HMVType = "4" Then
                        vals(ix) = ""
                    Else
                        ' The prescription fee appears positive in the co-payment column and
                        ' negated in the net column, so it is deducted in the net sum.
                        vals(ix) = tools.tools.ReformatDoubleDE(-1 * rechng(i).verordnung.Rezeptgebuehr)
                    End If

            End Select
            ix = ix + 1

            ' The totals row is added once, after the last invoice, with amounts read from the
            ' first element's overall totals.
            If i = rechng.Length - 1 Then

                ReDim Preserve vals(ix)
                Select Case value
                    Case "Patient"
                        vals(ix) = ""
                    Case "Position"
                        vals(ix) = ""
                    Case "Anzahl"
                        vals(ix) = ""
                    Case "EPreis"
                        vals(ix) = ""
                    Case "GPreis"
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(0).gesNetto)
                    Case "Zuzahlung"
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(0).gesZuzahlg)
                    Case "Netto"
                        vals(ix) = tools.tools.ReformatDoubleDE(rechng(0).gesRechnung)

                End Select
                ix = ix + 2
            End If
        Next
        Return vals
    End Function

    ''' <summary>
    ''' For every folder from the DTA step, loads its ArbrechnungsfallGesamt.xml, fills the RTF
    ''' template and saves one invoice file, then writes one database row per prescription. Header
    ''' data and the invoice number come from the first element of each file. When every save
    ''' succeeds, AutoArchivate may mark the prescriptions as billed and the workflow moves to
    ''' Print.
    ''' </summary>
    Private Sub ToolStripButtonUrbelege_Click(sender As Object, e As EventArgs) Handles ToolStripButtonUrbelege.Click
        Dim i As Integer = 0
        For i = 0 To DTAXMLFiles.Length - 1
            Dim rechng() As EDI.PrivRechng = deserialize(DTAXMLFiles(i), "ArbrechnungsfallGesamt.xml")

            Dim frm As New TX_Text_Control_Words_Express.FormMain
            frm.Show()
            frm.SetFileToLoad(templatePath & "\Privatrechnung.rtf")
            ' The same pattern (Path & "Rechnung_" & number & ".rtf") is rebuilt by the print
            ' handler, so both must stay in step.
            Dim filename As String = rechng(0).Path & "Rechnung_" & rechng(0).Rechng_Nr.ToString & ".rtf"
            frm.SetFileToStore(filename)
            ' Placeholder table with 24 entries, where each property is paired by index with the
            ' value set below. The "*L:" entries take string arrays from getValueArrayLeistung;
            ' all seven come from the same layout, so their rows line up in the template's list.
            Dim r(23) As sReplacementTable
            r(0).__property = "Rechnungsteller:Vorname"
            r(1).__property = "Rechnungsteller:Name"
            r(2).__property = "Rechnungsteller:Strasse"
            r(3).__property = "Rechnungsteller:PLZ"
            r(4).__property = "Rechnungsteller:Ort"


            r(5).__property = "Empfaenger:Vorname"
            r(6).__property = "Empfaenger:Name"
            r(7).__property = "Empfaenger:Strasse"
            r(8).__property = "Empfaenger:PLZ"
            r(9).__property = "Empfaenger:Ort"

            r(10).__property = "Rechnung:Datum"
            r(11).__property = "Rechnung:Nummer"


            r(12).__property = "*L:Position"
            r(13).__property = "*L:Patient"
            r(14).__property = "*L:Anzahl"
            r(15).__property = "*L:EPreis"
            r(16).__property = "*L:GPreis"
            r(17).__property = "*L:Zuzahlung"
            r(18).__property = "*L:Netto"

            r(19).__property = "Rechnung:GesamtMehrwertst"
            r(20).__property = "Rechnung:GesamtBrutto"
            r(21).__property = "Rechnung:GesamtNetto"
            r(22).__property = "Rechnungsteller:Steuernummer"
            r(23).__property = "Empfaenger:Anrede"
            r(0).__value = rechng(0).sender.name1
            r(1).__value = rechng(0).sender.name2
            r(2).__value = rechng(0).sender.strasse
            r(3).__value = rechng(0).sender.plz
            r(4).__value = rechng(0).sender.ort
            r(5).__value = rechng(0).empfaenger.Vorname
            r(6).__value = rechng(0).empfaenger.Name
            r(7).__value = rechng(0).empfaenger.Strasse
            r(8).__value = rechng(0).empfaenger.PLZ
            r(9).__value = rechng(0).empfaenger.Ort
            r(10).__value = rechng(0).Rechng_Datum.ToShortDateString
            r(11).__value = rechng(0).Rechng_Nr
            r(12).__value = getValueArrayLeistung(rechng, "Position")
            r(13).__value = getValueArrayLeistung(rechng, "Patient")
            r(14).__value = getValueArrayLeistung(rechng, "Anzahl")
            r(15).__value = getValueArrayLeistung(rechng, "EPreis")
            r(16).__value = getValueArrayLeistung(rechng, "GPreis")
            r(17).__value = getValueArrayLeistung(rechng, "Zuzahlung")
            r(18).__value = getValueArrayLeistung(rechng, "Netto")

            r(19).__value = tools.tools.ReformatDoubleDE(rechng(0).mwst)
            r(20).__value = tools.tools.ReformatDoubleDE(rechng(0).gesBrutto)
            r(21).__value = tools.tools.ReformatDoubleDE(rechng(0).gesRechnung)
            r(22).__value = rechng(0).Steuernummer
            r(23).__value = rechng(0).Anrede

            ' Replacement has to run after SetFileToLoad has loaded the template and before
            ' FileSave writes to the file set by SetFileToStore.
            frm.processReplace(r)

            frm.FileSave()

            frm.Close()
            ' One row per prescription in the file. All rows share the invoice number, sender ID,
            ' totals and file name, and only Rezept_Nr differs. Text values are passed as quoted
            ' SQL literals with single quotes doubled, and amounts use US formatting for the
            ' decimal point.
            For j As Integer = 0 To rechng.Length - 1
                If Not sql.ausfallRechng.SaveRechnungToDatabase({rechng(0).Rechng_Nr,
                                                             rechng(0).sender.userID.ToString,
                                                             "'Privatrechnung'",
                                                             tools.tools.ReformatDoubleUS(rechng(0).gesBrutto),
                                                             tools.tools.ReformatDoubleUS(rechng(0).gesRechnung),
                                                             "'" & filename.Replace("'", "''") & "'",
                                                             rechng(j).Rezept_Nr}) Then
                    UserErr("Fehler beim Speichern der Rechnung", "Datenbankfehler")
                    ' A failed write leaves the handler: later files are not processed, nothing is
                    ' archived and the step does not advance.
                    Exit Sub
                End If
            Next
        Next
        ' Archiving goes over the in-memory invoice array from the list or load step, not over the
        ' deserialized files.
        For i = 0 To multiPrivat.rechng.Length - 1
            If AutoArchivate Then
                multiPrivat.MarkRezeptAsAbgerechnet(multiPrivat.rechng(i).verordnung.Verordnung_IDX)
            End If
        Next
        SetNextStep(eNextStep.Print)
    End Sub
    ''' <summary>
    ''' Returns True only when the user answers Yes.
    ''' </summary>
    Function UserMessageYesNo(s1 As String, s2 As String) As Boolean
        If MessageBoxEx.Show(s1,
                             s2,
                             MessageBoxButtons.YesNo,
                             MessageBoxIcon.Information) = DialogResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Asks the user, invoice by invoice, to insert the prescription form and prints its values
    ''' onto it. Answering No skips that invoice. Only HMVType "18" has a print layout; invoices of
    ''' any other type are passed over without output.
    ''' </summary>
    Private Sub VerordnungenTaxierenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerordnungenTaxierenToolStripMenuItem.Click

        For i As Integer = 0 To multiPrivat.rechng.Length - 1
            If UserMessageYesNo("Bitte legen Sie die Verordnung mit der Nummer:" & vbNewLine &
                                multiPrivat.rechng(i).Rezept_Nr.ToString & vbNewLine & "in den Drucker ein!", "Rezept bedrucken") Then
                Select Case multiPrivat.rechng(i).verordnung.HMVType
                    Case "18"
                        ' Declared As Object, so the print call below is bound at run time.
                        Dim v As Object = New VerordnugVorlagen.hmv18
                        Dim vd As New VerordnugVorlagen.hmv18Data
                        vd.IK = multiPrivat.rechng(i).empfaenger.DateiSender
                        vd.GesamtZuzahlg = multiPrivat.rechng(i).gesZuzahlg
                        vd.GesamtBrutto = multiPrivat.rechng(i).gesBrutto
                        For z As Integer = 0 To multiPrivat.rechng(i).leistung.Length - 1
                            ' Maps service type to form fields: 0 and 1 to the first and third
                            ' item number with factors 1 and 2, 2 and 3 to the two house-visit
                            ' fields, and 4 to the second item number without a factor. A later
                            ' service of the same type overwrites an earlier one.
                            Select Case multiPrivat.rechng(i).leistung(z).Typ
                                Case 0
                                    vd.HeilmittelPosNr_1 = multiPrivat.rechng(i).leistung(z).Leistung
                                    vd.Faktor_1 = multiPrivat.rechng(i).leistung(z).Anzahl
                                Case 1
                                    vd.HeilmittelPosNr_3 = multiPrivat.rechng(i).leistung(z).Leistung
                                    vd.Faktor_2 = multiPrivat.rechng(i).leistung(z).Anzahl
                                Case 2
                                    vd.Hausbesuch_1 = multiPrivat.rechng(i).leistung(z).Leistung
                                    vd.Faktor_HB1 = multiPrivat.rechng(i).leistung(z).Anzahl
                                Case 3
                                    vd.Hausbesuch_2 = multiPrivat.rechng(i).leistung(z).Leistung
                                    vd.Faktor_HB2 = multiPrivat.rechng(i).leistung(z).Anzahl
                                Case 4
                                    vd.HeilmittelPosNr_2 = multiPrivat.rechng(i).leistung(z).Leistung
                            End Select

                        Next

                        vd.Wegegeld = multiPrivat.rechng(i).verordnung.HausbesuchPauschal
                        vd.Faktor_WG = multiPrivat.rechng(i).verordnung.HausbesuchPauschalMenge
                        vd.Wegegeld_Km = multiPrivat.rechng(i).verordnung.HausbesuchPauschalKm
                        vd.RG_Nummer = multiPrivat.rechng(i).Rechng_Nr.ToString
                        vd.Belegnummer = multiPrivat.rechng(i).Belegnummer.ToString
                        v.print(vd)
                End Select

            End If

        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the module data and reapplies the column 8 editor, which is the same
    ''' sequence the DTA loop runs.
    ''' </summary>
    Private Sub reInitGrid()
        CType(Me.SuperGridControl1.PrimaryGrid, GridPanel).Rows.Clear()
        multiPrivat.ShowRezepte()
        ReInitPanel()
    End Sub
    ''' <summary>
    ''' Button editor type assigned to grid column 8 by ReInitPanel. It adds nothing to its base
    ''' class.
    ''' </summary>
    Private Class MyGridButtonXEditControl
        Inherits GridButtonXEditControl
        Public Sub New()
        End Sub


    End Class
    Public Sub ReInitPanel()
        ' Refers to the column by position, so column 8 must stay the button column if the grid's
        ' columns change.
        Me.SuperGridControl1.PrimaryGrid.Columns(8).EditorType = GetType(MyGridButtonXEditControl)

    End Sub
    ''' <summary>
    ''' Sets the height of the detail area under a row. The available width runs from the first
    ''' visible cell's content to the right edge of the next visible column. The height is the
    ''' wrapped doctor text plus 40 pixels, which leaves room for the details line drawn above it.
    ''' Both cells need non-Nothing values, and the row needs two visible cells.
    ''' </summary>
    Private Sub SuperGridControl1RowGetDetailHeight(s As Object, e As GridGetDetailRowHeightEventArgs)
        Dim r As GridRow = e.GridRow
        If r IsNot Nothing Then
            Dim sDetails As String = r.Cells("GridColumnDetails").Value.ToString
            ' Calculate measure to make sure the text will fit into a given width
            Dim bDetail As Rectangle = r.FirstVisibleCell.ContentBounds
            Dim bNextCol As Rectangle = r.GetNextVisibleCell(r.FirstVisibleCell).GridColumn.Bounds
            Dim proposedSize As Size = e.SizeNeeded
            proposedSize.Height = 0 'Calculated from text
            proposedSize.Width = bNextCol.Right - bDetail.X - 0
            Dim textSize As Size = TextRenderer.MeasureText(sDetails, SystemFonts.DialogFont, proposedSize, Tf)
            bDetail.Y += 15
            textSize = TextRenderer.MeasureText(r.Cells("GridColumnArzt").Value.ToString, SystemFonts.DialogFont, proposedSize, Tf)
            e.PostDetailHeight = textSize.Height + 40
            Dim row As Integer = r.GridIndex Mod 4
        End If
    End Sub
    ''' <summary>
    ''' Paints the detail area: icon 0 with the details text, then icon 1 with the doctor text. The
    ''' text area is clipped at x = 800. The first line starts at bottom − detail height − 2 and the
    ''' second at bottom − detail height + 15, so the lines are 17 pixels apart. ImageList1 must
    ''' hold at least two images.
    ''' </summary>
    Private Sub SuperGridControl1PostRenderRow(s As Object, e As GridPostRenderRowEventArgs)
        Dim r As GridRow = TryCast(TryCast(e, GridRowEventArgs).GridRow, GridRow)
        If r IsNot Nothing Then
            Dim bDetail As Rectangle = r.FirstVisibleCell.ContentBounds
            Dim bNextCol As Rectangle = r.GetNextVisibleCell(r.FirstVisibleCell).Bounds
            bDetail.Width = 800 - bDetail.X - 0
            bDetail.Y = e.Bounds.Bottom - r.EffectivePostDetailRowHeight - 2
            bDetail.Height = r.EffectivePostDetailRowHeight
            Dim sDetails As String = r.Cells("GridColumnDetails").Value.ToString
            Dim textColor As Color = Color.Black
            e.Graphics.DrawImage(ImageList1.Images(0), New Point(bDetail.Left, bDetail.Y + 17))
            TextRenderer.DrawText(e.Graphics, sDetails, SystemFonts.DialogFont, bDetail, textColor, Tf)
            bDetail.Width = 800 - bDetail.X - 0
            bDetail.Y = e.Bounds.Bottom - r.EffectivePostDetailRowHeight + 15
            bDetail.Height = r.EffectivePostDetailRowHeight
            sDetails = r.Cells("GridColumnArzt").Value.ToString
            textColor = Color.Black
            e.Graphics.DrawImage(ImageList1.Images(1), New Point(bDetail.Left, bDetail.Y + 20))
            TextRenderer.DrawText(e.Graphics, sDetails, SystemFonts.DialogFont, bDetail, textColor, Tf)

            bNextCol.Y = bDetail.Y
            If r.EffectivePreDetailRowHeight > 0 Then
                bDetail.Y = e.Bounds.Y + 40
                bDetail.Height = r.EffectivePreDetailRowHeight

            End If
        End If
    End Sub
    ''' <summary>
    ''' Measuring and drawing share these flags, so the measured height matches the drawn wrapping.
    ''' Text that still does not fit ends with an ellipsis.
    ''' </summary>
    Private Const Tf As TextFormatFlags = TextFormatFlags.EndEllipsis Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPadding

    ''' <summary>
    ''' A field counts as valid when its text is not empty. Whitespace alone passes.
    ''' </summary>
    Private Sub SuperValidator1_CustomValidatorValidateValue(sender As Object, e As DevComponents.DotNetBar.Validator.ValidateValueEventArgs) Handles SuperValidator1.CustomValidatorValidateValue
        If Not e.ControlToValidate.Text = "" Then
            e.IsValid = True
            Exit Sub
        End If
        e.IsValid = False
    End Sub


    ''' <summary>
    ''' Collects the invoice files of all loaded invoices, skipping receivers whose e-mail field is
    ''' "__Sammelrechnung__". The first file is loaded and the others are appended into one editor
    ''' window for printing. A failed append is reported for that file and the rest continue. If the
    ''' first file fails, nothing is appended. The editor window opens even when no file is found.
    ''' </summary>
    Private Sub BelegeDruckenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelegeDruckenToolStripMenuItem.Click
        Dim filesToPrint() As String = {}
        Dim ix As Integer = 0
        For i As Integer = 0 To multiPrivat.rechng.Length - 1
            If Not multiPrivat.rechng(i).empfaenger.EMail = "__Sammelrechnung__" Then
                ReDim Preserve filesToPrint(ix)
                filesToPrint(ix) = multiPrivat.rechng(i).Path & "Rechnung_" & multiPrivat.rechng(i).Rechng_Nr.ToString & ".rtf"
                ix = ix + 1
            End If
        Next
        Dim frm As New TX_Text_Control_Words_Express.FormMain
        frm.Show()
        If filesToPrint.Length > 0 Then

            If frm.SetFileToLoad(filesToPrint(0)) Then
                For i As Integer = 1 To filesToPrint.Length - 1
                    If Not frm.appendFile(filesToPrint(i)) Then
                        UserErr("Fehler beim Laden der Rechnungsdatei." + vbNewLine + " Die Datei ist möglicherweise nicht vorhanden, oder wird von einem anderen Prozess blockiert!", "Dateifehler")
                    End If
                Next
            Else
                UserErr("Fehler beim Laden der Rechnungsdatei." + vbNewLine + " Die Datei ist möglicherweise nicht vorhanden, oder wird von einem anderen Prozess blockiert!", "Dateifehler")
            End If
        Else
            UserErr("Keine Rechnungen zum Drucken gefunden!", "Dateifehler")
        End If

    End Sub

    ''' <summary>
    ''' Reloads a saved billing case XML in place of a fresh list. It replaces the module's invoice
    ''' array, shows it, and moves the workflow to SaveDTA even when the file held no invoices.
    ''' </summary>
    Private Sub ToolStripButtonLaden_Click(sender As Object, e As EventArgs) Handles ToolStripButtonLaden.Click
        Dim folder As String = ""
        Dim fileName As String = ""
        Dim fd As OpenFileDialog = New OpenFileDialog
        fd.Title = "Abrechnungsfall auswählen"

        fd.InitialDirectory = "C:\"
        fd.Filter = "Abrechnungsfall (*xml) |*.xml"
        fd.FilterIndex = 1
        fd.InitialDirectory = "C:\"
        fd.RestoreDirectory = True
        fd.Multiselect = False

        If fd.ShowDialog() = DialogResult.OK Then
            fileName = IO.Path.GetFileName(fd.FileName).ToString
            folder = IO.Path.GetDirectoryName(fd.FileName).ToString

            ' The separator is added because deserialize joins folder and file name directly.
            multiPrivat.rechng = deserialize(folder & "\", fileName)

            If multiPrivat.rechng.Length = 0 Then
                Me.ToolStripStatusLabel1.Text = "keine Verordnungen gefunden"
                Me.ToolStripStatusLabel1.Visible = True
            End If
            multiPrivat.ShowRezepte()

            If multiPrivat.rechng.Length > 0 Then
                ToolStripButtonDTA.Enabled = True
                StepItem1.Value = 100
            End If
            SetNextStep(eNextStep.SaveDTA)
        End If
    End Sub
End Class
