''' <summary>Rates a new password (FormUser): one point each for length 8 and 12 and for lower case, upper case, digits and other characters.</summary>
Public Module pwCheck

    Public Enum pwScore
        NoPasswort
        VeryWeak
        Weak
        Medium
        Strong
        VeryStrong
    End Enum

    Public Function CheckStrength(ByVal pw As String) As pwScore
        If String.IsNullOrEmpty(pw) Then Return pwScore.NoPasswort
        Dim points As Integer = 0
        If pw.Length >= 8 Then points += 1
        If pw.Length >= 12 Then points += 1
        If pw.Any(AddressOf Char.IsLower) Then points += 1
        If pw.Any(AddressOf Char.IsUpper) Then points += 1
        If pw.Any(AddressOf Char.IsDigit) Then points += 1
        If pw.Any(Function(c) Not Char.IsLetterOrDigit(c)) Then points += 1
        Return CType(Math.Max(1, Math.Min(5, points)), pwScore)
    End Function

End Module
