Imports System.IO
Imports System.Text

''' <summary>
''' The transfer order file (Auftragsdatei, *AUF) that goes with each §302 billing file: one fixed-length
''' record of 348 characters. EDI writes it with writeFile; the window shows the fields of an order file.
''' </summary>
Public Class FormMain

    ''' <summary>
    ''' writeFile looks these fields up by name in felder, so each name must match a felder entry
    ''' exactly; a field left as Nothing takes the felder default, and the Const is skipped, so the
    ''' table default, the same constant, is written.
    ''' </summary>
    Public Structure adat
        Public Const Verfahren_Kennung As String = "ESOL0"
        Dim Transfer_Nummer As String
        Dim Absender_Eigner As String
        Dim Absender_Physikalisch As String
        Dim Empfaenger_Nutzer As String
        Dim Empfaenger_Physikalisch As String
        Dim Dateiname As String
        Dim Datum_Erstellung As String
        Dim Datum_Uebertragung_Gesendet As String
        Dim Dateigroesse_Nutzdaten As String
        Dim Dateigroesse_Uebertragung As String
        Dim EMail_Absender As String
    End Structure

    ' Fields of the order record in their order: name, length, value when the caller gives none.
    Private Shared ReadOnly felder As Object(,) = {
        {"Identifikator", 6, "500000"}, {"Version", 2, "01"}, {"Laenge_Auftrag", 8, "00000348"},
        {"Sequenz_Nummer", 3, "000"}, {"Verfahren_Kennung", 5, adat.Verfahren_Kennung}, {"Transfer_Nummer", 3, "000"},
        {"Verfahren_Kennung_Spezifikation", 5, ""}, {"Absender_Eigner", 15, ""}, {"Absender_Physikalisch", 15, ""},
        {"Empfaenger_Nutzer", 15, ""}, {"Empfaenger_Physikalisch", 15, ""}, {"Fehler_Nummer", 6, "000000"},
        {"Fehler_Massnahme", 6, "000000"}, {"Dateiname", 11, ""}, {"Datum_Erstellung", 14, ""},
        {"Datum_Uebertragung_Gesendet", 14, ""}, {"Datum_Uebertragung_Empfangen_Start", 14, "00000000000000"},
        {"Datum_Uebertragung_Empfangen_Ende", 14, "00000000000000"}, {"Dateiversion", 6, "000000"}, {"Korrektur", 1, "0"},
        {"Dateigroesse_Nutzdaten", 12, ""}, {"Dateigroesse_Uebertragung", 12, ""}, {"Zeichensatz", 2, "I1"},
        {"Komprimierung", 2, "00"}, {"Verschluesselungsart", 2, "03"}, {"Elektronische_Unterschrift", 2, "03"},
        {"Satzformat", 3, ""}, {"Satzlaenge", 5, "00000"}, {"Blocklaenge", 8, "00000000"}, {"Status", 1, ""},
        {"Wiederholung", 2, "00"}, {"Uebertragungsweg", 1, "5"}, {"Verzoegerter_Versand", 10, "0000000000"},
        {"Info_und_Fehlerfelder", 6, "000000"}, {"Freifeld", 28, ""}, {"EMail_Absender", 44, ""}, {"Datei_Bezeichnung", 30, ""}}

    ''' <summary>The folder the open dialog starts in.</summary>
    Public initialPath As String = ""

    ''' <summary>
    ''' Val reads the leading number, Mod 1000 keeps the last three digits and D3 pads with zeros:
    ''' "12345" gives "345", "7" gives "007", and text without a leading number gives "000".
    ''' </summary>
    Public Function reformatTransferNummer(ByVal referenz As String) As String
        Return (CInt(Val(referenz)) Mod 1000).ToString("D3")
    End Function

    ''' <summary>An IK padded to its 15 places; an IK left as Nothing gives an empty field.</summary>
    Public Function reformatIK(ByVal ik As String) As String
        ' Longer values are not cut here, because writeFile cuts every field to its length.
        Return If(ik, "").Trim().PadRight(15)
    End Function

    Public Function reformatDateigroesse(ByVal groesse As Long) As String
        ' Zero-padded to 12 digits, so 2048 gives "000000002048".
        Return groesse.ToString("D12")
    End Function

    Public Function reformatAbsender(ByVal email As String) As String
        ' Unlike reformatIK, email must not be Nothing, since Trim is called on it.
        Return email.Trim().PadRight(44)
    End Function

    ''' <summary>Writes the order record for auf to file.</summary>
    Public Sub writeFile(ByVal auf As adat, ByVal file As String)
        Dim satz As New StringBuilder()
        ' Each field is padded or cut to its length, and the lengths add up to 348, the value in
        ' Laenge_Auftrag, so the record is always 348 characters.
        For i As Integer = 0 To felder.GetUpperBound(0)
            Dim feld As Reflection.FieldInfo = GetType(adat).GetField(CStr(felder(i, 0)))
            Dim wert As String = CStr(felder(i, 2))
            ' A caller's value is used only when the field exists in adat, is not a Const and is
            ' not Nothing; an empty string is not Nothing, so an empty Transfer_Nummer is written
            ' as three spaces instead of "000".
            If feld IsNot Nothing AndAlso Not feld.IsLiteral AndAlso feld.GetValue(auf) IsNot Nothing Then wert = CStr(feld.GetValue(auf))
            ' Shorter values get trailing spaces and longer ones lose their end, so a 9-character
            ' Dateiname is padded with 2 spaces to 11.
            satz.Append(wert.PadRight(CInt(felder(i, 1))).Substring(0, CInt(felder(i, 1))))
        Next
        ' ISO-8859-1 stores each character in one byte, so the file is 348 bytes; characters
        ' outside that set are written as "?".
        IO.File.WriteAllText(file, satz.ToString(), Encoding.GetEncoding("ISO-8859-1"))
    End Sub

    ''' <summary>Splits an order record into its fields: name and value.</summary>
    Public Shared Function readFile(ByVal file As String) As List(Of KeyValuePair(Of String, String))
        Dim satz As String = IO.File.ReadAllText(file, Encoding.GetEncoding("ISO-8859-1"))
        Dim result As New List(Of KeyValuePair(Of String, String))
        Dim pos As Integer = 0
        For i As Integer = 0 To felder.GetUpperBound(0)
            ' The length is clipped to what is left, so a short file gives short or empty values
            ' for the last fields instead of an exception, and characters past the 348th are
            ' ignored.
            Dim laenge As Integer = Math.Min(CInt(felder(i, 1)), Math.Max(0, satz.Length - pos))
            result.Add(New KeyValuePair(Of String, String)(CStr(felder(i, 0)), satz.Substring(pos, laenge)))
            pos += laenge
        Next
        Return result
    End Function

    Private Sub ButtonOeffnen_Click(sender As Object, e As EventArgs) Handles ButtonOeffnen.Click
        OpenFileDialog1.InitialDirectory = initialPath
        ' Cancelling leaves the list and the title as they were.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ListViewFelder.Items.Clear()
        Text = "Auftragsdatei - " & OpenFileDialog1.FileName
        For Each feld As KeyValuePair(Of String, String) In readFile(OpenFileDialog1.FileName)
            ListViewFelder.Items.Add(feld.Key).SubItems.Add(feld.Value)
        Next
    End Sub

    Private Sub FormMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The open dialog appears as soon as the window is first shown.
        ButtonOeffnen.PerformClick()
    End Sub

End Class
