' Dialog for entering a phone appointment. The caller seeds the public fields through
' SetStartValues. The Load handler fills the resource and location lookup tables and shows the
' date, duration, subject and remark. Saving parses date and duration, writes the entries back
' into the public fields and closes the form. _button_ok_pressed turns True only on that
' successful path.
Imports System.Windows
Imports DevComponents.DotNetBar.Controls

Public Class FormTelefontermin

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

    Public _button_ok_pressed As Boolean = False

    Public Sub SetStartValues(ByVal datum As Date, enddate As Date, _
                              ByVal termin As String, ByVal bemerkung As String, _
                              ByVal mittarbeiter As Integer, ByVal gruppe As Boolean, _
                              ByVal wahrgenommen As Boolean, rezept As Integer, _
                              patient As Integer, zugeordnet As Boolean)
        _datum = datum
        ' Stores a duration rather than the end time, e.g. 10:00 to 10:30 gives 00:30:00, which
        ' Load shows in the duration box.
        _dauer = enddate - datum
        _termin = termin
        _bemerkung = bemerkung
        _mittarbeiter = mittarbeiter
        _gruppe = gruppe
        _wahrgenommen = wahrgenommen
        _rezept = rezept
        _patient = patient
        _zugeordnet = zugeordnet
    End Sub

    Private Sub FormTelefontermin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ResourceTableAdapter.Fill(Me.DataSetResource.Resource)
        Me.StandorteTableAdapter.Fill(Me.DataSet2.Standorte)

        DateTimeInputDatum.Text = _datum
        TextBoxXDauer.Text = _dauer.ToString
        TextBoxXTermin.Text = _termin
        TextBoxXBemerkung.Text = _bemerkung
        ' Reset on every load, so the flag reflects only a save made during this showing.
        _button_ok_pressed = False

    End Sub

    Private Sub ButtonXEintragen_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSpeichern.Click
        Dim dateok As Boolean
        Dim timespan As TimeSpan
        _datum = tools.tools.saveCastToDateTime(DateTimeInputDatum.Text, dateok)
        If dateok Then
            ' If the duration text does not parse, no message appears and the form stays open.
            If tools.tools.SaveCastToTimeSpan(TextBoxXDauer.Text, timespan) Then
                ' End is rebuilt from start plus duration, e.g. 09:00 plus 00:45:00 gives 09:45.
                _enddate = _datum.Add(timespan)
                _termin = TextBoxXTermin.Text
                _bemerkung = TextBoxXBemerkung.Text
                ' Cleared on every save, whatever value SetStartValues passed in.
                _zugeordnet = False
                _standort = ComboBoxExStandort.SelectedValue
                _resource = ComboBoxExResourcen.SelectedValue
                _button_ok_pressed = True
                Me.Close()
            End If
        Else
            UserErr("Das eingegebene Datum ist ungültig!", "Eingabefehler")
        End If

    End Sub

    ''' <summary>
    ''' Closing here leaves _button_ok_pressed False.
    ''' </summary>
    Private Sub ButtonXBeenden_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBeenden.Click
        Me.Close()
    End Sub
End Class
