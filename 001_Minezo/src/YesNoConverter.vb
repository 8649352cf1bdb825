' Lets a Boolean be displayed and entered as "Ja" or "Nein" through the type-converter system, and
' falls back to the standard Boolean conversion for any other value.
Imports System.ComponentModel
Imports System.Globalization

Public Class YesNoConverter
    Inherits BooleanConverter

    ''' <summary>
    ''' Index 0 stands for True and index 1 for False, and both conversions rely on this order.
    ''' </summary>
    Dim values As String() = New String() {"Ja", "Nein"}

    Public Overrides Function ConvertTo(context As ITypeDescriptorContext,
                                         culture As CultureInfo,
                                         value As Object,
                                         destinationType As Type) As Object
        If TypeOf value Is Boolean Then
            If value = True Then
                Return values(0)
            Else
                Return values(1)
            End If
        End If
        Return MyBase.ConvertTo(context, culture, value, destinationType)
    End Function

    Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object

        Dim sValue As String = value.ToString()

        ' The match is exact and case-sensitive, so "ja" or "NEIN" go to the base converter.
        If values(0) = sValue Then
            Return True
        ElseIf values(1) = sValue Then
            Return False
        End If

        Return MyBase.ConvertFrom(context, culture, value)

    End Function

End Class
