' Stands in for the eGK card terminal driver eGKarte.dll (eGKarte, cardType). The "card" in the
' terminal is the card file that the environment variable MINEZO_CARD_FILE names (format: see
' stubs/NorveTix/CardTerminalClient.vb); no variable or no file means no card.

Public Class eGKarte
    Public Shared ReadOnly eGKarte_dll_Version As String = "stand-in"

    Public Enum cardType
        eGK
        KVK
        VersicherungsNachweis
    End Enum

    ''' <summary>The type of the card in the terminal (the Typ attribute of the card file); throws when there is none.</summary>
    Public Function checkIfCardIsPresent() As cardType
        Dim file As String = Environment.GetEnvironmentVariable("MINEZO_CARD_FILE")
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then
            Throw New InvalidOperationException("Keine Karte im Kartenterminal")
        End If
        Return CType([Enum].Parse(GetType(cardType), XDocument.Load(file).Root.Attribute("Typ").Value, True), cardType)
    End Function
End Class
