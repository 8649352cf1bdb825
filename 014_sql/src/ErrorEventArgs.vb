''' <summary>
''' What DBErrorMessage tells the DBError handlers about a failed statement.
''' </summary>
Public Class ErrorEventArgs
    Inherits EventArgs
    Public funName As String
    Public sqlCommand As String
    Public ErrCode As SQLErrors
    Public exceptionText As String
End Class

Public Enum SQLErrors
    UnknownErr
    KeyDuplicate
    DataTypeMismatch
End Enum
