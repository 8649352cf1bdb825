' Loads, edits, validates, filters, saves and deletes patient records for the patient form,
' working on the typed dataset tables behind PatientenBindingSource and the SuperGrid. Saving goes
' through updateManager via SaveData, whose result decides whether the change status is cleared,
' shown again, or the tables are refilled. Deleting a patient first saves the row deletion and
' only then removes dependent treatment, remedy and appointment rows by direct SQL. Changing the
' current record or the private-patient and billing-recipient checkboxes re-evaluates which input
' controls are enabled, so these handlers share the same checkbox and combo box state.
Imports tools

Partial Public Class FormPatienten
    Inherits DevComponents.DotNetBar.Office2007Form
    Implements DALDEMEXForm


#Region "Form handler"
    Public Sub loadData()
        Try
            VRechtskreisTableAdapter.Fill(ERGO32_2014DataSet.VRechtskreis)
            VFreiTableAdapter.Fill(ERGO32_2014DataSet.VFrei)
            VStatusTableAdapter.Fill(ERGO32_2014DataSet.VStatus)
            KrankenkassenTableAdapter.Fill(ERGO32_2014DataSet.Krankenkassen)
            BenutzerTableAdapter.Fill(Jalnevan32DataSet.Benutzer)

            'Tabelle wird zum Schluss gefüllt, damit die Filterbedingung abgearbeitet werden kann!!!
            PatientenTableAdapter.Fill(ERGO32_2014DataSet.Patienten)
        Catch ex As Exception
            ' Any failure in any Fill call stops the remaining fills, so the patient table may
            ' stay unfilled when a lookup table fails.
            UserMessageDataSetFillException(ex)
        End Try
    End Sub

    Private Sub FormPatienten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        loadData()
        SetCheckBoxRgEmpf()

        Me.Invalidate()
        setTableTextLength()
        ' Zero means no default therapist is configured; otherwise the column default makes each
        ' newly added patient row start with that therapist.
        If My.Settings.PatientDefaultTherapeutIfdnr <> 0 Then
            ERGO32_2014DataSet.Patienten.TherapeutColumn.DefaultValue = My.Settings.PatientDefaultTherapeutIfdnr
        End If
        Exit Sub


    End Sub

    Public Function SaveData() As DBUpdateHandlerPatienten.eUpdateResult

        ' Nothing gives the enum its zero value, so if UpdateDatabase throws, result stays zero
        ' and the zero check below shows the change status instead of clearing it.
        Dim result As DBUpdateHandlerPatienten.eUpdateResult = Nothing

        Try
            result = updateManager.UpdateDatabase()

        Catch ex As Exception
            log("FormPatienten:" & GetExecutingMethodName(ex) & "::", ex.ToString)

        End Try


        If result = DBUpdateHandlerPatienten.eUpdateResult.OK Then
            clearDataChangeStatus()
        End If

        If result = 0 Then
            showDataChangeStatus()
        End If
        If result = DBUpdateHandlerPatienten.eUpdateResult.Abgebrochen Then
            showDataChangeStatus()
        End If
        ' On Refresh all tables are refilled from the database before the change status is
        ' cleared, so the grid shows the stored state rather than the local edits.
        If result = DBUpdateHandlerPatienten.eUpdateResult.Refresh Then
            loadData()
            clearDataChangeStatus()

        End If
        Return result

    End Function

    Private Sub SuperGridControl1_DataBindingComplete(sender As Object, e As DevComponents.DotNetBar.SuperGrid.GridDataBindingCompleteEventArgs) Handles SuperGridControl1.DataBindingComplete
        ' Runs after each grid rebind, so the edit buttons follow whether the grid has any rows.
        SetEdit()
    End Sub

    Public Sub presetGrid(patientIDX As Integer)

        Dim pos As Integer
        ' Find returns -1 when no row has this Satz_Nr; the current position is then left
        ' unchanged.
        pos = PatientenBindingSource.Find("Satz_Nr", patientIDX)
        If pos <> -1 Then
            PatientenBindingSource.Position = pos
        End If
    End Sub
#End Region

    Private Sub ToolStripButtonReload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonReload.Click
        loadData()
    End Sub

    Private Sub ToolStripButtonDelete_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonDelete.Click

        Dim keyVal As Integer
        Dim tmp As Object = Nothing

        FormTextYesNo.ShowDialog()
        If FormTextYesNo.ButtonResult = FormTextYesNo.EButtonResult.ButtonWeiter Then

            ' The key is read from column 0 of the active grid row; a missing row or a value that
            ' does not convert to Int32 both yield 0, which is then looked up like any other key.
            If SuperGrid.getActiveRowCellContent(SuperGridControl1, 0, tmp) Then
                Try
                    keyVal = Convert.ToInt32(tmp)
                Catch ex As Exception
                    keyVal = 0
                End Try

            Else
                keyVal = 0
            End If

            Dim delRow As ERGO32_2014DataSet.PatientenRow = ERGO32_2014DataSet.Patienten.FindBySatz_Nr(keyVal)
            If delRow IsNot Nothing Then
                ' Delete only marks the row; SaveData below writes it, and the dependent rows are
                ' removed only if that save returns OK.
                delRow.Delete()
            Else
                UserMessage("Es ist kein Datensatz zum Löschen ausgewählt." & vbCrLf &
                            "Bitte markieren Sie zunächst einen Patienten in der Tabelle", "Kein Datensatz ausgewählt")
                Exit Sub
            End If

            If SaveData() = DBUpdateHandlerPatienten.eUpdateResult.OK Then

                'verbundene Behandlungen löschen
                Dim sqlStr As String = "SELECT IDX FROM [dbo].[Behandlungen_ERGO_64] WHERE Patient = " & keyVal.ToString
                ' Treatment IDX values are collected before the DELETE, because afterwards the
                ' SELECT could no longer find them to reach their remedies.
                Dim _values = sql.SQL.runSelectSql("Minezo", sqlStr)

                sqlStr = "DELETE FROM [dbo].[Behandlungen_ERGO_64] WHERE Patient = " & keyVal.ToString
                sql.SQL.runUpdateAtomicSql("Minezo", sqlStr)


                'verbundene Heilmittel löschen

                If _values IsNot Nothing Then
                    For i = 0 To _values.Length - 1
                        ' Same order one level down: remedy IDX values for this treatment are read
                        ' before the remedies are deleted, so the appointments can still be
                        ' located.
                        sqlStr = "SELECT IDX FROM [dbo].[Heilmittel] WHERE Behandlung_IDX = " & _values(i)
                        Dim _values2 = sql.SQL.runSelectSql("Minezo", sqlStr)

                        sqlStr = "DELETE FROM [dbo].[Heilmittel] WHERE Behandlung_IDX = " & _values(i)
                        sql.SQL.runUpdateAtomicSql("Minezo", sqlStr)

                        'verbundene Arzttermine löschen

                        If _values2 IsNot Nothing Then
                            For k As Integer = 0 To _values2.Length - 1

                                ' Appointment rows are matched by Behandlung_IDX against the
                                ' remedy IDX values collected above.
                                sqlStr = "DELETE FROM [dbo].[Termin] WHERE Behandlung_IDX = " & _values2(k)
                                sql.SQL.runUpdateAtomicSql("Minezo", sqlStr)

                            Next
                        End If

                    Next
                End If

            End If
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        AnredeTextBoxX.Focus()
        ' A new record always starts as non-private, which in turn enables the insurance fields
        ' through the checkbox handler.
        PrivatpatientCheckBox.Checked = False
        enableEdit()
    End Sub

    Private Sub PatientenBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientenBindingNavigatorSaveItem.Click

        Dim ValumeValid As Boolean
        Dim RgEmpfValid As Boolean
        Dim VersicherungValid As Boolean
        Dim BefreiungValid As Boolean
        Dim RegExAnfValid As Boolean
        Dim RegExEndValid As Boolean

        ' The two leading/trailing-space validators run only when SuperValidator1 passes;
        ' otherwise their flags stay False, which blocks the save anyway.
        If SuperValidator1.Validate Then
            ValumeValid = True
            If SuperValidatorRegExLeerzeichenAnfang.Validate Then
                RegExAnfValid = True
            Else
                RegExAnfValid = False
            End If

            If SuperValidatorRegExLeerzeichenEnde.Validate Then
                RegExEndValid = True
            Else
                RegExEndValid = False
            End If

        Else
            ValumeValid = False
        End If

        ' The second validator is checked only when CheckBox1 is ticked, matching
        ' SetCheckBoxRgEmpf, which enables GroupBox1 only in that case.
        If CheckBox1.Checked Then
            If SuperValidator2.Validate Then
                RgEmpfValid = True
            Else
                RgEmpfValid = False
            End If

        Else
            RgEmpfValid = True
        End If
        ' Insurance data is required only for non-private patients; private patients skip this
        ' validator.
        If PrivatpatientCheckBox.CheckState = CheckState.Unchecked Then
            If SuperValidatorVersicherung.Validate Then
                VersicherungValid = True
            Else
                VersicherungValid = False

            End If

        Else
            VersicherungValid = True

        End If

        Dim val = PrivatpatientCheckBox.CheckState
        Dim val2 = PrivatpatientCheckBox.Checked
        If PrivatpatientCheckBox.CheckState = CheckState.Unchecked Then
            ' The exemption validator runs only for a non-private patient whose Frei combo text is
            ' exactly "frei"; every other combination counts as valid.
            If ComboBoxExFrei.Text = "frei" Then
                If SuperValidatorBefreitab.Validate Then
                    BefreiungValid = True
                Else
                    BefreiungValid = False

                End If

            Else
                BefreiungValid = True

            End If
        Else
            BefreiungValid = True
        End If

        ' All six flags must be True; otherwise nothing is saved, and the validators themselves
        ' report the failing fields.
        If ValumeValid And RgEmpfValid And VersicherungValid And BefreiungValid And RegExAnfValid And RegExEndValid Then

            Try
                SaveData()
                setHighlightBefreiung(False)
            Catch ex As Exception
                UserErr(ex.ToString, "Datenbankfehler")
            End Try
        End If

    End Sub

#Region "DALDEMEX-Form implementation"
    Private Sub setTableTextLength() Implements DALDEMEXForm.setTableTextLength

        ' The lengths cap text input per grid column; Bemerkung's 200 matches the
        ' remaining-characters counter in BemerkungRichTextBoxEx_TextChanged.
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Anrede", 15)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Nachname", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Vorname", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Strasse", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "PLZ", 5)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Ort", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Telefon", 20)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Handy", 20)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Status", 4)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Kasse", 9)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Bemerkung", 200)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Mitgliedsnr", 12)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Anrede_2", 15)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Nachname_2", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Vorname_2", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Strasse_2", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "PLZ_2", 5)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Ort_2", 50)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Angehoer", 20)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Ost_West", 2)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "IKKostentr", 9)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Indikation", 12)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "DiagSchl", 12)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Geschlecht", 1)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Anschreiben", 100)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Anschreiben_2", 100)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Telefon_2", 20)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "Handy_2", 20)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "EMail", 100)
        SuperGrid.setCollumnTextLength(SuperGridControl1, "EMail_2", 100)

        SuperGrid.defaultInit(SuperGridControl1, My.Settings.Tabelle_Alternierend, My.Settings.Tabelle_Alternierend_Color)

    End Sub

    Public Sub disableEdit() Implements DALDEMEXForm.disableEdit
        PatientenBindingNavigatorSaveItem.Enabled = False
        ToolStripButtonDelete.Enabled = False

        ' GroupBox1 is disabled here but not re-enabled in enableEdit; it is switched on again
        ' only through SetCheckBoxRgEmpf when CheckBox1 is ticked.
        GroupBox1.Enabled = False
        ExpandablePanel2.Enabled = False
        ExpandablePanel3.Enabled = False

        setHighlightBefreiung(False)
        'Zur Zeit wird das disableEdit über das bearbeiten 
        'von automatischen Value-Changed geflaggt.

    End Sub

    Public Sub enableEdit() Implements DALDEMEXForm.enableEdit
        PatientenBindingNavigatorSaveItem.Enabled = True
        ToolStripButtonDelete.Enabled = True

        ExpandablePanel2.Enabled = True
        ExpandablePanel3.Enabled = True

        setHighlightBefreiung(False)

    End Sub

    Public Sub SetEdit() Implements DALDEMEXForm.SetEdit
        ' An empty grid leaves no record to edit or delete, so save and delete are disabled; any
        ' row count enables them.
        If SuperGridControl1.PrimaryGrid.Rows.Count = 0 Then

            disableEdit()
        Else
            enableEdit()
        End If
    End Sub

#End Region


    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' Builds a prefix filter on the column chosen in ToolStripComboBox1, doubling single
        ' quotes; e.g. column Nachname and text O'Neil give "Nachname Like 'O''Neil*'".
        Dim filterstring As String = ToolStripComboBox1.Text & " Like " & "'" & ToolStripTextBox1.Text.Replace("'", "''") & "*'"

        Try
            PatientenBindingSource.Filter = filterstring
            ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Window
        Catch ex As Exception
            ' A filter the binding source rejects, such as an unknown column name, leaves the
            ' previous filter in place and turns the search box pink.
            ToolStripTextBox1.BackColor = Color.Pink
        End Try

    End Sub

    Private Sub EnableDisableBefreiung()
        ' Private patients need no member number, status, exemption, legal-area or exemption date,
        ' so these inputs are locked and the exemption highlight cleared.
        If PrivatpatientCheckBox.Checked Then
            setHighlightBefreiung(False)
            MitgliedsnrTextBoxX.Enabled = False
            ComboBoxExStatus.Enabled = False
            ComboBoxExFrei.Enabled = False
            ComboBoxExRechtskreis.Enabled = False
            Befreit_abDateTimeInput.Enabled = False
        Else
            'wenn das Kontrollkästchen keinen Haken hat, werden alle Felder aktiviert!
            MitgliedsnrTextBoxX.Enabled = True
            ComboBoxExStatus.Enabled = True
            ComboBoxExFrei.Enabled = True
            ComboBoxExRechtskreis.Enabled = True
            ' This re-enables the exemption date unconditionally; SetZuzahlungDialog must run
            ' afterwards so the date follows the Frei combo again.
            Befreit_abDateTimeInput.Enabled = True
        End If

    End Sub

    Private Sub PrivatpatientCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrivatpatientCheckBox.CheckedChanged
        EnableDisableBefreiung()
    End Sub

    Private Sub SetCheckBoxRgEmpf()
        If CheckBox1.Checked Then
            GroupBox1.Enabled = True
        Else
            GroupBox1.Enabled = False
        End If

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SetCheckBoxRgEmpf()
    End Sub
    Private Sub SetZuzahlungDialog()
        ' The selected value is compared against False under late binding; only a false value
        ' disables the exemption date input.
        If ComboBoxExFrei.SelectedValue = False Then
            Befreit_abDateTimeInput.Enabled = False
        Else
            Befreit_abDateTimeInput.Enabled = True

        End If
    End Sub
    Private Sub ComboBoxExFrei_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxExFrei.SelectedValueChanged
        SetZuzahlungDialog()
    End Sub

    Private Sub BemerkungRichTextBoxEx_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BemerkungRichTextBoxEx.TextChanged
        Dim tmp As Integer = BemerkungRichTextBoxEx.TextLength
        ' 200 is the Bemerkung column limit; e.g. 150 characters typed shows "noch 50".
        LabelVerbleibend.Text = "noch " & Convert.ToString(200 - tmp)
    End Sub

    Private Sub PatientenBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PatientenBindingSource.CurrentChanged
        ' The patient card form is synchronised only while visible; it receives the new record's
        ' Satz_Nr and reloads.
        If FormPKartei.Visible Then
            FormPKartei.Patient_IDX = tools.tools.saveCastToInteger(Satz_NrTextBox.Text)
            FormPKartei.reload()
        End If
        EnableDisableBefreiung()
        ' For a non-private patient, Befreit_ab then follows ComboBoxExFrei.
        If Not PrivatpatientCheckBox.Checked Then
            SetZuzahlungDialog()
        End If
        ' GroupBox1's enabled state is recomputed for each record because CheckBox1 may differ
        ' between patients.
        SetCheckBoxRgEmpf()
    End Sub
    ''' <summary>
    ''' Returns the eGK field unchanged to callers outside the form.
    ''' </summary>
    Public Function getEGK() As egkDialog.FormEGK.eGKDaten
        Return eGK
    End Function

End Class
