Partial Module main

    'Import und Export Datei aus den Stammdaten
    Public Structure sIDK
        Dim kennung As String
        Dim institutskennzeichen As String
        Dim institutsart As String
        Dim kurzbezeichnung As String
        Dim vknr As String
    End Structure

    'Import und Export Datei aus den Stammdaten
    Public Structure sVDT
        Dim kennung As String
        Dim gueltig_ab As String
        Dim gueltig_bis As String
    End Structure

    'Import und Export Datei aus den Stammdaten
    Public Structure sFKT
        Dim kennung As String
        Dim verarbeitungskennzeichen As String
    End Structure

    'Import und Export Datei aus den Stammdaten
    Public Structure sKTO
        Dim kennung As String
        Dim kontonummer As String
        Dim blz As String
        Dim bezeichnung_bank As String
        Dim kontoinhaber As String
        Dim iban As String
        Dim bic As String
    End Structure

    'Import und Export Datei aus den Stammdaten
    Public Structure sVKG
        Dim kennung As String
        Dim verknuepfung_art As String
        Dim partner_IK As String
        Dim leistungserbringergruppe As String
        Dim abrechnungsstelle_IK As String
        Dim datenlieferung_art As String
        Dim uebermittlungsmedium_art As String
        Dim standort_leistungserbringer_land As String
        Dim standort_leistungserbringer_kvbezirk As String
        Dim abrechnungscode As String
        Dim tarifkennzeichen As String
    End Structure

    '9.4 Segment Name
    Public Structure sNAM
        Dim kennung As String
        Dim laufende_nr As String
        Dim name_1 As String
        Dim name_2 As String
        Dim name_3 As String
        Dim name_4 As String
    End Structure

    'Import und Export Datei aus den Stammdaten
    Public Structure sANS
        Dim kennung As String
        Dim anschrift_art As String
        Dim plz As String
        Dim ort As String
        Dim strasse_hnr_postfach As String
    End Structure

    'Import und Export Datei aus den Stammdaten
    Public Structure sASP
        Dim kennung As String
        Dim laufende_nr As String
        Dim telefon As String
        Dim fax As String
        Dim name As String
        Dim arbeitsgebiet_ansprechpartner As String
    End Structure

    '9.8 Segment Uebermittlungsmedium
    Public Structure sUEM
        Dim kennung As String
        Dim medium_art As String
        Dim parameter As String
        Dim zeichensatz As String
        Dim komprimierung As String
    End Structure

    '9.10 Segment Daten duchfuehrung
    Public Structure sDFU
        Dim kennung As String
        Dim laufende_nr As String
        Dim uebertrag_protokoll As String
        Dim benutzerkennung As String
        Dim uebertragung_von As String
        Dim uebertragung_bis As String
        Dim uebertragungstage As String
        Dim uebertragungskanal As String
    End Structure

End Module
