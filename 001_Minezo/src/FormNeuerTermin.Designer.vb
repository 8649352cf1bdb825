<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormNeuerTermin
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LabelStart = New System.Windows.Forms.Label()
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker()
        Me.LabelEnde = New System.Windows.Forms.Label()
        Me.DateTimePickerEnde = New System.Windows.Forms.DateTimePicker()
        Me.LabelTermin = New System.Windows.Forms.Label()
        Me.TextBoxTermin = New System.Windows.Forms.TextBox()
        Me.LabelBemerkung = New System.Windows.Forms.Label()
        Me.TextBoxBemerkung = New System.Windows.Forms.TextBox()
        Me.LabelStandort = New System.Windows.Forms.Label()
        Me.ComboBoxStandort = New System.Windows.Forms.ComboBox()
        Me.LabelResource = New System.Windows.Forms.Label()
        Me.ComboBoxResource = New System.Windows.Forms.ComboBox()
        Me.CheckBoxZuordnen = New System.Windows.Forms.CheckBox()
        Me.ComboBoxVerordnung = New System.Windows.Forms.ComboBox()
        Me.LabelMitarbeiter = New System.Windows.Forms.Label()
        Me.CheckedListBoxMitarbeiter = New System.Windows.Forms.CheckedListBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonAbbrechen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.LabelStart.Location = New System.Drawing.Point(12, 15)
        Me.LabelStart.Size = New System.Drawing.Size(100, 20)
        Me.LabelStart.Text = "Beginn"
        Me.DateTimePickerStart.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerStart.Location = New System.Drawing.Point(120, 12)
        Me.DateTimePickerStart.Size = New System.Drawing.Size(250, 20)
        Me.LabelEnde.Location = New System.Drawing.Point(12, 41)
        Me.LabelEnde.Size = New System.Drawing.Size(100, 20)
        Me.LabelEnde.Text = "Ende"
        Me.DateTimePickerEnde.CustomFormat = "dd.MM.yyyy HH:mm"
        Me.DateTimePickerEnde.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePickerEnde.Location = New System.Drawing.Point(120, 38)
        Me.DateTimePickerEnde.Size = New System.Drawing.Size(250, 20)
        Me.LabelTermin.Location = New System.Drawing.Point(12, 67)
        Me.LabelTermin.Size = New System.Drawing.Size(100, 20)
        Me.LabelTermin.Text = "Termin"
        Me.TextBoxTermin.Location = New System.Drawing.Point(120, 64)
        Me.TextBoxTermin.Size = New System.Drawing.Size(250, 20)
        Me.LabelBemerkung.Location = New System.Drawing.Point(12, 93)
        Me.LabelBemerkung.Size = New System.Drawing.Size(100, 20)
        Me.LabelBemerkung.Text = "Bemerkung"
        Me.TextBoxBemerkung.Location = New System.Drawing.Point(120, 90)
        Me.TextBoxBemerkung.Size = New System.Drawing.Size(250, 20)
        Me.LabelStandort.Location = New System.Drawing.Point(12, 119)
        Me.LabelStandort.Size = New System.Drawing.Size(100, 20)
        Me.LabelStandort.Text = "Standort"
        Me.ComboBoxStandort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStandort.Location = New System.Drawing.Point(120, 116)
        Me.ComboBoxStandort.Size = New System.Drawing.Size(250, 21)
        Me.LabelResource.Location = New System.Drawing.Point(12, 146)
        Me.LabelResource.Size = New System.Drawing.Size(100, 20)
        Me.LabelResource.Text = "Resource"
        Me.ComboBoxResource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxResource.Location = New System.Drawing.Point(120, 143)
        Me.ComboBoxResource.Size = New System.Drawing.Size(250, 21)
        Me.CheckBoxZuordnen.Location = New System.Drawing.Point(12, 172)
        Me.CheckBoxZuordnen.Size = New System.Drawing.Size(105, 20)
        Me.CheckBoxZuordnen.Text = "Verordnung"
        Me.ComboBoxVerordnung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxVerordnung.Location = New System.Drawing.Point(120, 170)
        Me.ComboBoxVerordnung.Size = New System.Drawing.Size(250, 21)
        Me.LabelMitarbeiter.Location = New System.Drawing.Point(12, 199)
        Me.LabelMitarbeiter.Size = New System.Drawing.Size(100, 20)
        Me.LabelMitarbeiter.Text = "Mitarbeiter"
        Me.CheckedListBoxMitarbeiter.CheckOnClick = True
        Me.CheckedListBoxMitarbeiter.Location = New System.Drawing.Point(120, 197)
        Me.CheckedListBoxMitarbeiter.Size = New System.Drawing.Size(250, 94)
        Me.ButtonOK.Location = New System.Drawing.Point(214, 300)
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.Text = "OK"
        Me.ButtonAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonAbbrechen.Location = New System.Drawing.Point(295, 300)
        Me.ButtonAbbrechen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAbbrechen.Text = "Abbrechen"
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonAbbrechen
        Me.ClientSize = New System.Drawing.Size(384, 335)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LabelStart, Me.DateTimePickerStart, Me.LabelEnde, Me.DateTimePickerEnde,
            Me.LabelTermin, Me.TextBoxTermin, Me.LabelBemerkung, Me.TextBoxBemerkung, Me.LabelStandort, Me.ComboBoxStandort,
            Me.LabelResource, Me.ComboBoxResource, Me.CheckBoxZuordnen, Me.ComboBoxVerordnung, Me.LabelMitarbeiter,
            Me.CheckedListBoxMitarbeiter, Me.ButtonOK, Me.ButtonAbbrechen})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormNeuerTermin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Termin"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents LabelStart As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelEnde As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEnde As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelTermin As System.Windows.Forms.Label
    Friend WithEvents TextBoxTermin As System.Windows.Forms.TextBox
    Friend WithEvents LabelBemerkung As System.Windows.Forms.Label
    Friend WithEvents TextBoxBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents LabelStandort As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStandort As System.Windows.Forms.ComboBox
    Friend WithEvents LabelResource As System.Windows.Forms.Label
    Friend WithEvents ComboBoxResource As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxZuordnen As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxVerordnung As System.Windows.Forms.ComboBox
    Friend WithEvents LabelMitarbeiter As System.Windows.Forms.Label
    Friend WithEvents CheckedListBoxMitarbeiter As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonAbbrechen As System.Windows.Forms.Button
End Class
