''' <summary>
''' Asked by the DBUpdateHandler* classes when a save collides with another user's change: the yes/no dialog (FormYesNo)
''' with the collision text; Ja keeps the own values, Nein takes the database's.
''' </summary>
Public Class FormDBUpdateHandler
    Inherits FormYesNo

    Public Enum eResult
        Nein
        Ja
    End Enum

    Public Sub setText(ByVal text As String)
        txt = text
    End Sub

    Public Shadows Function getResult() As eResult
        Return If(MyBase.getResult(), eResult.Ja, eResult.Nein)
    End Function

End Class
