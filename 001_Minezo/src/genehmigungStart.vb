''' <summary>
''' The approval request of a prescription: the template filled like the feedback letter (rueckmeldungStart.fillTemplate), stored
''' as Genehmigung_&lt;ID&gt;.rtf in the approvals folder.
''' </summary>
Public Module genehmigungStart

    Public Function fillLetter(ByVal Verordnung_ID As Integer, ByVal load As String, ByVal replace As Boolean) As String
        Return rueckmeldungStart.fillTemplate(Verordnung_ID, load, "", replace, Genehmigung_Path & "\Genehmigung_" & Verordnung_ID.ToString & ".rtf")
    End Function

End Module
