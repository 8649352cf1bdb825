''' <summary>
''' Opens FormContextFaktor as a modal dialog at the mouse cursor. It is moved up by its own height
''' when the cursor's Y plus that height exceeds FormKalender's height. Afterwards it returns the
''' dialog's faktor and writes its dauer, as minutes, into the ByRef TimeSpan.
''' </summary>
Friend Module terminFaktorAbfrage

    Public Function terminFaktor(ByRef dauer As TimeSpan) As Double
        Dim f As Integer = FormContextFaktor.Size.Height
        Dim k As Integer = FormKalender.Size.Height
        Dim p As Drawing.Point = Cursor.Position
        Dim d As Drawing.Point = p
        If p.Y + f > k Then
            d.Y = d.Y - f
        End If
        FormContextFaktor.StartPosition = FormStartPosition.Manual
        FormContextFaktor.Location = d
        FormContextFaktor.ShowDialog()
        Dim faktor As Double = FormContextFaktor.faktor
        dauer = New TimeSpan(0, FormContextFaktor.dauer, 0)
        Return faktor
    End Function

End Module
