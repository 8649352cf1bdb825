''' <summary>
''' Fixed lists the settings offer. Bundesland and KV_Bezirk start with the two-digit code that
''' the insurers' catalogue file (Kostenträgerdatei, Standort_BL / Standort_KVB) uses; callers
''' take the first two characters as the code.
''' </summary>
Public Module globalData
    ''' <summary>(0) clears every co-payment exemption, (1) carries every exemption into the current year.</summary>
    Public ReadOnly resetBefreiung() As String = {"Alle Zuzahlungsbefreiungen zurücksetzen", "Alle Zuzahlungsbefreiungen ab 1. Januar verlängern"}

    Public ReadOnly Bundesland() As String = {
        "01 Schleswig-Holstein", "02 Hamburg", "03 Niedersachsen", "04 Bremen", "05 Nordrhein-Westfalen", "06 Hessen",
        "07 Rheinland-Pfalz", "08 Baden-Württemberg", "09 Bayern", "10 Saarland", "11 Berlin", "12 Brandenburg",
        "13 Mecklenburg-Vorpommern", "14 Sachsen", "15 Sachsen-Anhalt", "16 Thüringen"}

    Public ReadOnly KV_Bezirk() As String = {
        "01 Schleswig-Holstein", "02 Hamburg", "03 Bremen", "17 Niedersachsen", "20 Westfalen-Lippe", "38 Nordrhein",
        "46 Hessen", "51 Rheinland-Pfalz", "52 Baden-Württemberg", "71 Bayern", "72 Berlin", "73 Saarland",
        "78 Mecklenburg-Vorpommern", "83 Brandenburg", "88 Sachsen-Anhalt", "93 Thüringen", "98 Sachsen"}
End Module
