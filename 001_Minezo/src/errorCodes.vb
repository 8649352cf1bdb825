Module errorCodes


    Function GetExecutingMethodName(ByVal exception As Exception) As String
        ' The result is the method that threw the argument, or empty when it has none.
        Return If(exception.TargetSite Is Nothing, String.Empty, exception.TargetSite.ToString())
    End Function

    Enum eHResult
        COR_E_DataDeletedRowInaccessible = -2146232031

    End Enum
End Module
