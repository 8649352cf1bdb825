Imports System.Globalization

''' <summary>
''' Conversions the parts share. Numbers are shown German (12,50) and written to SQL with a point
''' (12.50); a safe cast gives 0, False, an empty text or Date.MinValue where the input is empty or
''' not readable, and never throws.
''' </summary>
Public Module tools
    Private ReadOnly de As CultureInfo = CultureInfo.GetCultureInfo("de-DE")

    ''' <summary>Mono writes a setting that was not read, or still holds its default, as an empty value, which the
    ''' next start reads back: each value is read first, and a default is written as the default itself. Called
    ''' from the parts' SettingsSaving.</summary>
    Public Sub keepDefaultSettings(ByVal settings As System.Configuration.ApplicationSettingsBase)
        For Each value As System.Configuration.SettingsPropertyValue In settings.PropertyValues
            If value.PropertyValue Is Nothing OrElse value.UsingDefaultValue Then value.SerializedValue = value.Property.DefaultValue
        Next
    End Sub

    ''' <summary>Reads numbers and number texts with a comma or a point as decimal sign.</summary>
    Public Function saveCastToDouble(ByVal value As Object) As Double
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0
        If Not TypeOf value Is String AndAlso IsNumeric(value) Then Return CDbl(value)
        Dim d As Double
        If Double.TryParse(value.ToString.Trim.Replace(",", "."), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Return 0
    End Function

    ''' <summary>Bit text as the data layer gives it ("True"/"False") reads as 1/0.</summary>
    Public Function saveCastToInteger(ByVal value As Object) As Integer
        Dim b As Boolean
        If Boolean.TryParse(Convert.ToString(value), b) Then Return If(b, 1, 0)
        Dim d As Double = saveCastToDouble(value)
        If d > Integer.MaxValue OrElse d < Integer.MinValue Then Return 0
        Return CInt(d)
    End Function

    Public Function saveCastToBoolean(ByVal value As Object) As Boolean
        Try
            Return CBool(value)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>Two decimals with a comma, no thousands separator: 1234.5 gives "1234,50".</summary>
    Public Function ReformatDoubleDE(ByVal value As Object) As String
        Return saveCastToDouble(value).ToString("0.00", de)
    End Function

    ''' <summary>Two decimals with a point for SQL: "1234,5" gives "1234.50".</summary>
    Public Function ReformatDoubleUS(ByVal value As Object) As String
        Return saveCastToDouble(value).ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Reads a date or a date text (German "01.02.1980 00:00:00" or ISO); ok tells whether it could.</summary>
    Public Function saveCastToDateTime(ByVal value As Object, ByRef ok As Boolean) As DateTime
        Dim d As DateTime
        ok = False
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return d
        If TypeOf value Is DateTime Then
            ok = True
            Return CDate(value)
        End If
        Dim s As String = value.ToString.Trim
        ok = DateTime.TryParse(s, de, DateTimeStyles.None, d) OrElse DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d)
        Return d
    End Function

    Public Function saveCastToDateTime(ByVal value As Object) As DateTime
        Return saveCastToDateTime(value, False)
    End Function

    Public Function saveCastToDateTime(ByVal value As Object, ByVal defaultValue As DateTime) As DateTime
        Dim ok As Boolean
        Dim d As DateTime = saveCastToDateTime(value, ok)
        Return If(ok, d, defaultValue)
    End Function

    ''' <summary>The date part as "dd.MM.yyyy"; an empty text where there is no date.</summary>
    Public Function saveCastToDateString(ByVal value As Object) As String
        Dim ok As Boolean
        Dim d As DateTime = saveCastToDateTime(value, ok)
        Return If(ok, d.ToString("dd.MM.yyyy", de), "")
    End Function

    ''' <summary>A time stamp "yyyyMMddHHmmss" (14 digits), as the ADAT order file and the billing folders use.</summary>
    Public Function toDateString(ByVal d As DateTime) As String
        Return d.ToString("yyyyMMddHHmmss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>A duration: a whole number counts minutes ("45"), otherwise a time span text ("00:45:00").</summary>
    Public Function SaveCastToTimeSpan(ByVal text As String, ByRef result As TimeSpan) As Boolean
        Dim minutes As Integer
        Dim s As String = If(text, "").Trim
        If Integer.TryParse(s, minutes) Then
            result = TimeSpan.FromMinutes(minutes)
            Return True
        End If
        Return TimeSpan.TryParse(s, CultureInfo.InvariantCulture, result)
    End Function

    Public Function checkIfInteger(ByVal s As String) As Boolean
        Dim i As Integer
        Return Integer.TryParse(s, i)
    End Function

    ''' <summary>A text of 0 and 1, highest bit first ("00000101" gives 5); an empty text gives 0.</summary>
    Public Function Binary2Decimal(ByVal s As String) As Long
        Dim r As Long = 0
        For Each c As Char In If(s, "").Trim
            r = r * 2 + If(c = "1"c, 1, 0)
        Next
        Return r
    End Function

    ''' <summary>A strict string-to-integer: throws where the text is no whole number.</summary>
    Public Function s2i(ByVal s As String) As Integer
        Return Integer.Parse(s.Trim, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Runs a program and returns what it wrote to standard output; an empty text where it cannot be started.</summary>
    Public Function ShellExec(ByVal file As String, ByVal arguments As String) As String
        Try
            Dim psi As New ProcessStartInfo(IO.Path.GetFullPath(file), arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .CreateNoWindow = True}
            Using p As Process = Process.Start(psi)
                Dim output As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return output
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Module
