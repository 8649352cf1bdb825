''' <summary>
''' Checks user permissions held as a rights string. The string is converted to an Int64 mask and
''' ANDed with a flag constant, and each constant is a distinct power of two. One hasRight overload
''' reads currentUser.Rights, and the other takes the string directly.
''' </summary>
Public Module checkRights

    Public Sub ShowNoAccesMessage()
        UserMessageAccessDenied("Sie haben nicht die notwendige Berechtigung. Bitte wenden Sie sich an ihren Systemadministrator",
                                "Fehlende Berechtigung")
    End Sub

    ''' <summary>
    ''' A string longer than 63 characters yields 0, so every check on it fails.
    ''' </summary>
    Private Function getCurrentUserRights(s As String) As Int64
        Dim i As Int64
        If s.Length > 63 Then
            Return 0
        Else
            i = tools.tools.Binary2Decimal(s)
        End If
        Return i
    End Function

    Public Function hasRight(ByRef r As Int64) As Boolean
        Dim cR As Int64
        cR = getCurrentUserRights(currentUser.Rights)
        Dim t As Int64
        ' Any shared bit grants the right. With a mask of 10 (bits 8 and 2), CanChangeStammDat
        ' passes and CanChangeUser fails.
        t = r And cR
        If t <> 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function hasRight(currStr As String, ByRef r As Int64) As Boolean
        Dim cR As Int64
        cR = getCurrentUserRights(currStr)
        Dim t As Int64
        t = r And cR
        If t <> 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Const CanChangeUser As Int64 = 1
    Public Const CanChangeStammDat As Int64 = 2
    Public Const CanChangeVerordnungen As Int64 = 4
    Public Const CanChangeAppSettings As Int64 = 8
    Public Const CanViewUser As Int64 = 16
    Public Const CanViewStammDat As Int64 = 32
    Public Const CanViewVerordnungen As Int64 = 64
    Public Const CanChangeOtherTermine As Int64 = 128


End Module
