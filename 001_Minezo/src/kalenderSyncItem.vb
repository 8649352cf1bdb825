''' <summary>
''' Holds a user name, set by the constructor, and sync start and end dates that it leaves unset.
''' </summary>
Public Class kalenderSyncItem
    Public name As String

    Public Sub New(ByVal user As String)
        name = user
    End Sub
    Public startSync As Date
    Public endSync As Date

End Class
