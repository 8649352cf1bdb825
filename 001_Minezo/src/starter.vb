''' <summary>
''' Opens KoDat.FormMain modally with the KoDatXMLFile, KV_Bezirk and Bundesland settings and a
''' fixed LEGruppe value "5". After the dialog closes and is disposed, it refreshes
''' FormKrankenkassen and FormDatenannahmestellen.
''' </summary>
Module starter
    Sub startKoDat()
        Dim _formKodat As New KoDat.FormMain
        _formKodat.SetKoDat(My.Settings.KoDatXMLFile)
        _formKodat.setStartKVBezirk(My.Settings.KV_Bezirk)
        _formKodat.setStartBundesland(My.Settings.Bundesland)
        _formKodat.setStartLEGruppe("5")
        _formKodat.ShowDialog()
        _formKodat.Dispose()
        FormKrankenkassen.refreshData()
        FormDatenannahmestellen.refreshData()
    End Sub
End Module
