''' <summary>
''' The therapy report of a prescription: the report template filled like the feedback letter (rueckmeldungStart.fillTemplate),
''' written as Therapiebericht_&lt;ID&gt;.rtf to the report folder from its editor and linked to its prescription
''' (Arztbericht_Link), so the link names a file although the editor is closed unsaved; with replace False the stored
''' report is opened again.
''' </summary>
Public Module berichtStart

    Public Function fillReport(ByVal Verordnung_ID As Integer, ByVal load As String, ByVal replace As Boolean) As String
        fillReport = rueckmeldungStart.fillTemplate(Verordnung_ID, load, "", replace, Therapiebericht_Path & "\Therapiebericht_" & Verordnung_ID.ToString & ".rtf")
        If replace AndAlso fillReport <> "" Then Application.OpenForms.OfType(Of TX_Text_Control_Words_Express.FormMain)().Last().FileSave()
        If replace Then sql.SQL.runUpdateAtomicSql(sql.SQL.DefaultConnection, "UPDATE [DALDEMEX].[dbo].[Behandlungen_ERGO_64] SET [Arztbericht_Link] = ? WHERE [IDX] = ?", fillReport, Verordnung_ID)
    End Function

    ''' <summary>Opens the editor with an empty document.</summary>
    Public Sub editStart()
        Dim editor As New TX_Text_Control_Words_Express.FormMain
        editor.Show()
    End Sub

End Module
