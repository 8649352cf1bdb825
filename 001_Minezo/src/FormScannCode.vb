''' <summary>
''' Turns a prescription number into a jump to a related record. The number is the IDX of a row in
''' Behandlungen_ERGO_64, and each show method reads one column of that row through
''' runSelectAtomicSql and opens the matching MDI child form via mainForm. Each of the five buttons
''' parses the text box, calls one show method, then clears the box and closes the dialog. The two
''' ProccessPreSelection overloads consult the user settings first and show this dialog modally only
''' when no setting is enabled. Parse and lookup failures are reported to the user through UserErr
''' and are not rethrown.
''' </summary>
Public Class FormScannCode

    ''' <summary>
    ''' All five button handlers share this pattern and differ only in the show method they call; an
    ''' invalid number leaves the dialog open with its text so the user can correct it.
    ''' </summary>
    Private Sub ButtonXAkte_Click(sender As Object, e As EventArgs) Handles ButtonXAkte.Click
        Dim code As Integer

        Try
            ' Convert.ToInt32 accepts surrounding whitespace and leading zeros, so " 00123 " gives
            ' 123, while "12a", an empty box or a value beyond Int32 range throws and lands in the
            ' Catch.
            code = Convert.ToInt32(TextBoxX1.Text)
        Catch ex As Exception
            UserErr("Keine gültige Rezeptnummer", "Barcode Fehler")
            Exit Sub
        End Try

        showAkte(code)
        ' The box is cleared and the form closed only after the target form has been opened or an
        ' error shown by showAkte.
        TextBoxX1.Text = ""
        Me.Close()
    End Sub

    Private Sub ButtonXVerordnung_Click(sender As Object, e As EventArgs) Handles ButtonXVerordnung.Click
        Dim code As Integer

        Try
            code = Convert.ToInt32(TextBoxX1.Text)
        Catch ex As Exception
            UserErr("Keine gültige Rezeptnummer", "Barcode Fehler")
            Exit Sub
        End Try

        showVerordnung(code)
        TextBoxX1.Text = ""
        Me.Close()
    End Sub

    Private Sub ButtonXPatient_Click(sender As Object, e As EventArgs) Handles ButtonXPatient.Click
        Dim code As Integer

        Try
            code = Convert.ToInt32(TextBoxX1.Text)
        Catch ex As Exception
            UserErr("Keine gültige Rezeptnummer", "Barcode Fehler")
            Exit Sub
        End Try

        showPatient(code)
        TextBoxX1.Text = ""
        Me.Close()
    End Sub

    Private Sub ButtonXArzt_Click(sender As Object, e As EventArgs) Handles ButtonXArzt.Click
        Dim code As Integer

        Try
            code = Convert.ToInt32(TextBoxX1.Text)
        Catch ex As Exception
            UserErr("Keine gültige Rezeptnummer", "Barcode Fehler")
            Exit Sub
        End Try

        showArzt(code)
        TextBoxX1.Text = ""
        Me.Close()
    End Sub

    Private Sub ButtonXKasse_Click(sender As Object, e As EventArgs) Handles ButtonXKasse.Click
        Dim code As Integer

        Try
            code = Convert.ToInt32(TextBoxX1.Text)
        Catch ex As Exception
            UserErr("Keine gültige Rezeptnummer", "Barcode Fehler")
            Exit Sub
        End Try

        showKasse(code)
        TextBoxX1.Text = ""
        Me.Close()
    End Sub

    Public Sub showVerordnung(ByVal Code As Integer)
        Dim SQLString As String
        Dim xHMVTyp As String

        ' For Code 4711 the query becomes "... Where IDX = 4711"; the value is an Integer, so only
        ' digits and a sign can reach the SQL text.
        SQLString = "SELECT [HMVTyp]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " + Code.ToString

        xHMVTyp = sql.SQL.runSelectAtomicSql("Minezo", SQLString)

        ' In Visual Basic a Nothing string compares equal to "", so this test also catches a
        ' missing row; a single blank is treated as not found too.
        If xHMVTyp = " " Or xHMVTyp = "" Or xHMVTyp Is Nothing Then
            UserErr("Die Verordnung konnte nicht gefunden werden", "Fehler")
            Exit Sub
        End If

        ' A type value not listed here matches no Case, so nothing opens and no message is shown.
        Select Case xHMVTyp
            Case "18"
                ' Each target form is opened as an MDI child first and then told which record to
                ' preselect.
                mainForm.openMdiChildForm(FormHMV18)
                FormHMV18.presetGrid(Code)
            Case "13"
                mainForm.openMdiChildForm(FormHMV13)
                FormHMV13.presetGrid(Code)
            Case "14"
                mainForm.openMdiChildForm(FormHMV14)
                FormHMV14.presetGrid(Code)
            Case "3"
                mainForm.openMdiChildForm(FormHMVPrivat)
                FormHMVPrivat.presetGrid(Code)
            Case "4"
                mainForm.openMdiChildForm(FormHMVBarverkauf)
                FormHMVBarverkauf.presetGrid(Code)
        End Select

    End Sub

    Private Sub showPatient(ByVal Code As Integer)
        Dim SQLString As String
        Dim xPatient_IDX As String
        Dim xpIDX As Integer

        SQLString = "SELECT [Patient] FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " + Code.ToString

        xPatient_IDX = sql.SQL.runSelectAtomicSql("Minezo", SQLString)

        If xPatient_IDX = " " Or xPatient_IDX = "" Or xPatient_IDX Is Nothing Then
            UserErr("Die Verordnung konnte nicht gefunden werden", "Fehler")
            Exit Sub
        End If

        ' If Patient is not an integer, the exception is caught, nothing opens and an error
        ' message is shown.
        Try
            xpIDX = Convert.ToInt32(xPatient_IDX)

            mainForm.openMdiChildForm(FormPatienten)
            FormPatienten.presetGrid(xpIDX)
        Catch ex As Exception
            UserErr(ex.Message, "Fehler")
        End Try

    End Sub

    Private Sub showArzt(ByVal Code As Integer)
        Dim SQLString As String
        Dim xArzt_IDX As String
        Dim xaIDX As Integer

        SQLString = "SELECT [Arzt]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " + Code.ToString

        xArzt_IDX = sql.SQL.runSelectAtomicSql("Minezo", SQLString)

        If xArzt_IDX = " " Or xArzt_IDX = "" Or xArzt_IDX Is Nothing Then
            UserErr("Die Verordnung konnte nicht gefunden werden", "Fehler")
            Exit Sub
        End If

        Try
            xaIDX = Convert.ToInt32(xArzt_IDX)

            mainForm.openMdiChildForm(FormAerzte)
            FormAerzte.presetGrid(xaIDX)
        Catch ex As Exception
            UserErr(ex.Message, "Fehler")
        End Try

    End Sub

    Private Sub showKasse(ByVal Code As Integer)
        Dim SQLString As String
        Dim xPatient_IDX As String
        Dim xKasse As String
        Dim xpIDX As Integer

        ' The cost carrier is reached in two steps: the treatment row gives the patient number,
        ' which is then looked up as Satz_Nr in Patienten.
        SQLString = "SELECT [Patient]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " + Code.ToString

        xPatient_IDX = sql.SQL.runSelectAtomicSql("Minezo", SQLString)

        If xPatient_IDX = " " Or xPatient_IDX = "" Or xPatient_IDX Is Nothing Then
            UserErr("Die Verordnung konnte nicht gefunden werden", "Fehler")
            Exit Sub
        End If

        Try
            xpIDX = Convert.ToInt32(xPatient_IDX)

            SQLString = "SELECT [Kasse] FROM [DALDEMEX].[dbo].[Patienten] Where Satz_Nr = " + xpIDX.ToString

            ' Unlike the other targets, the Kasse value is handed to presetGrid as the returned
            ' string without conversion or an empty check.
            xKasse = sql.SQL.runSelectAtomicSql("Minezo", SQLString)

            mainForm.openMdiChildForm(FormKrankenkassen)
            FormKrankenkassen.presetGrid(xKasse)
        Catch ex As Exception
            UserErr(ex.Message, "Fehler")
        End Try
    End Sub

    Private Sub showAkte(ByVal Code As Integer)
        Dim SQLString As String
        Dim xPatient_IDX As String
        Dim xpIDX As Integer

        SQLString = "SELECT [Patient]  FROM [DALDEMEX].[dbo].[Behandlungen_ERGO_64] Where IDX = " + Code.ToString

        xPatient_IDX = sql.SQL.runSelectAtomicSql("Minezo", SQLString)

        If xPatient_IDX = " " Or xPatient_IDX = "" Or xPatient_IDX Is Nothing Then
            UserErr("Die Verordnung konnte nicht gefunden werden", "Fehler")
            Exit Sub
        End If

        Try
            xpIDX = tools.tools.saveCastToInteger(xPatient_IDX)


            ' Here the order is reversed: the patient index is set and reload called before the
            ' form is brought up, so the record is loaded by the time it appears.
            FormPKartei.Patient_IDX = xpIDX
            FormPKartei.reload()
            mainForm.openMdiChildForm(FormPKartei)

        Catch ex As Exception
            UserErr(ex.Message, "Fehler")
        End Try
    End Sub

    Public Sub ProccessPreSelection()
        Dim code As Integer

        Try
            code = Convert.ToInt32(TextBoxX1.Text)
        Catch ex As Exception
            UserErr("Keine gültige Rezeptnummer", "Barcode Fehler")
            Exit Sub
        End Try

        ' Settings are checked in a fixed order and the first enabled one wins; for example, with
        ' both ScannShowPatient and ScannShowKasse on, only the patient form opens.
        If My.Settings.ScannShowVerordnung = True Then
            showVerordnung(code)
            Exit Sub
        End If

        If My.Settings.ScannShowPatient = True Then
            showPatient(code)
            Exit Sub
        End If

        If My.Settings.ScannShowArzt = True Then
            showArzt(code)
            Exit Sub
        End If

        If My.Settings.ScannShowKasse = True Then
            showKasse(code)
            Exit Sub
        End If

        If My.Settings.ScannShowAkte = True Then
            showAkte(code)
            Exit Sub
        End If

        ' With no setting enabled, the user chooses the target with the buttons; ShowDialog blocks
        ' until one of them closes the form.
        Me.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same priority as the parameterless overload, but the number is already an Integer, so no
    ''' parsing or barcode error can occur here.
    ''' </summary>
    Public Sub ProccessPreSelection(ByVal code As Integer)

        If My.Settings.ScannShowVerordnung = True Then
            showVerordnung(code)
            Exit Sub
        End If

        If My.Settings.ScannShowPatient = True Then
            showPatient(code)
            Exit Sub
        End If

        If My.Settings.ScannShowArzt = True Then
            showArzt(code)
            Exit Sub
        End If

        If My.Settings.ScannShowKasse = True Then
            showKasse(code)
            Exit Sub
        End If

        If My.Settings.ScannShowAkte = True Then
            showAkte(code)
            Exit Sub
        End If

        ' The code is written into the text box so that the buttons, which parse TextBoxX1, act on
        ' this number once the dialog opens.
        TextBoxX1.Text = code.ToString
        Me.ShowDialog()
    End Sub

    Private Sub FormScannCode_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
