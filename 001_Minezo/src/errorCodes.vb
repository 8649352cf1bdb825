Module errorCodes


    Function GetExecutingMethodName(ByVal exception As Exception) As String
        ' The result depends only on the method this line runs in, never on the argument.
        Return System.Reflection.MethodBase.GetCurrentMethod.ToString()
    End Function

    Enum g
        COR_E_DataDeletedRowInaccessible = -2146232031

    End Enum
End Module
