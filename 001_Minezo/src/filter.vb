''' <summary>
''' Fills the calendar form's location filter combo box from the stored locations and keeps the
''' index of the location saved in the settings.
''' </summary>
Module filter

    Public _standort As Integer

    Public Sub initStandortFilter()
        Dim data As String(,)
        Dim dataZeil As String()

        Dim standortIdx = 0
        Dim standortName = ""
        data = sql.SQL.LoadStandorte


        For i As Integer = 0 To sql.SQL.getAnzahlDatensaetze(data) - 1
            dataZeil = sql.SQL.getDatensatz(data, i)


            Dim x = FormKalender.ComboBoxItemFilterStandort.Items.Add(dataZeil(1))

            ' If no name matches the saved setting, _standort stays 0 and the combo text is empty.
            If (dataZeil(1) = My.Settings.KalenderComboFilterStandort) Then
                standortIdx = tools.tools.saveCastToInteger(dataZeil(0))
                standortName = dataZeil(1)
            End If


        Next
        _standort = standortIdx
        FormKalender.ComboBoxItemFilterStandort.Text = standortName
    End Sub

End Module
