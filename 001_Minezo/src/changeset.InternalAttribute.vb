''' <summary>
''' ab holds the same number as changesetID, as text; change both together.
''' </summary>
Public Module changeset
    ''' <summary>
    ''' ID des ersten Commits auf dieses Update
    ''' </summary>
    Public Const changesetID As Integer = 753
    ''' <summary>
    ''' Kleines Scope beliebiger Länge
    ''' </summary>
    Public Const ab As String = "753"
End Module
