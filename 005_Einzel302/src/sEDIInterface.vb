''' <summary>
''' Holds one set of invoice and insured-person data as plain text fields, with no logic of its own.
''' Because it is a Structure, assigning it or passing it by value copies every field. Each field is
''' Nothing until set, and Dim inside a Structure makes the fields public.
''' </summary>
Structure sEDIInterface
    Dim Absender_Datei As String
    Dim Empfaenger_Datei As String
    ''' <summary>
    ''' Date and time are kept as text, so no format is checked here.
    ''' </summary>
    Dim Datum As String
    Dim Uhrzeit As String
    Dim Datenaustausch_Referenz As String
    Dim Leistungsbereich As String
    Dim Anwendungsreferenz As String
    Dim Testindikator As String
    Dim Verarbeitungskennzeichen As String
    Dim Sammelrechnung As String
    Dim IK_Rechnungssteller As String
    Dim IK_Kostentraeger As String
    Dim IK_Krankenkasse As String
    Dim Sammelrechnung_Nummer As String
    Dim Einzelrechnung_Nummer As String
    Dim Rechnung_Datum As String
    Dim Rechnung_Art As String
    Dim Rechnungssteller As String
    Dim Ansprechpartner As String
    Dim Telefon As String
    Dim Mail As String
    Dim Steuernummer As String
    Dim UST_Befreit As String
    Dim Skonto As String
    Dim Zahlungsziel As String
    Dim Versichertennummer As String
    Dim Versichertenstatus As String
    Dim Freifeld As String
    Dim Belegnummer As String
    Dim Versorgungsform As String
    Dim Name As String
    Dim Vorname As String
    Dim GebDatum As String
    Dim Strasse As String
    Dim PLZ As String
    Dim Laenderkennzeichen As String
    Dim Ort As String
    ''' <summary>
    ''' The amounts are strings too, so any arithmetic on them needs parsing by the caller.
    ''' </summary>
    Dim Gesamt_Rechnungsbetrag As String
    Dim Gesamt_Bruttobetrag As String
    Dim Gesamt_Zuzahlung As String
    Dim Diagnoseschlüssel As String
    Dim Diagnosetext As String
End Structure
