' Drives a batch billing workflow on one form: prescriptions are loaded into a grid, written as
' EDI files per receiver, cover letters and invoice documents are filled from text templates, the
' files are signed and enveloped, mailed, and finally printed. Each toolbar button runs one step.
' SetNextStep enables only the button for the step that should follow, so the steps are meant to
' run in enum order. The steps share the rechng array of invoice records and the DTAXMLFiles list,
' which saveDTA fills and createUrbeleg reads back. Template, keystore, gpg and output paths come
' in through the public setters before the steps use them, and the grid is rebuilt from multi302
' after each step that changes a record's state.
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports System.IO
Imports DevComponents.DotNetBar.SuperGrid
Imports VerordnugVorlagen
Imports Einzel302.EDI
Imports Einzel302
Imports System.Reflection
Imports System.Xml.Serialization

Public Class Form302
    ''' <summary>
    ''' Flags shared by the detail-row height measurement and the detail drawing. Because both use
    ''' the same wrapping, padding and ellipsis rules, the measured height matches the space the
    ''' text takes when drawn.
    ''' </summary>
    Const Tf As TextFormatFlags = TextFormatFlags.NoPadding Or TextFormatFlags.WordBreak Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis


    ''' <summary>
    ''' Output folder for the EDI files. SetDTAPath overwrites it with a trailing backslash, so it
    ''' is used by plain concatenation.
    ''' </summary>
    Private DTA_Path As String = " "
    Private GPGPath As String = ""
    Private KeystorePath As String = ""
    Private BegleitscheinePath As String = ""
    Private AutoArchivate As Boolean = False
    ''' <summary>
    ''' Per-receiver result paths from saveDTA, one entry per receiver of the last run.
    ''' createUrbeleg appends a fixed file name to each entry directly.
    ''' </summary>
    Dim DTAXMLFiles(-1) As String

    Private templatePath As String

    Private NextStep As eNextStep

    ''' <summary>
    ''' Workflow steps in the order the toolbar is meant to be used. SetNextStep maps each value to
    ''' the single button it enables.
    ''' </summary>
    Public Enum eNextStep
        CreateList = 0
        SaveDTA = 1
        CreateBegleitschein = 2
        Urbelege = 3
        SignCrypt = 4
        Send = 5
        Print = 6
    End Enum

    Public Sub setGPGPath(ByVal p As String)
        GPGPath = p
    End Sub
    Public Sub setTemplatePath(ByVal p As String)
        templatePath = p
    End Sub
    Public Sub setKeystorePath(ByVal p As String)
        KeystorePath = p
    End Sub
    Public Sub setBegleitscheinePath(ByVal p As String)
        BegleitscheinePath = p
    End Sub

    ''' <summary>
    ''' Enables exactly one workflow button and disables the other six. Every case except CreateList
    ''' also sets the progress item of the previous step to 100, marking it finished. For example,
    ''' SaveDTA fills StepItem1, and Print fills StepItem6 once sending is done.
    ''' </summary>
    Private Sub SetNextStep(ByVal n As eNextStep)
        Select Case n
            Case eNextStep.CreateList
                Me.ToolStripButtonCreateList.Enabled = True
                Me.ToolStripButtonDTA.Enabled = False
                Me.ToolStripButtonCreateBegleitschein.Enabled = False
                Me.ToolStripButtonUrbelege.Enabled = False
                Me.ToolStripButtonSignCrypt.Enabled = False
                Me.ToolStripButtonSend.Enabled = False
                Me.ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.SaveDTA
                StepItem1.Value = 100
                Me.ToolStripButtonCreateList.Enabled = False
                Me.ToolStripButtonDTA.Enabled = True
                Me.ToolStripButtonCreateBegleitschein.Enabled = False
                Me.ToolStripButtonUrbelege.Enabled = False
                Me.ToolStripButtonSignCrypt.Enabled = False
                Me.ToolStripButtonSend.Enabled = False
                Me.ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.CreateBegleitschein
                StepItem2.Value = 100
                Me.ToolStripButtonCreateList.Enabled = False
                Me.ToolStripButtonDTA.Enabled = False
                Me.ToolStripButtonCreateBegleitschein.Enabled = True
                Me.ToolStripButtonUrbelege.Enabled = False
                Me.ToolStripButtonSignCrypt.Enabled = False
                Me.ToolStripButtonSend.Enabled = False
                Me.ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.Urbelege
                StepItem3.Value = 100
                Me.ToolStripButtonCreateList.Enabled = False
                Me.ToolStripButtonDTA.Enabled = False
                Me.ToolStripButtonCreateBegleitschein.Enabled = False
                Me.ToolStripButtonUrbelege.Enabled = True
                Me.ToolStripButtonSignCrypt.Enabled = False
                Me.ToolStripButtonSend.Enabled = False
                Me.ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.SignCrypt
                StepItem4.Value = 100
                Me.ToolStripButtonCreateList.Enabled = False
                Me.ToolStripButtonDTA.Enabled = False
                Me.ToolStripButtonCreateBegleitschein.Enabled = False
                Me.ToolStripButtonUrbelege.Enabled = False
                Me.ToolStripButtonSignCrypt.Enabled = True
                Me.ToolStripButtonSend.Enabled = False
                Me.ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.Send
                StepItem5.Value = 100
                Me.ToolStripButtonCreateList.Enabled = False
                Me.ToolStripButtonDTA.Enabled = False
                Me.ToolStripButtonCreateBegleitschein.Enabled = False
                Me.ToolStripButtonUrbelege.Enabled = False
                Me.ToolStripButtonSignCrypt.Enabled = False
                Me.ToolStripButtonSend.Enabled = True
                Me.ToolStripDropDownButtonPrint.Enabled = False
            Case eNextStep.Print
                StepItem6.Value = 100
                Me.ToolStripButtonCreateList.Enabled = False
                Me.ToolStripButtonDTA.Enabled = False
                Me.ToolStripButtonCreateBegleitschein.Enabled = False
                Me.ToolStripButtonUrbelege.Enabled = False
                Me.ToolStripButtonSignCrypt.Enabled = False
                Me.ToolStripButtonSend.Enabled = False
                Me.ToolStripDropDownButtonPrint.Enabled = True
        End Select
    End Sub
    Private Sub UserErr(ByVal s1 As String, ByVal s2 As String)
        MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub UserMsg(ByVal s1 As String, ByVal s2 As String)
        MessageBoxEx.Show(s1, s2, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Runs gpgsm.exe from GPGPath with the given arguments and returns standard output followed by
    ''' standard error. Standard error is read asynchronously while standard output is read to the
    ''' end. If both were read synchronously in sequence, the child could block on a full error pipe
    ''' while the form waits on output. The call blocks until the process exits.
    ''' </summary>
    Private Function Execute(ByVal args As String) As String
        Dim p As New Process
        p.StartInfo.FileName = GPGPath & "\gpgsm.exe"
        p.StartInfo.Arguments = args
        p.StartInfo.UseShellExecute = False
        p.StartInfo.RedirectStandardOutput = True
        p.StartInfo.RedirectStandardError = True
        p.StartInfo.CreateNoWindow = True
        p.Start()
        Dim errTask As System.Threading.Tasks.Task(Of String) = p.StandardError.ReadToEndAsync()
        Dim s As String = p.StandardOutput.ReadToEnd() & errTask.Result  'read the output 
        p.WaitForExit()
        p.Close()
        Return s
    End Function


    ''' <summary>
    ''' The backslash is appended here, so callers pass the folder without a trailing separator. The
    ''' same value is also handed to multi302, so both use one output folder.
    ''' </summary>
    Public Sub SetDTAPath(ByVal Path As String)
        DTA_Path = Path & "\"
        multi302.DTA_Path = DTA_Path
    End Sub

    Public Sub setAutoArchivate(ByVal a As Boolean)
        AutoArchivate = a
    End Sub

    ''' <summary>
    ''' Restores the saved grid grouping, wires multi302 to this form, fills the sender and template
    ''' lists, and presets the month and test indicator. The workflow is then put at its first step.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Load Grouping
        tools.SuperGrid.LoadTableGrouping(SuperGridControl1, My.Settings.TableGroup)

        multi302.InitModul(Me)

        LoadAbsenderDropDown()
        ReInitPanel()

        'set zeitangaben
        Dim cMonth As Integer = DateTime.Now.Month
        ' The list is indexed by month minus one, so it must hold twelve entries in calendar
        ' order. For example, in March cMonth is 3 and the third entry, index 2, is selected.
        ComboBoxExAbrechnungsmonat.SelectedItem = ComboBoxExAbrechnungsmonat.Items(cMonth - 1)
        ComboBoxExTestindikator.SelectedItem = ComboBoxExTestindikator.Items(2)


        SetNextStep(eNextStep.CreateList)

    End Sub

    Private Sub FormMain_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Fills the sender IK, tax number and VAT choice from the user record returned for the name.
    ''' The record is read by fixed positions 4, 12 and 23. When position 23 is "J", the second VAT
    ''' entry is selected; any other value selects the first.
    ''' </summary>
    Private Sub loadUserData(ByVal userName As String)
        Dim Userdata() As String = sql.user.LoadDataForUser(userName)
        TextBoxXAbsenderIK.Text = Userdata(4)
        TextBoxXSteuernummer.Text = Userdata(12)

        If Userdata(23) = "J" Then
            ComboBoxExUmsatzsteuer.SelectedItem = ComboBoxExUmsatzsteuer.Items(1)
        Else
            ComboBoxExUmsatzsteuer.SelectedItem = ComboBoxExUmsatzsteuer.Items(0)
        End If

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim userName As String = ComboBox1.SelectedItem
        loadUserData(userName)
    End Sub

    ''' <summary>
    ''' Both detail columns are hidden in either state because their text is drawn as detail rows
    ''' instead. Checking the box attaches the height and paint handlers, and unchecking detaches
    ''' them. InvalidateLayout then forces the grid to recompute row heights with or without the
    ''' detail area.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Dim panel As GridPanel = SuperGridControl1.PrimaryGrid
        panel.Columns("GridColumnDetails").Visible = False
        panel.Columns("GridColumnArzt").Visible = False

        If CheckBox1.Checked Then
            AddHandler SuperGridControl1.GetDetailRowHeight, AddressOf SuperGridControl1RowGetDetailHeight
            AddHandler SuperGridControl1.PostRenderRow, AddressOf SuperGridControl1PostRenderRow
        Else
            RemoveHandler SuperGridControl1.GetDetailRowHeight, AddressOf SuperGridControl1RowGetDetailHeight
            RemoveHandler SuperGridControl1.PostRenderRow, AddressOf SuperGridControl1PostRenderRow
        End If
        panel.InvalidateLayout()
        SuperGridControl1.Focus()
    End Sub

    ''' <summary>
    ''' The same form-name list fills both template combo boxes. The last used sender is then
    ''' loaded, so its IK and tax data are shown at startup.
    ''' </summary>
    Private Sub LoadAbsenderDropDown()
        'Kopfdaten laden
        Dim Users() As String = sql.user.LoadAllUsers()
        ComboBox1.Items.AddRange(Users)
        'Formulare laden
        Dim sqlstr As String = "SELECT [Name] FROM [ALGE].[dbo].[Formulare]"
        Dim resultFormats() As String = sql.SQL.runSelectSql("Minezo", sqlstr)
        ComboBoxVorlageBegleitschein.Items.AddRange(resultFormats)
        ComboBoxVorlageUrbeleg.Items.AddRange(resultFormats)

        loadUserData(My.Settings.LastMandant)

    End Sub
    ''' <summary>
    ''' Acts as a one-shot delay: the first tick hides the progress bar and stops the timer. The
    ''' steps enable the timer when they finish so the bar disappears after one interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ToolStripProgressBar1.Visible = False
        Timer1.Enabled = False
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonClose.Click
        'Save Grouping
        tools.SuperGrid.SaveTableGrouping(SuperGridControl1, My.Settings.TableGroup)


        Me.Close()
    End Sub

    ''' <summary>
    ''' Stops on failed validation and on a zero count from LoadRezepteFrei, in both cases leaving
    ''' the workflow at CreateList. Otherwise the loaded prescriptions are shown and the form
    ''' advances to SaveDTA.
    ''' </summary>
    Private Sub CreateList()
        If Not SuperValidator1.Validate Then
            Exit Sub
        End If
        ToolStripStatusLabel1.Text = " "
        If multi302.LoadRezepteFrei(ComboBox1.Text) = 0 Then
            ToolStripStatusLabel1.Text = "keine Verordnungen gefunden"
            ToolStripStatusLabel1.Visible = True
            Exit Sub
        End If
        multi302.ShowRezepte()
        If multi302.rechng.Length > 0 Then
            ToolStripButtonDTA.Enabled = True
            StepItem1.Value = 100
        End If
        SetNextStep(eNextStep.SaveDTA)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCreateList.Click
        CreateList()
    End Sub
    ''' <summary>
    ''' Writes one EDI file per receiver returned by createReceiverList and records each result path
    ''' in DTAXMLFiles. After the loop, the whole rechng array is serialized. Before each
    ''' createEDIFile call, multi302.indexes is set to the records of the current receiver. The grid
    ''' is reloaded after every receiver so the updated record state shows.
    ''' </summary>
    Private Sub saveDTA()
        Dim abrechnCode As String = ""

        Dim RGEmpfaenger() As String = multi302.createReceiverList()
        Dim serialPath As String = ""
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Enabled = True
        ' Assigning the Double quotient to an Integer rounds it. With 3 receivers, 100/3 gives 33;
        ' with 6 receivers, 16.67 gives 17. Six steps would then reach 102, which the Math.Min
        ' below clamps to the bar's Maximum.
        Dim stepSize As Integer = 100 / RGEmpfaenger.Length
        For i = 0 To RGEmpfaenger.Length - 1
            multi302.indexes = multi302.getRgIndexForReceiver(RGEmpfaenger(i))
            Dim path = Einzel302.EDI.createEDIFile(rechng, multi302.indexes, DTA_Path, serialPath, abrechnCode)
            ' ReDim Preserve to index i resizes the array to i + 1 entries. At i = 0 this also
            ' drops any entries left from an earlier, longer run, so the array ends with exactly
            ' one path per current receiver.
            ReDim Preserve DTAXMLFiles(i)
            DTAXMLFiles(i) = path
            SuperGridControl1.PrimaryGrid.Rows.Clear()
            multi302.ShowRezepte()
            ReInitPanel()
            ToolStripProgressBar1.Value = Math.Min(ToolStripProgressBar1.Maximum, ToolStripProgressBar1.Value + stepSize)
        Next
        'fertiges Rezeptobjekt serialisieren
        Einzel302.EDI.serialize(serialPath, "Abrechnungsfall.xml", rechng)
        ToolStripDropDownButtonPrint.Enabled = True
        ToolStripButtonSend.Enabled = True
        Me.Timer1.Enabled = True

        StepItem2.Value = 100
        SetNextStep(eNextStep.CreateBegleitschein)
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonDTA.Click
        saveDTA()
    End Sub

    ''' <summary>
    ''' Fills a cover-letter template for every row of the Begleitschein table still marked Erzeugt
    ''' = 0. Each letter is saved as an RTF file named after column 9, in the folder given by column
    ''' 22. Each row is then marked Erzeugt = 1 so a later run skips it. The 23 selected columns are
    ''' read purely by position, so the table's column order must match the replacement list below.
    ''' </summary>
    Private Sub createBegleitschein()
        Dim sqlQuery As String = "SELECT *  FROM [ALGE].[dbo].[Begleitschein] where Erzeugt = 0"
        Dim res(,) As String = sql.SQL.runSelectMultiColSql("Minezo", sqlQuery, 23)
        For i = 0 To sql.SQL.getAnzahlDatensaetze(res) - 1
            Dim frmTextWER As TX_Text_Control_Words_Express.FormMain = New TX_Text_Control_Words_Express.FormMain
            frmTextWER.Show()
            frmTextWER.SetFileToLoad(templatePath & "\Begleitschein.rtf")

            Dim r() As String = sql.SQL.getDatensatz(res, i)

            Dim DestFile As String = r(22) & "Begleitschein_" & r(9) & ".rtf"
            frmTextWER.SetFileToStore(DestFile)
            Dim Replacements(21) As TX_Text_Control_Words_Express.FormMain.sReplacementTable
            Replacements(0).__property = "IDX"
            Replacements(1).__property = "IK_Kasse"
            Replacements(2).__property = "Name_Kasse"
            Replacements(3).__property = "Name_LE"
            Replacements(4).__property = "Vorname_LE"
            Replacements(5).__property = "PLZ_LE"
            Replacements(6).__property = "Ort_LE"
            Replacements(7).__property = "Strasse_LE"
            Replacements(8).__property = "IK_LE"
            Replacements(9).__property = "Rechnungsnummer"
            Replacements(10).__property = "Rechnungsdatum"
            Replacements(11).__property = "Anzahl_Anlagen"
            Replacements(12).__property = "Erzeugt"
            Replacements(13).__property = "Anrede_Adresse"
            Replacements(14).__property = "Name_Adresse"
            Replacements(15).__property = "Name2_Adresse"
            Replacements(16).__property = "Strasse_Adresse"
            Replacements(17).__property = "PLZ_Adresse"
            Replacements(18).__property = "Ort_Adresse"
            Replacements(19).__property = "PLZ_Postfach"
            Replacements(20).__property = "Nummer_Postfach"
            Replacements(21).__property = "DTAFile"

            ' Placeholder i is replaced by column i of the row, for example {IK_Kasse} by column
            ' 1. Column 10 keeps only the text before its first space, so a date value followed by
            ' a time prints as the date alone.
            For ii = 0 To 21
                If ii = 10 Then
                    Replacements(ii).__value = r(ii).Split(" ")(0)
                Else
                    Replacements(ii).__value = r(ii)
                End If
                frmTextWER.serachReplace("{" & Replacements(ii).__property & "}", CStr(Replacements(ii).__value))
            Next

            'Update SQL DB
            Dim idx As Long = 0
            ' If column 0 does not parse as a Long, idx stays 0 and the update targets IDX = 0.
            Long.TryParse(r(0), idx)
            sqlQuery = "UPDATE [ALGE].[dbo].[Begleitschein] SET Erzeugt = 1 WHERE IDX = " & idx.ToString()
            Dim SuccessSQL As Boolean = sql.SQL.runUpdateAtomicSql("BEHANDLUNG_64", sqlQuery)
            frmTextWER.FileSave()
            frmTextWER.Close()
        Next
        SetNextStep(eNextStep.Urbelege)
    End Sub
    Private Sub ToolStripButtonCreateBegleitschein_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonCreateBegleitschein.Click
        createBegleitschein()
    End Sub

    ''' <summary>
    ''' Reads an array of PrivRechng records from path &amp; filename with XmlSerializer. The path
    ''' is joined to the name without a separator, so callers pass a folder ending in a backslash.
    ''' The serializer is created for the PrivRechng() array type, and the returned array is the
    ''' deserialized one. The stream is closed in Finally, so the file is released even when
    ''' deserialization throws.
    ''' </summary>
    Public Function deserialize(ByVal path As String, ByVal filename As String) As Einzel302.EDI.PrivRechng()
        Dim fileContent As String = File.ReadAllText(path & filename)
        Dim Ora2sAr() As String = Split(fileContent, "<PrivRechng>")
        Dim rechng(UBound(Ora2sAr)) As Einzel302.EDI.PrivRechng
        Dim x As New XmlSerializer(rechng.GetType)
        Dim reader As New FileStream(path & filename, FileMode.Open)
        Try
            rechng = CType(x.Deserialize(reader), Einzel302.EDI.PrivRechng())
        Finally
            reader.Close()
        End Try
        Return rechng
    End Function

    ''' <summary>
    ''' Builds one column of the invoice line table; value selects the column. Every call walks the
    ''' records the same way, so the seven columns have equal length and align row by row. Each
    ''' record contributes one row per service, then a prescription-fee row. The last record adds
    ''' one totals row taken from rechng(0). For two records with 2 and 1 services, the rows are:
    ''' services 0 and 1, fee, service 2, fee, totals, giving six entries. An empty input array
    ''' returns an empty array, and an unknown value leaves every entry Nothing.
    ''' </summary>
    Public Function getValueArrayLeistung(rechng() As Einzel302.EDI.PrivRechng, value As String) As String()
        Dim countLeistungen As Integer = 0
        Dim res(-1) As String

        For i = 0 To rechng.Length - 1
            For j = 0 To rechng(i).leistung.Length - 1
                ReDim Preserve res(countLeistungen)
                Select Case value
                    'Data from Verordnung
                    Case "Patient"
                        res(countLeistungen) = rechng(i).leistung(j).NamePatient
                    Case "Position"
                        res(countLeistungen) = rechng(i).leistung(j).Leistung
                    Case "Anzahl"
                        ' For flat-rate home visits the quantity column shows the total kilometres
                        ' instead of the count.
                        If rechng(i).leistung(j).isHausbesuchPauschal Then
                            res(countLeistungen) = rechng(i).leistung(j).kmGesamt
                        Else
                            res(countLeistungen) = rechng(i).leistung(j).Anzahl
                        End If
                    Case "EPreis"
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(i).leistung(j).EPreis)
                    Case "GPreis"
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(i).leistung(j).GPreis)
                    Case "Zuzahlung"
                        Dim sum As Double = 0
                        ' A service may carry several co-payment amounts; they are added up and
                        ' shown as one formatted figure.
                        For n = 0 To rechng(i).leistung(j).Zuzahlung.Length - 1
                            sum = sum + rechng(i).leistung(j).Zuzahlung(n)
                        Next
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(sum)
                    Case "Netto"
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(i).leistung(j).Netto)
                End Select
                countLeistungen = countLeistungen + 1
            Next

            'Rezeptgebuehr
            ReDim Preserve res(countLeistungen)
            Select Case value
                'Data from Verordnung
                Case "Patient"
                    res(countLeistungen) = "Rezept Nr.: " & rechng(i).Rezept_Nr.ToString()
                Case "Position"
                    res(countLeistungen) = "Rezeptgebühr"
                Case "Anzahl"
                    res(countLeistungen) = ""
                Case "EPreis"
                    res(countLeistungen) = ""
                Case "GPreis"
                    res(countLeistungen) = ""
                Case "Zuzahlung"
                    res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(i).verordnung.Rezeptgebuehr)
                Case "Netto"
                    ' The fee is shown positive in the co-payment column and negated in the net
                    ' column, so it reduces the line's net amount.
                    res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(i).verordnung.Rezeptgebuehr * -1)
            End Select
            countLeistungen = countLeistungen + 1

            If i = rechng.Length - 1 Then
                ReDim Preserve res(countLeistungen)
                Select Case value
                    Case "Patient"
                        res(countLeistungen) = ""
                    Case "Position"
                        res(countLeistungen) = ""
                    Case "Anzahl"
                        res(countLeistungen) = ""
                    Case "EPreis"
                        res(countLeistungen) = ""
                    Case "GPreis"
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(0).gesNetto)
                    Case "Zuzahlung"
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(0).gesZuzahlg)
                    Case "Netto"
                        res(countLeistungen) = tools.tools.ReformatDoubleDE(rechng(0).gesRechnung)
                End Select
                ' The counter moves past the totals row; the loop ends here, so the extra step
                ' adds no further entry.
                countLeistungen = countLeistungen + 2
            End If
        Next
        Return res
    End Function

    ''' <summary>
    ''' For each saved EDI result folder, reads back ArbrechnungsfallGesamt.xml and fills the
    ''' Kassenrechnung2 template. Header, address, totals and tax number come from the first record,
    ''' and the line table comes from all records. The invoice is saved as
    ''' Rechnung_&lt;number&gt;.rtf in that record's path. One database row is then written per
    ''' record, all with the first record's invoice number and amounts and each with its own
    ''' prescription number. A database failure shows an error and returns, so later folders are not
    ''' processed and the step does not advance.
    ''' </summary>
    Private Sub createUrbeleg()
        Dim i As Integer = 0
        For i = 0 To DTAXMLFiles.Length - 1
            Dim EDIData() As Einzel302.EDI.PrivRechng = Me.deserialize(path:=DTAXMLFiles(i), filename:="ArbrechnungsfallGesamt.xml")
            'init, show and fill the text control
            Dim Frm As TX_Text_Control_Words_Express.FormMain = New TX_Text_Control_Words_Express.FormMain
            Frm.Show()
            Frm.SetFileToLoad(Me.templatePath & "\Kassenrechnung2.rtf")
            Dim destFile As String = EDIData(0).Path & "Rechnung_" & EDIData(0).Rechng_Nr.ToString() & ".rtf"
            Frm.SetFileToStore(destFile)

            ' Entries prefixed with "*L:" receive whole string arrays from getValueArrayLeistung
            ' rather than single values, so processReplace can fill them as repeated table lines.
            Dim StxtReplacementTable(23) As TX_Text_Control_Words_Express.FormMain.sReplacementTable
            'Rechnungskopf
            StxtReplacementTable(0).__property = "Rechnungsteller:Vorname"
            StxtReplacementTable(1).__property = "Rechnungsteller:Name"
            StxtReplacementTable(2).__property = "Rechnungsteller:Strasse"
            StxtReplacementTable(3).__property = "Rechnungsteller:PLZ"
            StxtReplacementTable(4).__property = "Rechnungsteller:Ort"
            StxtReplacementTable(5).__property = "Empfaenger:Vorname"
            StxtReplacementTable(6).__property = "Empfaenger:Name"
            StxtReplacementTable(7).__property = "Empfaenger:Strasse"
            StxtReplacementTable(8).__property = "Empfaenger:PLZ"
            StxtReplacementTable(9).__property = "Empfaenger:Ort"
            StxtReplacementTable(10).__property = "Rechnung:Datum"
            StxtReplacementTable(11).__property = "Rechnung:Nummer"
            'Leistungen
            StxtReplacementTable(12).__property = "*L:Position"
            StxtReplacementTable(13).__property = "*L:Patient"
            StxtReplacementTable(14).__property = "*L:Anzahl"
            StxtReplacementTable(15).__property = "*L:EPreis"
            StxtReplacementTable(16).__property = "*L:GPreis"
            StxtReplacementTable(17).__property = "*L:Zuzahlung"
            StxtReplacementTable(18).__property = "*L:Netto"
            ''Summenblock
            StxtReplacementTable(19).__property = "Rechnung:GesamtMehrwertst"
            StxtReplacementTable(20).__property = "Rechnung:GesamtBrutto"
            StxtReplacementTable(21).__property = "Rechnung:GesamtNetto"
            'Footer
            StxtReplacementTable(22).__property = "Rechnungsteller:Steuernummer"
            'Rechnungsempfänger
            StxtReplacementTable(23).__property = "Empfaenger:Anrede"


            StxtReplacementTable(0).__value = EDIData(0).sender.name1
            StxtReplacementTable(1).__value = EDIData(0).sender.name2
            StxtReplacementTable(2).__value = EDIData(0).sender.strasse
            StxtReplacementTable(3).__value = EDIData(0).sender.plz
            StxtReplacementTable(4).__value = EDIData(0).sender.ort
            StxtReplacementTable(5).__value = EDIData(0).empfaenger.Vorname
            StxtReplacementTable(6).__value = EDIData(0).empfaenger.Name
            StxtReplacementTable(7).__value = EDIData(0).empfaenger.Strasse
            StxtReplacementTable(8).__value = EDIData(0).empfaenger.PLZ
            StxtReplacementTable(9).__value = EDIData(0).empfaenger.Ort
            StxtReplacementTable(10).__value = EDIData(0).Rechng_Datum.ToShortDateString
            StxtReplacementTable(11).__value = EDIData(0).Rechng_Nr
            'Leistungen
            StxtReplacementTable(12).__value = Me.getValueArrayLeistung(EDIData, "Position")
            StxtReplacementTable(13).__value = Me.getValueArrayLeistung(EDIData, "Patient")
            StxtReplacementTable(14).__value = Me.getValueArrayLeistung(EDIData, "Anzahl")
            StxtReplacementTable(15).__value = Me.getValueArrayLeistung(EDIData, "EPreis")
            StxtReplacementTable(16).__value = Me.getValueArrayLeistung(EDIData, "GPreis")
            StxtReplacementTable(17).__value = Me.getValueArrayLeistung(EDIData, "Zuzahlung")
            StxtReplacementTable(18).__value = Me.getValueArrayLeistung(EDIData, "Netto")
            ''Summenblock
            StxtReplacementTable(19).__value = tools.tools.ReformatDoubleDE(EDIData(0).mwst)
            StxtReplacementTable(20).__value = tools.tools.ReformatDoubleDE(EDIData(0).gesBrutto)
            StxtReplacementTable(21).__value = tools.tools.ReformatDoubleDE(EDIData(0).gesRechnung)
            'Footer
            StxtReplacementTable(22).__value = EDIData(0).Steuernummer
            StxtReplacementTable(23).__value = EDIData(0).Anrede

            Frm.processReplace(StxtReplacementTable)

            Frm.FileSave()
            Frm.Close()

            'Rechnung in die Datenbank legen
            For jj = 0 To EDIData.Length - 1
                ' The invoice type and file path are passed as quoted SQL literals. Apostrophes in
                ' the path are doubled, so a path with an apostrophe stays inside its literal.
                ' Amounts are formatted in US style, giving a decimal point rather than a comma.
                If Not (sql.ausfallRechng.SaveRechnungToDatabase({EDIData(0).Rechng_Nr, EDIData(0).sender.userID.ToString, "'Kassenrechnung'", tools.tools.ReformatDoubleUS(EDIData(0).gesBrutto), tools.tools.ReformatDoubleUS(EDIData(0).gesRechnung), "'" & destFile.Replace("'", "''") & "'", EDIData(jj).Rezept_Nr})) Then
                    Me.UserErr("Fehler beim Speichern der Rechnung", "Datenbankfehler")
                    Exit Sub
                End If
            Next

        Next
        SetNextStep(eNextStep.SignCrypt)
    End Sub
    Private Sub ToolStripButtonUrbelege_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonUrbelege.Click
        createUrbeleg()
    End Sub

    ''' <summary>
    ''' Signs every eligible EDI file into a .p7s, then envelopes each .p7s into a .p7m, in two
    ''' separate passes. All signatures therefore exist before any envelope is made. Records with no
    ''' file name or with the "__Sammelrechnung__" marker are skipped in both passes. The first
    ''' failure shows an error and returns, so reaching the end with both flags True means each
    ''' eligible record was signed and enveloped. If no record is eligible, both flags stay False
    ''' and the final error is shown.
    ''' </summary>
    Private Sub signAndEnvelope()

        Dim signSuccess As Boolean = False
        Dim crypSuccess As Boolean = False

        Dim x509Form As New X509.Form1
        x509Form.setKeystorePath(KeystorePath)
        ' Without a loaded keystore, no file can be signed, so the step stops before touching any
        ' record.
        If Not x509Form.loadKeystore Then
            UserErr("Der Keystore konnte nicht gelden werden." & vbCrLf & "Bitte prüfen Sie die Programmeinstellungen!", "Fehler")
            Exit Sub
        End If
        'Signieren
        For i = 0 To rechng.Length - 1
            If rechng(i).empfaenger.Dateiname <> "" Then
                If rechng(i).empfaenger.EMail <> "__Sammelrechnung__" Then
                    Dim Path = rechng(i).Path & rechng(i).empfaenger.Dateiname
                    Dim pathSigned As String = rechng(i).Path & rechng(i).empfaenger.Dateiname & ".p7s"
                    ' The sender id from the receiver data is passed for signing. The envelope
                    ' pass below passes the receiver id instead.
                    signSuccess = x509Form.signFile(Path, pathSigned, rechng(i).empfaenger.DateiSender)
                    If Not signSuccess Then
                        UserErr("Fehler beim Signieren einer Datei!", "Fehler")
                        Exit Sub
                    End If
                    rechng(i).verarbeitung.DTAsigned = True
                    rechng(i).PathP7s = pathSigned
                    ' The grid is rebuilt after each file so the signed flag shows while the loop
                    ' is still running.
                    reInitGrid()
                End If
            End If
        Next

        If signSuccess Then
            For i = 0 To rechng.Length - 1
                If rechng(i).empfaenger.Dateiname <> "" Then
                    If rechng(i).empfaenger.EMail <> "__Sammelrechnung__" Then
                        Dim pathP7s As String = rechng(i).Path & rechng(i).empfaenger.Dateiname & ".p7s"
                        Dim pathP7m As String = rechng(i).Path & rechng(i).empfaenger.Dateiname & ".p7m"
                        crypSuccess = x509Form.envelopeFile(pathP7s, pathP7m, rechng(i).empfaenger.DateiEmpfaenger)
                        If Not crypSuccess Then
                            UserErr("Fehler beim Verschlüsseln der Datei!", "Fehler")
                            Exit Sub
                        End If
                        rechng(i).verarbeitung.DTAencrypted = True
                        rechng(i).PathP7m = pathP7m
                        reInitGrid()
                    End If
                End If
            Next
        End If

        If signSuccess And crypSuccess Then
            SetNextStep(eNextStep.Send)
        Else
            UserErr("Beim signieren und/oder verschlüsseln der DTA Dateien ist ein Fehler aufgetreten" & vbCrLf &
                    "Bitte wiederholen Sie den Vorgang und wählen Sie die richtigen Zertifikate aus!", "Fehler")
        End If
    End Sub

    Private Sub ToolStripButtonSignCrypt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSignCrypt.Click
        signAndEnvelope()
    End Sub

    ''' <summary>
    ''' Mails each eligible .p7m together with its plain file, skipping collective-invoice markers,
    ''' records without a file name, and records already flagged as sent. The progress bar maximum
    ''' is the total record count but it advances only on sent records, so it may not reach full. An
    ''' SMTP profile problem or a send failure returns at once and leaves the workflow at Send.
    ''' </summary>
    Private Sub sendMail()
        Dim i As Integer = 0
        ToolStripProgressBar1.Value = 0
        ToolStripProgressBar1.Maximum = rechng.Length
        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Enabled = True

        For i = 0 To rechng.Length - 1
            If rechng(i).empfaenger.Dateiname <> "" Then
                If rechng(i).empfaenger.EMail <> "__Sammelrechnung__" And Not rechng(i).verarbeitung.DTAsent Then
                    Dim mailBody As String = ""
                    ' The SMTP profile is looked up per record from its sender's user id, so
                    ' records of different senders go out through their own profiles.
                    Dim s As New smtp(rechng(i).sender.userID)
                    If Not s.isValid Then
                        Dim msg As String = "SMTP Profil ist nicht eingerichtet"
                        Dim title As String = "SMTP Fehler"
                        MessageBoxEx.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' The plain file name is the receiver file name with "AUF" appended, in the
                    ' same folder as the encrypted file. Its size and creation time go into the
                    ' mail body beside those of the .p7m.
                    Dim plainPath As String = rechng(i).Path & rechng(i).empfaenger.Dateiname & "AUF"
                    Dim fiPlain As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(plainPath)
                    Dim fiP7m As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(rechng(i).PathP7m)

                    mailBody = fiPlain.Name & "," & fiPlain.Length.ToString & "," & fiPlain.CreationTime.ToString & vbCrLf &
                                fiP7m.Name & "," & fiP7m.Length.ToString & "," & fiP7m.CreationTime.ToString &
                                vbCrLf & rechng(i).sender.name1 & vbCrLf & rechng(i).sender.name2 & vbCrLf & rechng(i).sender.name4 & vbCrLf & rechng(i).sender.name3 & vbCrLf & vbCrLf

                    Dim res As Integer

                    ' Real receiver addresses are used only when a file named dta.alf sits next to
                    ' the running assembly; otherwise every mail goes to a fixed test address.
                    If File.Exists(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\dta.alf") Then
                        res = s.send(rechng(i).empfaenger.EMail, mailBody, rechng(i).PathP7m, plainPath)
                    Else
                        res = s.send("info@dta-test.example", mailBody, rechng(i).PathP7m, plainPath)
                    End If
                    ' send returns 1 on success. Any other result ends sending and the step
                    ' stays at Send; sending again skips the entries already sent.
                    If res <> 1 Then
                        UserErr("Beim Senden der Dateien ist ein Fehler aufgetreten!", "Sendefehler")
                        Me.Timer1.Enabled = True
                        Exit Sub
                    End If
                    rechng(i).verarbeitung.DTAsent = True
                    reInitGrid()

                    ToolStripProgressBar1.Value = ToolStripProgressBar1.Value + 1
                End If
            End If
            ' Archiving runs for every record the loop reaches, including skipped ones, but not
            ' for records after an early return.
            If Me.AutoArchivate Then
                multi302.MarkRezeptAsAbgerechnet(rechng(i).verordnung.Verordnung_IDX)
            End If
        Next

        Me.ToolStripButtonSend.Enabled = False
        Me.Timer1.Enabled = True
        SetNextStep(eNextStep.Print)

    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSend.Click
        sendMail()
    End Sub

    ''' <summary>
    ''' Returns True only for the Yes button; closing the box any other way counts as No.
    ''' </summary>
    Function UserMessageYesNo(ByVal s1 As String, ByVal s2 As String) As Boolean
        Dim res As DialogResult
        res = MessageBoxEx.Show(s1, s2, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
        If res = Windows.Forms.DialogResult.Yes Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Asks the user to insert each prescription form in the printer and prints onto it for type
    ''' "18" forms. Other form types are confirmed but produce no output. Services are assigned by
    ''' their Typ code, so a later service with the same code overwrites an earlier one in the same
    ''' field. Typ 4 sets a position number but no factor. doc is declared as Object, so print is
    ''' resolved at run time.
    ''' </summary>
    Private Sub VerordnungenTaxierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerordnungenTaxierenToolStripMenuItem.Click
        Dim i As Integer

        For i = 0 To rechng.Length - 1
            If UserMessageYesNo("Bitte legen Sie die Verordnung mit der Nummer:" & vbCrLf & rechng(i).Rezept_Nr.ToString & vbCrLf & "in den Drucker ein!", "Rezept bedrucken") Then
                Select Case rechng(i).verordnung.HMVType
                    Case "18"
                        Dim doc As Object = New hmv18
                        Dim data As hmv18Data = New hmv18Data
                        data.IK = rechng(i).empfaenger.DateiSender
                        data.GesamtZuzahlg = CStr(rechng(i).gesZuzahlg)
                        data.GesamtBrutto = CStr(rechng(i).gesBrutto)

                        For j = 0 To rechng(i).leistung.Length - 1
                            Select Case rechng(i).leistung(j).Typ
                                Case 0 'Normal
                                    data.HeilmittelPosNr_1 = rechng(i).leistung(j).Leistung
                                    data.Faktor_1 = CStr(rechng(i).leistung(j).Anzahl)
                                Case 1 'Therapiebericht
                                    data.HeilmittelPosNr_3 = rechng(i).leistung(j).Leistung
                                    data.Faktor_2 = CStr(rechng(i).leistung(j).Anzahl)
                                Case 2 'Hausbesuch 1
                                    data.Hausbesuch_1 = rechng(i).leistung(j).Leistung
                                    data.Faktor_HB1 = CStr(rechng(i).leistung(j).Anzahl)
                                Case 3 'Hausbesuch 2
                                    data.Hausbesuch_2 = rechng(i).leistung(j).Leistung
                                    data.Faktor_HB2 = CStr(rechng(i).leistung(j).Anzahl)
                                Case 4 'Therapie
                                    data.HeilmittelPosNr_2 = rechng(i).leistung(j).Leistung
                            End Select
                        Next

                        data.Wegegeld = rechng(i).verordnung.HausbesuchPauschal
                        data.Faktor_WG = CStr(rechng(i).verordnung.HausbesuchPauschalMenge)
                        data.Wegegeld_Km = CStr(rechng(i).verordnung.HausbesuchPauschalKm)

                        data.RG_Nummer = rechng(i).Rechng_Nr.ToString
                        data.Belegnummer = rechng(i).Belegnummer.ToString
                        doc.print(data)
                End Select
            End If
        Next

    End Sub

    ''' <summary>
    ''' Reloads all rows from multi302 so flag changes on rechng become visible. The button editor
    ''' of column 8 is then set again.
    ''' </summary>
    Private Sub reInitGrid()
        'Remove elements
        SuperGridControl1.PrimaryGrid.Rows.Clear()
        multi302.ShowRezepte()
        ReInitPanel()
    End Sub


    ''' <summary>
    ''' Column 8 is indexed by position, so reordering grid columns changes which column receives
    ''' the button editor.
    ''' </summary>
    Public Sub ReInitPanel()
        SuperGridControl1.PrimaryGrid.Columns(8).EditorType = GetType(MyGridButtonXEditControl)
    End Sub

    Private Class MyGridButtonXEditControl
        Inherits GridButtonXEditControl
        Public Sub New()
        End Sub
    End Class

    ''' <summary>
    ''' Sets the detail area height below a row from the doctor text. The text is wrapped to the
    ''' width from the first cell's content left edge to the right edge of the second visible
    ''' column. The proposed height is set to 0 before measuring. The measured height plus 40 pixels
    ''' leaves room for the details line drawn above the doctor line.
    ''' </summary>
    Private Sub SuperGridControl1RowGetDetailHeight(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridGetDetailRowHeightEventArgs)
        Dim row As GridRow = e.GridRow
        If row IsNot Nothing Then

            Dim s As String = row.Cells("GridColumnDetails").Value.ToString
            Dim cellBounds As Rectangle = row.FirstVisibleCell.ContentBounds
            Dim firstVisiblecell As GridCell = row.GetNextVisibleCell(row.FirstVisibleCell)
            Dim Width As Integer = firstVisiblecell.GridColumn.Bounds.Right - cellBounds.X - 0
            Dim neededSize As Size = e.SizeNeeded
            neededSize.Height = 0
            neededSize.Width = Width - 0

            Dim detailSize As Size = TextRenderer.MeasureText(s, SystemFonts.DialogFont, neededSize, Tf)
            cellBounds.Y = cellBounds.Y + 15
            Dim detailSize2 As Size = TextRenderer.MeasureText(row.Cells("GridColumnArzt").Value.ToString, SystemFonts.DialogFont, neededSize, Tf)
            e.PostDetailHeight = detailSize2.Height + 40

            Dim blockCount As Integer = (CType(row, DevComponents.DotNetBar.SuperGrid.GridContainer)).GridIndex Mod 4
        End If
    End Sub

    ''' <summary>
    ''' Draws the two detail lines in the row's post-detail area, each with an icon from ImageList1
    ''' and an 800-pixel right limit. The details text starts 2 pixels above the area's top, and the
    ''' doctor text starts 17 pixels lower. For a row with bottom 200 and detail height 60, the
    ''' texts start at Y 138 and 155, and the icons at 155 and 175.
    ''' </summary>
    Private Sub SuperGridControl1PostRenderRow(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.SuperGrid.GridPostRenderRowEventArgs)
        Dim row As GridRow = TryCast(e.GridRow, GridRow)
        If row IsNot Nothing Then

            Dim cellBounds As Rectangle = row.FirstVisibleCell.ContentBounds
            Dim firstVisiblecell As GridCell = row.GetNextVisibleCell(row.FirstVisibleCell)
            Dim firstVisibleBounds As Rectangle = firstVisiblecell.Bounds
            Dim Width As Integer = 800 - cellBounds.X - 0

            cellBounds.Width = Width
            cellBounds.Y = e.Bounds.Bottom - row.EffectivePostDetailRowHeight - 2
            cellBounds.Height = row.EffectivePostDetailRowHeight

            Dim s As String = row.Cells("GridColumnDetails").Value.ToString

            Dim caretColor As Color = Color.Black

            e.Graphics.DrawImage(ImageList1.Images(0), New Point(cellBounds.Left, cellBounds.Y + 17))
            'draw detail string
            TextRenderer.DrawText(e.Graphics, s, SystemFonts.DialogFont, cellBounds, caretColor, Tf)


            Width = 800 - cellBounds.X - 0

            cellBounds.Width = Width
            cellBounds.Y = e.Bounds.Bottom - row.EffectivePostDetailRowHeight + 15
            cellBounds.Height = row.EffectivePostDetailRowHeight

            s = row.Cells("GridColumnArzt").Value.ToString

            caretColor = Color.Black

            e.Graphics.DrawImage(ImageList1.Images(1), New Point(cellBounds.Left, cellBounds.Y + 20))
            'draw detail string
            TextRenderer.DrawText(e.Graphics, s, SystemFonts.DialogFont, cellBounds, caretColor, Tf)

            firstVisibleBounds.Y = cellBounds.Y

            If row.EffectivePreDetailRowHeight > 0 Then
                cellBounds.Y = e.Bounds.Y + 40
                cellBounds.Height = row.EffectivePreDetailRowHeight
            End If

        End If
    End Sub

    ''' <summary>
    ''' Any non-empty text is valid, so this validator only enforces that required fields were
    ''' filled.
    ''' </summary>
    Private Sub SuperValidator1_CustomValidatorValidateValue(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.Validator.ValidateValueEventArgs) Handles SuperValidator1.CustomValidatorValidateValue
        If e.ControlToValidate.Text <> "" Then
            e.IsValid = True
            Exit Sub
        End If
        e.IsValid = False
        Exit Sub
    End Sub

    ''' <summary>
    ''' Collects the invoice RTF of every record without the collective-invoice marker and opens
    ''' them as one document: the first is loaded and the rest are appended. An append failure is
    ''' reported for each file but the remaining files are still tried. If the first load fails,
    ''' nothing is appended.
    ''' </summary>
    Private Sub BelegeDruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BelegeDruckenToolStripMenuItem.Click
        Dim i As Integer
        Dim Files(-1) As String
        Dim lastFile As Integer = 0
        For i = 0 To rechng.Length - 1
            If rechng(i).empfaenger.EMail <> "__Sammelrechnung__" Then
                ReDim Preserve Files(lastFile)
                Files(lastFile) = rechng(i).Path & "Rechnung_" & rechng(i).Rechng_Nr.ToString & ".rtf"
                lastFile = lastFile + 1
            End If
        Next
        Dim Frm As TX_Text_Control_Words_Express.FormMain = New TX_Text_Control_Words_Express.FormMain
        Frm.Show()
        If Files.Length > 0 Then
            If Frm.SetFileToLoad(Files(0)) Then

                For i = 1 To Files.Length - 1
                    If Not Frm.appendFile(Files(i)) Then
                        Me.UserErr("Fehler beim Laden der Rechnungsdatei." & vbCrLf & " Die Datei ist möglicherweise nicht vorhanden, oder wird von einem anderen Prozess blockiert!", "Dateifehler")
                    End If
                Next
            Else
                Me.UserErr("Fehler beim Laden der Rechnungsdatei." & vbCrLf & " Die Datei ist möglicherweise nicht vorhanden, oder wird von einem anderen Prozess blockiert!", "Dateifehler")
            End If

        Else
            Me.UserErr("Keine Rechnungen zum Drucken gefunden!", "Dateifehler")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the invoice printout, using the Begleitschein_&lt;invoice number&gt;.rtf names,
    ''' so the files must have been saved under the record's invoice number.
    ''' </summary>
    Private Sub BegleitscheineDruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BegleitscheineDruckenToolStripMenuItem.Click
        Dim i As Integer
        Dim Files(-1) As String
        Dim lastFile As Integer = 0
        For i = 0 To rechng.Length - 1
            If rechng(i).empfaenger.EMail <> "__Sammelrechnung__" Then
                ReDim Preserve Files(lastFile)
                Files(lastFile) = rechng(i).Path & "Begleitschein_" & rechng(i).Rechng_Nr.ToString & ".rtf"
                lastFile = lastFile + 1
            End If
        Next
        Dim Frm As TX_Text_Control_Words_Express.FormMain = New TX_Text_Control_Words_Express.FormMain
        Frm.Show()
        If Files.Length > 0 Then
            If Frm.SetFileToLoad(Files(0)) Then

                For i = 1 To Files.Length - 1
                    If Not Frm.appendFile(Files(i)) Then
                        Me.UserErr("Fehler beim Laden des Begleitscheins." & vbCrLf & " Die Datei ist möglicherweise nicht vorhanden, oder wird von einem anderen Prozess blockiert!", "Dateifehler")
                    End If
                Next
            Else
                Me.UserErr("Fehler beim Laden der Begleitscheins." & vbCrLf & " Die Datei ist möglicherweise nicht vorhanden, oder wird von einem anderen Prozess blockiert!", "Dateifehler")
            End If

        Else
            Me.UserErr("Keine Begleitscheins zum Drucken gefunden!", "Dateifehler")
        End If
    End Sub

    ''' <summary>
    ''' Loads a previously serialized billing case from an XML file chosen by the user and continues
    ''' the workflow at the SaveDTA step. This restarts saving from a stored state instead of
    ''' reading prescriptions anew.
    ''' </summary>
    Private Sub ToolStripButtonLaden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonLaden.Click

        'Choose a XML file to load
        Dim EDI_Path As String = ""
        Dim EDI_File As String = ""

        Dim o_OpenFileDlg As New OpenFileDialog
        o_OpenFileDlg.Title = "Abrechnungsfall auswählen"
        o_OpenFileDlg.InitialDirectory = "C:\"
        o_OpenFileDlg.Filter = "Abrechnungsfall (*xml) |*.xml"
        o_OpenFileDlg.FilterIndex = 1
        o_OpenFileDlg.InitialDirectory = ("C:\")
        'Configure Multi-selection possibility
        o_OpenFileDlg.RestoreDirectory = True
        o_OpenFileDlg.Multiselect = False

        If o_OpenFileDlg.ShowDialog = DialogResult.OK Then
            EDI_File = System.IO.Path.GetFileName(o_OpenFileDlg.FileName).ToString
            EDI_Path = System.IO.Path.GetDirectoryName(o_OpenFileDlg.FileName).ToString

            ' A trailing backslash is added because deserialize joins folder and file name without
            ' a separator.
            multi302.rechng = deserialize(EDI_Path & "\", EDI_File)

            If multi302.rechng.Length = 0 Then
                ToolStripStatusLabel1.Text = "keine Verordnungen gefunden"
                ToolStripStatusLabel1.Visible = True
            End If
            multi302.ShowRezepte()
            If multi302.rechng.Length > 0 Then
                ToolStripButtonDTA.Enabled = True
                StepItem1.Value = 100
            End If
            SetNextStep(eNextStep.SaveDTA)

        End If

    End Sub

    ''' <summary>
    ''' Runs the first five steps in order without sending or printing. The steps return nothing, so
    ''' each later one runs even when the step before it stopped early; saving needs a created list.
    ''' </summary>
    Private Sub ButtonAuto_Click(sender As Object, e As EventArgs) Handles ButtonAuto.Click
        CreateList()
        ' The DTA button is enabled only after the list was built successfully. A failed or empty
        ' CreateList leaves it disabled, so nothing else runs.
        If Not ToolStripButtonDTA.Enabled Then
            Exit Sub
        End If
        saveDTA()
        createBegleitschein()
        createUrbeleg()
        signAndEnvelope()
    End Sub
End Class
