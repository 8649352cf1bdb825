Option Strict On
''' <summary>
''' Maps hint indices to texts for errorProvider. Input errors use 0 to 8, configuration path errors
''' 50 to 58, and notes and warnings 100 to 104.
''' </summary>
Public Module StaticText

    ''' <summary>
    ''' Each Idx is the key for both AddError and RemoveError. RemoveError takes only the index, so
    ''' indices must stay unique across all groups.
    ''' </summary>
    Public Const Idx_TextZuzahlungNichtZuverlaessig As Integer = 100

    ''' <summary>
    ''' enumHinweise has a single member whose value is the index 100, so passing
    ''' PatientAbrechenbarUeberschritten to SetHinweisText or RemoveHinweisText selects the same
    ''' entry as Idx_TextZuzahlungNichtZuverlaessig. Under Option Strict On the enum still widens to
    ''' its underlying Integer without a cast.
    ''' </summary>
    Public Enum enumHinweise
        PatientAbrechenbarUeberschritten = Idx_TextZuzahlungNichtZuverlaessig
    End Enum
    ''' <summary>
    ''' Each Header_ constant goes in AddError's header argument. The short category label
    ''' ("Hinweis", "Warnung", "Eingabefehler", "Konfigurationsfehler", "Berechnung der Zuzahlung:
    ''' ") is written inline at each call, not kept as a constant.
    ''' </summary>
    Private Const Header_TextZuzahlungNichtZuverlaessig As String = "Warum ist das Feld 'Gesamt Zuzahlung' Orange hinerlegt ?"
    ''' <summary>
    ''' Every operand of the + chain is a string literal, so the whole text is still a compile-time
    ''' constant. The fragments are joined exactly as written, with no separator inserted between
    ''' them.
    ''' </summary>
    Private Const Content_TextZuzahlungNichtZuverlaessig As String = "Sie haben in den Programmeinstellungen 'Zuzahlung terminexakt berechnen' gewählt. " +
        "Daher versucht Jalnevan den Zuzahlungsstatus des Patienten zu jedem Behandlungstermin separat zu bestimmen" +
        "Da sie aber für diese Verordnung des Patienten noch keine Termine festgelegt haben ist die terminexakte Bestimmung der Zuzahlung momentan nicht möglich." +
        "Wenn Sie nicht sicher sind ob sich der Zuzahlungsstatus des Patienten während der Behandlung ändert (z.B. weil der Patient während der Behandlung" +
        "das 18. Lebensjahr vollendet) warten Sie mit dem Bedrucken der Verordnung bis die orange Markierung verschwindet."

    ''' <summary>
    ''' Index 101 is one of the two co-payment calculation mode hints. It is reported with
    ''' errorProvider._Info, unlike the warnings around it.
    ''' </summary>
    Public Const Idx_ZuzahlungsberechnungTermingenau As Integer = 101
    Private Const Header_ZuzahlungsberechnungTermingenau As String = "Termingenau"
    Private Const Content_ZuzahlungsberechnungTermingenau As String = "Die Zuzahlung wird termingenau berechnet. Jalnevan berücksichtigt Änderungen " +
        "des Zuzahlungsstatus des Patienten während der Behandlung"

    ''' <summary>
    ''' Index 102 is the other co-payment mode hint. Its AddError call differs from 101's only in
    ''' header and content.
    ''' </summary>
    Public Const Idx_ZuzahlungsberechnungNachAnlage As Integer = 102
    Private Const Header_ZuzahlungsberechnungNachAnlage As String = "Bei Verordnungsanlage"
    Private Const Content_ZuzahlungsberechnungNachAnlage As String = "Die Zuzahlung wird bei der Anlage der Verordnung berechnet. " +
        "Jalnevan berücksichtigt keine Änderungen des Zuzahlungsstatus des Patienten während der Behandlung "

    ''' <summary>
    ''' Index 103 uses the same _WARNING severity as 100, but SetHinweisText gives it the category
    ''' label "Warnung" instead of "Hinweis".
    ''' </summary>
    Public Const Idx_ZuzahlungsstatusGeaendert As Integer = 103
    Private Const Header_ZuzahlungsstatusGeaendert As String = "Zuzahlungsstatus geändert"
    Private Const Content_ZuzahlungsstatusGeaendert As String = "Der Zuzahlungsstatus des Patienten hat sich seit der Rezeptanlage geändert. " +
        "Bitte prüfen Sie ob die zu leistenden Zuzahlung des Patienten noch korrekt ist "

    ''' <summary>
    ''' Index 104 is the last used number in the 100 group. A new note would take 105 and needs its
    ''' own Case in SetHinweisText.
    ''' </summary>
    Public Const Idx_DefaultPositionsUsed As Integer = 104
    Private Const Header_DefaultPositionsUsed As String = "Standartvorlage wird verwendet"
    Private Const Content_DefaultPositionsUsed As String = "Zum Bedrucken der Verordnung wird die Standartvorlage verwendet. Bitte lesen Sie im Benutzerhandbuch nach, wie sie die Vorlage ggf. anpassen"


    ''' <summary>
    ''' 0 is a real hint index, so it cannot be used to mean "no hint".
    ''' </summary>
    Public Const Idx_DatenUnvollstaendig As Integer = 0
    ''' <summary>
    ''' This header belongs to index 0, so SetHinweisText(0) adds this input error. An Integer
    ''' variable left at its default value therefore raises it too.
    ''' </summary>
    Private Const Header_DatenUnvollstaendig As String = "Verfollständigen Sie die fehlenden Daten"
    ''' <summary>
    ''' Input-error entries show only a header; their content is the fixed text "---".
    ''' </summary>
    Private Const Content_DatenUnvollstaendig As String = "---"

    ''' <summary>
    ''' Input errors run 0 to 8 without gaps. Each one is added with errorProvider._ERROR and the
    ''' category "Eingabefehler".
    ''' </summary>
    Public Const Idx_PatientAuswaehlen As Integer = 1
    Private Const Header_PatientAuswaehlen As String = "Wählen Sie zunächst einen Patienten aus"
    Private Const Content_PatientAuswaehlen As String = "---"

    Public Const Idx_ArztAuswaehlen As Integer = 2
    Private Const Header_ArztAuswaehlen As String = "Wählen Sie den behandelnden Arzt aus"
    Private Const Content_ArztAuswaehlen As String = "---"

    ''' <summary>
    ''' Indices 3 to 5 cover the count fields for administrative costs and home visits, 6 to 8 the
    ''' counts for the three remedy kinds. Only the header tells them apart, because every content
    ''' is "---".
    ''' </summary>
    Public Const Idx_AnzahlVerwaltungskosten As Integer = 3
    Private Const Header_AnzahlVerwaltungskosten As String = "Tragen Sie bei den Verwaltungskosten zunächst die entsprechende Anzahl ein"
    Private Const Content_AnzahlVerwaltungskosten As String = "---"

    Public Const Idx_AnzahlHausbesuchePauschal As Integer = 4
    Private Const Header_AnzahlHausbesuchePauschal As String = "Tragen Sie bei den Hausbesuchen (pauschal) die entsprechende Anzahl ein"
    Private Const Content_AnzahlHausbesuchePauschal As String = "---"

    Public Const Idx_AnzahlHausbesuche As Integer = 5
    Private Const Header_AnzahlHausbesuche As String = "Tragen Sie bei den Hausbesuchen die entsprechende Anzahl ein"
    Private Const Content_AnzahlHausbesuche As String = "---"


    Public Const Idx_AnzahlPrimaereHM As Integer = 6
    Private Const Header_AnzahlPrimaereHM As String = "Tragen Sie die Anzahl für das primäre Heilmittel ein"
    Private Const Content_AnzahlPrimaereHM As String = "---"

    Public Const Idx_AnzahlSekundaereHM As Integer = 7
    Private Const Header_AnzahlSekundaereHM As String = "Tragen Sie die Anzahl für das sekundäre Heilmittel ein"
    Private Const Content_AnzahlSekundaereHM As String = "---"

    Public Const Idx_AnzahlErgaenzendeHM As Integer = 8
    Private Const Header_AnzahlErgaenzendeHM As String = "Tragen Sie die Anzahl für das ergänzende Heilmittel ein"
    Private Const Content_AnzahlErgaenzendeHM As String = "---"

    ''' <summary>
    ''' Configuration path errors run 50 to 58. All of them use _ERROR with the category
    ''' "Konfigurationsfehler", and the header names the storage location that is missing.
    ''' </summary>
    Public Const Idx_Config_Ausfallrechnung_Path As Integer = 50
    Private Const Header_Config_Ausfallrechnung_Path As String = "Ausfallrechnungen"
    Private Const Content_Config_Ausfallrechnung_Path As String = "Der Ablageort für erzeugte Ausfallrechnungen ist nicht definiert!"

    Public Const Idx_Config_Berichte_Path As Integer = 51
    Private Const Header_Config_Berichte_Path As String = "Arztberichte"
    Private Const Content_Config_Berichte_Path As String = "Der Ablageort für Arztberichte ist nicht definiert!"

    Public Const Idx_Config_DTA_Path As Integer = 52
    Private Const Header_Config_DTA_Path As String = "DTA"
    Private Const Content_Config_DTA_Path As String = "Der Ablageort für erzeugte Abrechnungsdateien ist nicht definiert!"

    Public Const Idx_Config_PrivRechng_Path As Integer = 53
    Private Const Header_Config_PrivRechng_Path As String = "Privatrechnungen"
    Private Const Content_Config_PrivRechng_Path As String = "Der Ablageort für erzeugte Privatrechnungen ist nicht definiert!"

    Public Const Idx_Config_Verordnungen_Path As Integer = 54
    Private Const Header_Config_Verordnungen_Path As String = "Verordnungen"
    Private Const Content_Config_Verordnungen_Path As String = "Der Ablageort für gescannte Verordnungen ist nicht definiert!"

    Public Const Idx_Config_ZuzahlRg_Path As Integer = 55
    Private Const Header_Config_ZuzahlRg_Path As String = "Zuzahlungsrechnungen"
    Private Const Content_Config_ZuzahlRg_Path As String = "Der Ablageort für erzeugte Zuzahlungsrechnungen ist nicht definiert!"

    ''' <summary>
    ''' Index 56 is the storage location for certificates. Its header and content follow the same
    ''' pattern as the other path errors.
    ''' </summary>
    Public Const Idx_Config_Keystore_Path As Integer = 56
    Private Const Header_Config_Keystore_Path As String = "Keystore"
    Private Const Content_Config_Keystore_Path As String = "Der Ablageort für Zertifikate ist nicht definiert!"

    Public Const Idx_Config_Genehmigungen_Path As Integer = 57
    Private Const Header_Config_Genehmigungen_Path As String = "Genehmigungen"
    Private Const Content_Config_Genehmigungen_Path As String = "Der Ablageort für Genehmigungen ist nicht definiert!"

    ''' <summary>
    ''' Index 58 is the highest configuration index. Extending this group means adding a constant
    ''' pair here and a matching Case below, or SetHinweisText silently ignores the new index.
    ''' </summary>
    Public Const Idx_Config_Template_Path As Integer = 58
    Private Const Header_Config_Template_Path As String = "Templates"
    Private Const Content_Config_Template_Path As String = "Der Ablageort für Templates ist nicht definiert!"

    ''' <summary>
    ''' Both handlers only forward the index, so they can be wired to events that carry an index.
    ''' </summary>
    Public Sub EventHandlerSet(ByVal idx As Integer)
        ' Passes the index through unchanged, so the two calls behave the same:
        ' EventHandlerSet(52) and SetHinweisText(52) add the same entry.
        Call SetHinweisText(idx)
    End Sub
    Public Sub EventHandlerRemove(ByVal idx As Integer)
        ' Passes the index through unchanged, so the index is also the only key for removal.
        Call RemoveHinweisText(idx)
    End Sub


    ''' <summary>
    ''' Finds idx among the Case constants and passes idx itself, a severity, a category label, the
    ''' header and the content to errorProvider.AddError. For example, SetHinweisText(52) calls
    ''' AddError(52, _ERROR, "Konfigurationsfehler", "DTA", the DTA content text, 0). Because idx is
    ''' forwarded, the key that AddError receives always matches the one RemoveHinweisText later
    ''' passes to RemoveError.
    ''' </summary>
    Public Sub SetHinweisText(ByVal idx As Integer)

        ' An index not listed here falls through without adding anything and without an error.
        Select Case idx

            ' Select Case compares idx by equality against constants. Matching is done on the
            ' number alone, so a misspelled constant name elsewhere cannot cause a mismatch, but a
            ' reused number can.
            Case Idx_TextZuzahlungNichtZuverlaessig
                ' The second argument to AddError is 0 for input and configuration errors, 1 for
                ' notes and warnings, and 2 for the co-payment calculation mode. The last argument
                ' is always 0.
                Call errorProvider.AddError(idx, errorProvider._WARNING, "Hinweis", Header_TextZuzahlungNichtZuverlaessig, Content_TextZuzahlungNichtZuverlaessig, 0)

            Case Idx_ZuzahlungsberechnungTermingenau
                ' 101 and 102 share the same category text and group 2. Setting one does not
                ' remove the other.
                Call errorProvider.AddError(idx, errorProvider._Info, "Berechnung der Zuzahlung: ", Header_ZuzahlungsberechnungTermingenau, Content_ZuzahlungsberechnungTermingenau, 0)

            ' Both mode entries stay registered under separate keys. To switch the displayed mode
            ' from 101 to 102, call RemoveHinweisText(101) and then SetHinweisText(102).
            Case Idx_ZuzahlungsberechnungNachAnlage
                Call errorProvider.AddError(idx, errorProvider._Info, "Berechnung der Zuzahlung: ", Header_ZuzahlungsberechnungNachAnlage, Content_ZuzahlungsberechnungNachAnlage, 0)

            ' A status-change warning, added with the same severity and argument layout as index
            ' 104.
            Case Idx_ZuzahlungsstatusGeaendert
                Call errorProvider.AddError(idx, errorProvider._WARNING, "Warnung", Header_ZuzahlungsstatusGeaendert, Content_ZuzahlungsstatusGeaendert, 0)

            Case Idx_DefaultPositionsUsed
                Call errorProvider.AddError(idx, errorProvider._WARNING, "Warnung", Header_DefaultPositionsUsed, Content_DefaultPositionsUsed, 0)

            ' Index 0 is the generic "incomplete data" error. The more specific input errors 1 to
            ' 8 are separate keys and do not replace it.
            Case Idx_DatenUnvollstaendig
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_DatenUnvollstaendig, Content_DatenUnvollstaendig, 0)

            Case Idx_PatientAuswaehlen
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_PatientAuswaehlen, Content_PatientAuswaehlen, 0)

            Case Idx_ArztAuswaehlen
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_ArztAuswaehlen, Content_ArztAuswaehlen, 0)

            Case Idx_AnzahlVerwaltungskosten
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_AnzahlVerwaltungskosten, Content_AnzahlVerwaltungskosten, 0)

            Case Idx_AnzahlHausbesuchePauschal
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_AnzahlHausbesuchePauschal, Content_AnzahlHausbesuchePauschal, 0)

            Case Idx_AnzahlHausbesuche
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_AnzahlHausbesuche, Content_AnzahlHausbesuche, 0)

            Case Idx_AnzahlPrimaereHM
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_AnzahlPrimaereHM, Content_AnzahlPrimaereHM, 0)

            Case Idx_AnzahlSekundaereHM
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_AnzahlSekundaereHM, Content_AnzahlSekundaereHM, 0)

            Case Idx_AnzahlErgaenzendeHM
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Eingabefehler", Header_AnzahlErgaenzendeHM, Content_AnzahlErgaenzendeHM, 0)


            ' From here to the end of the Select, each Case differs only in its index and in the
            ' Header_/Content_ pair it forwards.
            Case Idx_Config_Ausfallrechnung_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_Ausfallrechnung_Path, Content_Config_Ausfallrechnung_Path, 0)

            Case Idx_Config_Berichte_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_Berichte_Path, Content_Config_Berichte_Path, 0)

            Case Idx_Config_DTA_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_DTA_Path, Content_Config_DTA_Path, 0)

            Case Idx_Config_PrivRechng_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_PrivRechng_Path, Content_Config_PrivRechng_Path, 0)

            Case Idx_Config_Verordnungen_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_Verordnungen_Path, Content_Config_Verordnungen_Path, 0)

            Case Idx_Config_ZuzahlRg_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_ZuzahlRg_Path, Content_Config_ZuzahlRg_Path, 0)

            Case Idx_Config_Keystore_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_Keystore_Path, Content_Config_Keystore_Path, 0)

            Case Idx_Config_Genehmigungen_Path
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_Genehmigungen_Path, Content_Config_Genehmigungen_Path, 0)

            Case Idx_Config_Template_Path
                ' This is the last match. An idx outside 0–8, 50–58 and 100–104 leaves the Select
                ' without calling AddError.
                Call errorProvider.AddError(idx, errorProvider._ERROR, "Konfigurationsfehler", Header_Config_Template_Path, Content_Config_Template_Path, 0)

        End Select


    End Sub

    ''' <summary>
    ''' Unlike SetHinweisText, this method does not check idx against the known constants; the index
    ''' is handed straight to errorProvider.RemoveError. Removing an entry therefore needs only the
    ''' number that was used to add it.
    ''' </summary>
    Public Sub RemoveHinweisText(ByVal idx As Integer)


        ' Forwards any index to RemoveError, including indices that SetHinweisText never adds.
        Call errorProvider.RemoveError(idx)

    End Sub


   

End Module
