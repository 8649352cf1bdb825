' Stands in for the NorveTix.CardReader driver of the Cherry ST-2052 card terminal. It reads the
' card from the card file that the environment variable MINEZO_CARD_FILE names:
'   <Karte Typ="eGK">  (or KVK / VersicherungsNachweis)
'     <PD> personal data document (root element with Nachname, Vorname, Geburtsdatum ...) </PD>
'     <VD> insurance data document (Versicherten_ID, Beginn, Kostentraegerkennung ...) </VD>
'     <KVK>text of a KVK card</KVK>
'   </Karte>

Public Class CherrySt2052Api
End Class

Public Class CardTerminalClient
    Implements IDisposable

    Private card As XElement

    Public Sub New(api As CherrySt2052Api, port As Integer, terminal As Integer)
    End Sub

    Public Sub ResetCT()
    End Sub

    ''' <summary>Takes the card that is in the terminal; throws when there is none.</summary>
    Public Sub RequestICC()
        Dim file As String = Environment.GetEnvironmentVariable("MINEZO_CARD_FILE")
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Throw New InvalidOperationException("Keine Karte im Kartenterminal")
        card = XDocument.Load(file).Root
    End Sub

    Public Sub SelectEGK()
    End Sub

    Public Sub SelectKVK()
    End Sub

    Public Function ReadEGK(ByRef xmlPers As String, ByRef xmlVers As String) As Results.EgkResult
        xmlPers = card.Element("PD").Elements().First().ToString()
        xmlVers = card.Element("VD").Elements().First().ToString()
        Return New Results.EgkResult With {.Pers_Daten = xmlPers, .Vers_Daten = xmlVers}
    End Function

    Public Function ReadKVK() As Results.KvkResult
        Return New Results.KvkResult With {.Vers_Daten = card.Element("KVK").Value}
    End Function

    Public Sub EjectICC()
        card = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Namespace Results
    Public Class EgkResult
        Public Property Pers_Daten As String
        Public Property Vers_Daten As String
    End Class

    Public Class KvkResult
        Public Property Vers_Daten As String
    End Class
End Namespace
