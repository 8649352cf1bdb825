''' <summary>
''' Lets the user pick a target folder, copies four RTF templates from the initFiles folder under
''' Jalnevan.EXEC_PATH into it, and then records each template and its placeholder mappings in the
''' database. ButtonX1_Click validates the form and calls copyTemplates, and it calls install only
''' if every copy succeeded. Both copyTemplates and install read the folder from TextBoxX1.Text, so
''' the two steps always work on the same location. install inserts each template's Formulare row
''' first and passes the Integer that insertTemplate returns as IDX_Formulare to every Property row
''' for that template. Progress and error messages go to RichTextBox2 through printOutputWindow.
''' </summary>
Public Class FormInstallTemplates
    Private Sub FormInstallTemplates_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' The custom button on the folder text box opens a folder picker. If the dialog is cancelled,
    ''' path stays empty, so the text box is cleared rather than keeping its old value.
    ''' </summary>
    Private Sub TextBoxX1_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxX1.ButtonCustomClick
        Dim path As String = ""

        Dim FolderBrowserDialog1 As New System.Windows.Forms.FolderBrowserDialog


        FolderBrowserDialog1.ShowNewFolderButton = True

        If (FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            path = FolderBrowserDialog1.SelectedPath
        End If

        TextBoxX1.Text = path
    End Sub

    ''' <summary>
    ''' Appends msg exactly as given and scrolls to the caret so the newest output stays in view.
    ''' </summary>
    Public Sub printOutputWindow(msg As String)
        RichTextBox2.AppendText(msg)
        RichTextBox2.ScrollToCaret()
    End Sub

    ''' <summary>
    ''' Each value is wrapped in single quotes, and any quote inside it is doubled, so O'Hara
    ''' becomes 'O''Hara' as an SQL string literal. The column names and inserts must stay in the
    ''' same order. The function returns whatever insertIntoSql returns, and install uses that
    ''' number as the template's IDX_Formulare.
    ''' </summary>
    Private Function insertTemplate(path As String, file As String, useFor As String) As Integer
        Dim columns() As String = {"Path", "Name", "UseFor"}
        Dim inserts(2) As String

        inserts(0) = "'" & Replace(path, "'", "''") & "'"
        inserts(1) = "'" & Replace(file, "'", "''") & "'"
        inserts(2) = "'" & Replace(useFor, "'", "''") & "'"

        Return sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Formulare]", columns, inserts)
    End Function

    ''' <summary>
    ''' FormularIDX is written as a bare number. name and link are only wrapped in quotes and are
    ''' otherwise inserted as given. The Integer result of insertIntoSql is discarded by Call.
    ''' </summary>
    Private Sub insertProperty(FormularIDX As Integer, name As String, link As String)

        Dim columns() As String = {"IDX_Formulare", "Name", "LinkTo"}
        Dim inserts(2) As String


        inserts(0) = FormularIDX.ToString
        inserts(1) = "'" & name & "'"
        inserts(2) = "'" & link & "'"

        Call sql.SQL.insertIntoSql("Minezo", "[ALGE].[dbo].[Property]", columns, inserts)
    End Sub

    ''' <summary>
    ''' For each template, the Formulare row is inserted before its Property rows, because those
    ''' rows need the index it returns. FoermularIDX is overwritten for each new template. The same
    ''' placeholder name can link to different data in different templates, for example RG:Name
    ''' links to Rechnungsteller:Name for Ausfallrechnung but to Empfaenger:Name for Kassenrechnung.
    ''' Each row is tied to its template through IDX_Formulare.
    ''' </summary>
    Private Sub install()

        ' Validation runs again here, so nothing is inserted if the form becomes invalid, even
        ' when install is reached.
        If Me.SuperValidator1.Validate Then 'only run if everything is correct...


            Dim installLocation = TextBoxX1.Text


            Dim exe_path As String = Jalnevan.EXEC_PATH

            Dim FoermularIDX As Integer = 0 'temp ID
            Me.printOutputWindow("Installiere Template Ausfallrechnung")

            ' The stored Path must match the destination file that copyTemplates writes, which is
            ' installLocation plus a backslash plus the same file name.
            FoermularIDX = Me.insertTemplate(installLocation & "\Ausfallrechnung.rtf", "Ausfallrechnung.rtf", "Ausfallrechnung")
            'insert Database Entries for Ausfallrechnung
            Call insertProperty(FoermularIDX, "RG:Vorname", "Rechnungsteller:Vorname")
            Call insertProperty(FoermularIDX, "RG:Name", "Rechnungsteller:Name")
            Call insertProperty(FoermularIDX, "RG:Strasse", "Rechnungsteller:Strasse")
            Call insertProperty(FoermularIDX, "RG:PLZ", "Rechnungsteller:PLZ")
            Call insertProperty(FoermularIDX, "RG:Ort", "Rechnungsteller:Ort")

            Call insertProperty(FoermularIDX, "E:Vorname", "Empfaenger:Vorname")
            Call insertProperty(FoermularIDX, "E:Name", "Empfaenger:Name")
            Call insertProperty(FoermularIDX, "E:Strasse", "Empfaenger:Strasse")
            Call insertProperty(FoermularIDX, "E:PLZ", "Empfaenger:PLZ")
            Call insertProperty(FoermularIDX, "E:Ort", "Empfaenger:Ort")

            Call insertProperty(FoermularIDX, "Datum", "Rechnung:Datum")
            Call insertProperty(FoermularIDX, "Nummer", "Rechnung:Nummer")

            ' Names with a leading asterisk are stored with the asterisk in both Name and LinkTo
            ' as plain text.
            Call insertProperty(FoermularIDX, "*R:Pos", "*R:Pos")
            Call insertProperty(FoermularIDX, "*R:Menge", "*R:Menge")
            Call insertProperty(FoermularIDX, "*R:Leistung", "*R:Leistung")
            Call insertProperty(FoermularIDX, "*R:Beschr", "*R:Beschr")
            Call insertProperty(FoermularIDX, "*R:Epreis", "*R:Epreis")
            Call insertProperty(FoermularIDX, "*R:Gpresi", "*R:Gpresi")
            Call insertProperty(FoermularIDX, "R:GesamtNetto", "R:GesamtNetto")
            Call insertProperty(FoermularIDX, "R:GesamtMehrwert", "R:GesamtMehrwertst")
            Call insertProperty(FoermularIDX, "R:GesamtBrutto", "R:GesamtBrutto")



            'Begleitschein
            Me.printOutputWindow("Installiere Template Begleitschein")
            ' Begleitschein links its placeholders only to Begleitschein:-prefixed data.
            FoermularIDX = Me.insertTemplate(installLocation & "\Begleitschein.rtf", "Begleitschein.rtf", "Begleitschein")

            Call insertProperty(FoermularIDX, "Rechnungsnummer", "Begleitschein:Rechnungsnummer")
            Call insertProperty(FoermularIDX, "Rechnungsdatum", "Begleitschein:Rechnungsdatum")
            Call insertProperty(FoermularIDX, "Anzahl_Anlagen", "Begleitschein:Anzahl_Anlagen")

            Call insertProperty(FoermularIDX, "Anrede", "Begleitschein:Anrede_Adresse")
            Call insertProperty(FoermularIDX, "Kasse", "Begleitschein:Name_Adresse")
            Call insertProperty(FoermularIDX, "Strasse", "Begleitschein:Strasse_Adresse")
            Call insertProperty(FoermularIDX, "PLZ", "Begleitschein:PLZ_Adresse")
            Call insertProperty(FoermularIDX, "Ort", "Begleitschein:Ort_Adresse")

            Call insertProperty(FoermularIDX, "IK_Kasse", "Begleitschein:IK_Kasse")
            Call insertProperty(FoermularIDX, "Name_Kasse", "Begleitschein:Name_Kasse")

            Call insertProperty(FoermularIDX, "Name_LE", "Begleitschein:Name_LE")
            Call insertProperty(FoermularIDX, "Vorname_LE", "Begleitschein:Vorname_LE")
            Call insertProperty(FoermularIDX, "Strasse_LE", "Begleitschein:Strasse_LE")
            Call insertProperty(FoermularIDX, "PLZ_LE", "Begleitschein:PLZ_LE")
            Call insertProperty(FoermularIDX, "Ort_LE", "Begleitschein:Ort_LE")
            Call insertProperty(FoermularIDX, "IK_LE", "Begleitschein:IK_LE")


            'Kassenrechnung
            Me.printOutputWindow("Installiere Template Kassenrechnung")
            ' The file name here is Kassenrechnung2.rtf, while UseFor is Kassenrechnung. Path and
            ' Name must keep the numbered file name that copyTemplates copies.
            FoermularIDX = Me.insertTemplate(installLocation & "\Kassenrechnung2.rtf", "Kassenrechnung2.rtf", "Kassenrechnung")


            Call insertProperty(FoermularIDX, "AbsenderName1", "Rechnungsteller:Vorname")
            Call insertProperty(FoermularIDX, "AbsenderName2", "Rechnungsteller:Name")
            Call insertProperty(FoermularIDX, "AbsenderStrasse", "Rechnungsteller:Strasse")
            Call insertProperty(FoermularIDX, "AbsenderPLZ", "Rechnungsteller:PLZ")
            Call insertProperty(FoermularIDX, "AbsenderOrt", "Rechnungsteller:Ort")

            Call insertProperty(FoermularIDX, "RG:Name", "Empfaenger:Name")
            Call insertProperty(FoermularIDX, "RG:Strasse", "Empfaenger:Strasse")
            Call insertProperty(FoermularIDX, "RG:PLZ", "Empfaenger:PLZ")
            Call insertProperty(FoermularIDX, "RG:Ort", "Empfaenger:Ort")

            Call insertProperty(FoermularIDX, "Datum", "Rechnung:Datum")

            Call insertProperty(FoermularIDX, "Nummer", "Rechnung:Nummer")


            Call insertProperty(FoermularIDX, "*Patient", "*Leistung:Patient")
            Call insertProperty(FoermularIDX, "*Position", "*Leistung:Pos")
            Call insertProperty(FoermularIDX, "*Anzahl", "*Leistung:Anzahl")
            Call insertProperty(FoermularIDX, "*Preis", "*Leistung:EPreis")
            Call insertProperty(FoermularIDX, "*Gesamt", "*Leistung:GPreis")
            Call insertProperty(FoermularIDX, "*Zuzahlung", "*Leistung:Zuzahlung")
            Call insertProperty(FoermularIDX, "*Netto", "*Leistung:Netto")

            Call insertProperty(FoermularIDX, "R:GesamtNetto", "Rechnung:GesamtNetto")
            Call insertProperty(FoermularIDX, "R:GesamtMehrwert", "Rechnung:GesamtMehrwertst")
            Call insertProperty(FoermularIDX, "R:GesamtBrutto", "Rechnung:GesamtBrutto")

            Call insertProperty(FoermularIDX, "Steuernummer", "Rechnungsteller:Steuernummer")

            'Privatrechnung
            Me.printOutputWindow("Installiere Template Privatrechnung")

            ' Privatrechnung uses the same mappings as Kassenrechnung except that it has no
            ' *Zuzahlung row.
            FoermularIDX = Me.insertTemplate(installLocation & "\Privatrechnung.rtf", "Privatrechnung.rtf", "Privatrechnung")

            Call insertProperty(FoermularIDX, "AbsenderName1", "Rechnungsteller:Vorname")
            Call insertProperty(FoermularIDX, "AbsenderName2", "Rechnungsteller:Name")
            Call insertProperty(FoermularIDX, "AbsenderStrasse", "Rechnungsteller:Strasse")
            Call insertProperty(FoermularIDX, "AbsenderPLZ", "Rechnungsteller:PLZ")
            Call insertProperty(FoermularIDX, "AbsenderOrt", "Rechnungsteller:Ort")

            Call insertProperty(FoermularIDX, "RG:Name", "Empfaenger:Name")
            Call insertProperty(FoermularIDX, "RG:Strasse", "Empfaenger:Strasse")
            Call insertProperty(FoermularIDX, "RG:PLZ", "Empfaenger:PLZ")
            Call insertProperty(FoermularIDX, "RG:Ort", "Empfaenger:Ort")

            Call insertProperty(FoermularIDX, "Datum", "Rechnung:Datum")

            Call insertProperty(FoermularIDX, "Nummer", "Rechnung:Nummer")


            Call insertProperty(FoermularIDX, "*Patient", "*Leistung:Patient")
            Call insertProperty(FoermularIDX, "*Position", "*Leistung:Pos")
            Call insertProperty(FoermularIDX, "*Anzahl", "*Leistung:Anzahl")
            Call insertProperty(FoermularIDX, "*Preis", "*Leistung:EPreis")
            Call insertProperty(FoermularIDX, "*Gesamt", "*Leistung:GPreis")
            Call insertProperty(FoermularIDX, "*Netto", "*Leistung:Netto")

            Call insertProperty(FoermularIDX, "R:GesamtNetto", "Rechnung:GesamtNetto")
            Call insertProperty(FoermularIDX, "R:GesamtMehrwert", "Rechnung:GesamtMehrwertst")
            Call insertProperty(FoermularIDX, "R:GesamtBrutto", "Rechnung:GesamtBrutto")

            Call insertProperty(FoermularIDX, "Steuernummer", "Rechnungsteller:Steuernummer")


        End If

    End Sub

    ''' <summary>
    ''' Returns False at the first copy that fails. Files copied before that point stay in place.
    ''' </summary>
    Private Function copyTemplates() As Boolean

        ' Reads the same text box that install reads, so both steps target the same folder.
        Dim installLocation = TextBoxX1.Text

        Dim exe_path As String = Jalnevan.EXEC_PATH

        'Copy Ausfallrechnung
        Me.printOutputWindow("Kopiere Templates nach " & installLocation)
        ' Source templates are taken from the initFiles subfolder of Jalnevan.EXEC_PATH.
        Dim copySrc As String = exe_path & "\initFiles\Ausfallrechnung.rtf"
        Dim copyDst As String = installLocation & "\Ausfallrechnung.rtf"
        Try
            ' Any exception, such as a missing source file or a destination that cannot be
            ' written, makes the whole function return False at once.
            FileCopy(copySrc, copyDst)
        Catch ex As Exception
            Return False
        End Try

        copySrc = exe_path & "\initFiles\Begleitschein.rtf"
        copyDst = installLocation & "\Begleitschein.rtf"
        Try
            FileCopy(copySrc, copyDst)
        Catch ex As Exception
            Return False
        End Try

        ' Files are copied in a different order than install registers them. This does not matter,
        ' because install only runs after all four copies have succeeded.
        copySrc = exe_path & "\initFiles\Privatrechnung.rtf"
        copyDst = installLocation & "\Privatrechnung.rtf"
        Try
            FileCopy(copySrc, copyDst)
        Catch ex As Exception
            Return False
        End Try

        copySrc = exe_path & "\initFiles\Kassenrechnung2.rtf"
        copyDst = installLocation & "\Kassenrechnung2.rtf"
        Try
            FileCopy(copySrc, copyDst)
        Catch ex As Exception
            Return False
        End Try

        Return True

    End Function

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        ' If validation fails, the handler stops here and nothing is copied or inserted.
        If Not Me.SuperValidator1.Validate Then Return
        ' Database rows are written only after all four files were copied, so no row from this run
        ' points to a file that was not copied.
        If copyTemplates() Then
            'now insert the current Properties:

            Call install()

        Else
            ' No database rows have been written at this point. Files copied before the failing
            ' one stay in the target folder.
            printOutputWindow("Die Templates konnten nicht kopiert werden.")
            printOutputWindow("Der Vorgang wurde abgebrochen!")

        End If
    End Sub


End Class
