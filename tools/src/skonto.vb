Imports System.Globalization

''' <summary>
''' Cash discount terms of a user (Benutzer.skonto): "tage:wert#tage:wert", e.g. "10:2#30:1.5" for
''' 2 % within 10 days and 1.5 % within 30 days.
''' </summary>
Public Module skonto
    Public Structure sSkonto
        Dim tage As Integer
        Dim wert As Double
    End Structure

    ''' <summary>Reads the stored text; Nothing where there are no terms.</summary>
    Public Function getSkonto(ByVal s As String) As sSkonto()
        If s Is Nothing OrElse s.Trim = "" Then Return Nothing
        Dim parts() As String = s.Trim.Split("#"c)
        Dim result(parts.Length - 1) As sSkonto
        For i As Integer = 0 To parts.Length - 1
            Dim f() As String = parts(i).Split(":"c)
            result(i).tage = tools.saveCastToInteger(f(0))
            If f.Length > 1 Then result(i).wert = tools.saveCastToDouble(f(1))
        Next
        Return result
    End Function

    Public Function createSkontoString(ByVal skonti() As sSkonto) As String
        If skonti Is Nothing Then Return ""
        Return String.Join("#", skonti.Select(Function(k) k.tage.ToString(CultureInfo.InvariantCulture) & ":" & k.wert.ToString(CultureInfo.InvariantCulture)))
    End Function
End Module
