''' <summary>
''' A modal dialog for editing one patient appointment, using public fields as both its input and
''' its output. The caller fills the fields with SetStartValues or setPatient, and Load copies the
''' date, duration and remark into the inputs. Saving validates and parses the inputs, writes them
''' back into the fields and sets _button_ok_pressed before closing. The caller reads
''' _button_ok_pressed or _canceled afterwards. The patient picker looks up the chosen ID and sets
''' _patientNotFound, which blocks saving until a patient who can be found is picked.
''' </summary>
Public Class FormPatiententermin


    Public _datum As Date
    Public _dauer As TimeSpan
    Public _enddate As Date
    Public _termin As String
    Public _bemerkung As String
    Public _mittarbeiter As Integer
    Public _gruppe As Boolean
    Public _wahrgenommen As Boolean
    Public _rezept As Integer
    Public _patient As Integer
    Public _patientName As String
    Public _zugeordnet As Boolean
    Public _standort As Integer
    Public _resource As Integer
    Public _canceled As Boolean
    Public _button_ok_pressed As Boolean = False
    Private _patientNotFound As Boolean = False

    ''' <summary>
    ''' Call before showing the dialog, because Load reads _datum, _dauer and _bemerkung to fill the
    ''' date, duration and remark fields.
    ''' </summary>
    Public Sub SetStartValues(datum As Date, enddate As Date, termin As String, bemerkung As String, mittarbeiter As Integer, gruppe As Boolean,
                              wahrgenommen As Boolean, rezept As Integer, patient As Integer, zugeordnet As Boolean)

        _datum = datum
        ' Only the duration is kept, not the end time. For example, 09:00 to 09:45 gives 00:45:00;
        ' saving adds the edited duration back onto the edited start to get _enddate.
        _dauer = enddate - datum
        _termin = termin
        TextBoxXTermin.Text = termin
        ' Clears the not-found flag and the red text a previous use of this form instance may have
        ' left, so a stale lookup failure does not block saving.
        _patientNotFound = False
        TextBoxXTermin.ResetForeColor()
        _bemerkung = bemerkung
        _mittarbeiter = mittarbeiter
        _gruppe = gruppe
        _wahrgenommen = wahrgenommen
        _rezept = rezept
        _patient = patient
        IntegerInputIDX.Value = _patient
        _zugeordnet = zugeordnet
        _canceled = False

    End Sub
    ''' <summary>
    ''' Sets the ID and display name directly, without a database lookup, and leaves
    ''' _patientNotFound unchanged.
    ''' </summary>
    Public Sub setPatient(Name As String, ID As Integer)

        _patient = ID
        IntegerInputIDX.Value = _patient
        TextBoxXTermin.Text = Name


    End Sub


    Private Sub FormPatiententermin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.ResourceTableAdapter.Fill(Me.DataSetResource.Resource)
        Me.StandorteTableAdapter.Fill(Me.DataSet2.Standorte)

        ' Load runs when the form is shown, so the fields must already be set. It also clears
        ' _button_ok_pressed, so a reused form does not report an earlier save.
        DateTimeInputDatum.Text = _datum
        TextBoxXDauer.Text = _dauer.ToString()
        TextBoxXBemerkung.Text = _bemerkung
        _button_ok_pressed = False

    End Sub

    Private Sub ToolStripButtonSpeichern_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSpeichern.Click


        Dim oT2 As Boolean

        ' Validierung durchführen. Wenn Felder fehlerhaft sind, nicht schließen sondern Fehler zeigen
        If SuperValidator1.Validate() Then

            ' The validator can pass even when the picker's lookup failed, so that case is checked
            ' separately here.
            If _patientNotFound Then
                UserErr("Der gewählte Patient wurde nicht gefunden!", "Eingabefehler")
                Exit Sub
            End If
            oT2 = False

            ' oT2 is reset first because the cast reports success through it, and only a True
            ' result allows continuing.
            _datum = (tools.tools.saveCastToDateTime(DateTimeInputDatum.Text, oT2))
            If oT2 Then

                Dim _durationTimeSpan As TimeSpan

                If tools.tools.SaveCastToTimeSpan(Me.TextBoxXDauer.Text, _durationTimeSpan) Then

                    _enddate = _datum.Add(_durationTimeSpan)
                    _termin = Me.TextBoxXTermin.Text
                    _bemerkung = Me.TextBoxXBemerkung.Text
                    ' zugeordnet wird nur geupdated, wenn der Termin vom Therapeuten bearbeitet wird
                    _zugeordnet = False
                    ' The combos were filled from the tables in Load. SelectedValue is converted
                    ' implicitly to Integer.
                    _standort = ComboBoxExStandort.SelectedValue
                    _resource = ComboBoxExResourcen.SelectedValue
                    _patient = IntegerInputIDX.Value
                    ' Set before Close, so the flag is in place when the caller resumes after the
                    ' dialog.
                    _button_ok_pressed = True
                    Me.Close()

                Else

                    UserErr("Die eingegebene Dauer ist ungültig!", "Eingabefehler")

                End If
            Else

                UserErr("Das eingegebene Datum ist ungültig!", "Eingabefehler")

            End If

        End If


    End Sub


    Private Sub ToolStripButtonBeenden_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBeenden.Click
        _canceled = True
        Me.Close()
    End Sub

    Private Sub TextBoxXTermin_ButtonCustomClick(sender As Object, e As EventArgs) Handles TextBoxXTermin.ButtonCustomClick


        ' Patient auswählen
        FormPatientSelectOnly.ShowDialog()
        ' The result is read before resultValid is checked, but id is used only when the selection
        ' is valid.
        Dim id As Integer = FormPatientSelectOnly.GetResult()


        If FormPatientSelectOnly.resultValid Then

            Dim s_result() As String = sql.SQL.LoadPatientEverythingFromID(id)
            ' A Nothing first element means no record exists for the ID. The display text is then
            ' built from elements 3 and 2 in that order.
            If s_result(0) Is Nothing Then

                TextBoxXTermin.Text = "Patient nicht gefunden!"
                TextBoxXTermin.ForeColor = Color.Red
                _patientNotFound = True
                Exit Sub

            End If
            TextBoxXTermin.Text = s_result(3) & " " & s_result(2)
            ' Updating the ID box matters because saving takes _patient from it.
            IntegerInputIDX.Value = id
            _patientNotFound = False
            TextBoxXTermin.ResetForeColor()

        End If


    End Sub
End Class
