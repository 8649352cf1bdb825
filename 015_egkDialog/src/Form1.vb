' Reads a German health insurance card through a card terminal and fills a public structure with
' the holder's personal and insurance data. On load the form starts a background thread that asks
' the card object which card type is present. On a communication error, that thread sets
' ReaderResult to False and closes the form through BeginInvoke. Otherwise it stores the type in
' _cType and starts the ticker, whose received handler reads the card and closes the form. For an
' eGK the two returned XML documents are walked node by node, and each text value is routed by
' element name into eGK; for a KVK only the raw data string is kept.
Imports System.Threading
Imports eGK
Imports NorveTix.CardReader
Imports NorveTix.CardReader.Results
Imports System.IO
Imports System.Xml
Imports DevComponents.DotNetBar

''' <summary>
''' Namespace für den Kartendialog
''' </summary>
''' <remarks></remarks>
''' <summary>
''' Hauptdialog
''' </summary>
''' <remarks></remarks>
Public Class FormEGK
    Inherits DevComponents.DotNetBar.Office2007Form

    ''' <summary>
    ''' Instanzklasse
    ''' </summary>
    ''' <remarks></remarks>
    Dim eGKReader As New eGKarte

    ''' <summary>
    ''' Ergebnis der Kartenübertragung
    ''' </summary>
    ''' <remarks></remarks>
    Public ReaderResult As Boolean

    ''' <summary>
    ''' Thread der eine Ein-Thread-Applikation realisiert
    ''' </summary>
    ''' <remarks></remarks>
    Dim trd As Thread

    ''' <summary>
    ''' Written on the worker thread in ThreadTask and read in ExampleTicker_received to pick the
    ''' read branch. It is only assigned for eGK, KVK and VersicherungsNachweis.
    ''' </summary>
    Private _cType As eGK.eGKarte.cardType

    ''' <summary>
    ''' Thread Monitor
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents ExampleTicker As New ThreadEvent

    ''' <summary>
    ''' Start des Einlesevorganges
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ThreadTask()
        Dim logPath As String = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ALGE"
        Dim a_cType As eGKarte.cardType
        Try
            ' Runs off the UI thread, so a slow or absent terminal does not block the form.
            a_cType = eGKReader.checkIfCardIsPresent()
        Catch err As Exception
            MessageBoxEx.Show("Es trat ein Kommunikationsfehler auf!" & vbCrLf &
                              "Möglicherweise ist kein Kartenleser an den PC angeschlossen!", "Kommunikationsfehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ReaderResult = False
            ' The form must be closed on its own thread, so Close is queued through BeginInvoke.
            ' Exit Sub keeps the ticker from being started.
            BeginInvoke(New MethodInvoker(AddressOf Close))
            Exit Sub
        End Try

        ' Copies only the three known card types into _cType; any other result leaves _cType
        ' unchanged.
        Select Case a_cType
            Case eGKarte.cardType.eGK
                _cType = eGKarte.cardType.eGK
            Case eGKarte.cardType.KVK
                _cType = eGKarte.cardType.KVK
            Case eGKarte.cardType.VersicherungsNachweis
                _cType = eGKarte.cardType.VersicherungsNachweis
        End Select
        ' The card is read in ExampleTicker_received, the handler of this ticker's received event,
        ' not here.
        ExampleTicker.Intervall = 1
        ExampleTicker.start()
    End Sub

    ''' <summary>
    ''' Fields marked PD are filled from the personal-data XML and VD from the insurance-data XML by
    ''' parseXMLData. The two _gelesen flags tell the first occurrence of a repeated tag from later
    ''' ones.
    ''' </summary>
    Public Structure eGKDaten
        Public cardType As String
        Public kvkData As String
        Public Kassebezeichnung As String 'PD
        Public Kassenaerzlichevereinigung As String 'PD
        Public Name As String 'PD
        Public Vorname As String 'PD
        Public Gebdatum As Date 'PD
        Public Geschlecht As String 'PD
        Public PLZ As String 'PD
        Public Ort As String 'PD
        Public Strasse As String 'PD
        Public HNR As String 'PD
        Public Versichertennummer As String 'VD
        Public Versichertenstatus As String 'VD
        Public Zuzahlungsstatus As String 'VD
        Public Versicherungsschutzbeginn As Date 'VD
        Public Gueltigkeit As Date 'VD
        Public Lichtbild As String 'VD
        Public Versicherungsschutz_Beginn As Date 'VD
        Public Kostentraeger As String 'VD
        Public Kostentraeger_Laendercode As String 'VD
        Public kostetraeger_gelesen As Boolean
        Public AbrechnenderKostentraeger As String 'VD
        Public Name_Kostentraeger As String 'VD
        Public Name_Kostenträger_gelesen As Boolean
        Public Name_AbrechnenderKostentraeger As String 'VD
        Public Rechtskreis As String 'VD
        Public Versichertenart As String 'VD
        Public Versichertenstatus_RSA As String 'VD
        Public Kostenerstattung_Ambulant As String 'VD
        Public Kostenerstattung_Stationaer As String 'VD
        Public WOP As String 'VD
        Public XMLData_Pers As String 'XML
        Public XMLData_Vers As String 'XML
    End Structure

    ''' <summary>
    ''' Filled in place by parseXMLData and VCardReader. Being a structure, it is returned by getEGK
    ''' as a copy.
    ''' </summary>
    Public eGK As eGKDaten

    Public Event logEvent(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Raises logEvent with no sender. Both strings travel in a LogEventArgs, which handlers must
    ''' cast from EventArgs.
    ''' </summary>
    Public Sub log(ByVal msg As String, ByVal msg1 As String)
        Dim mArgs As New LogEventArgs With {.msg = msg, .msg1 = msg1}
        RaiseEvent logEvent(Nothing, mArgs)
    End Sub

    Public Shared ReadOnly egkDialog_dll_version As String = "2.0"


    Public Function getEGK() As eGKDaten
        Return eGK
    End Function


    ''' <summary>
    ''' Maps one XML text value to an eGK field by its element name. A prefixed name such as
    ''' vsd:Nachname is split on the colon and its local part used. A name with two or more colons
    ''' leaves xmlIDB empty, so the value is dropped, as is any unknown name.
    ''' </summary>
    Private Sub parseXMLData(ByVal id As String, ByVal content As String)
        Dim s As String
        ' Ten-character buffer for a dd.MM.yyyy string built from a yyyyMMdd value.
        Dim FmDate As Char() = New Char(9) {}
        Dim xmlID As String() = id.Split(":"c)
        Dim xmlIDB As String = ""
        Select Case xmlID.Length
            Case 1
                xmlIDB = xmlID(0)
            Case 2
                xmlIDB = xmlID(1)
        End Select
        Select Case xmlIDB
            Case "Kassebezeichnung"
                Me.eGK.Kassebezeichnung = content
            Case "Kassenaerzlichevereinigung"
                Me.eGK.Kassenaerzlichevereinigung = content
            Case "Nachname"
                Me.eGK.Name = content
            Case "Vorname"
                Me.eGK.Vorname = content
            Case "Geburtsdatum"
                ' Reorders yyyyMMdd to dd.MM.yyyy, e.g. 19800115 becomes 15.01.1980, then parses
                ' it with the current culture. Content shorter than eight characters throws here,
                ' outside the Try, so the exception reaches the catch in XMLReader and ends that
                ' document's parse.
                FmDate(0) = content(6)
                FmDate(1) = content(7)
                FmDate(2) = "."c
                FmDate(3) = content(4)
                FmDate(4) = content(5)
                FmDate(5) = "."c
                FmDate(6) = content(0)
                FmDate(7) = content(1)
                FmDate(8) = content(2)
                FmDate(9) = content(3)
                Try
                    s = New String(FmDate)
                    Me.eGK.Gebdatum = Convert.ToDateTime(s)
                Catch ex As Exception
                    log(Me.ToString, ex.ToString)

                End Try

            Case "Geschlecht"
                Me.eGK.Geschlecht = content
            Case "Postleitzahl"
                Me.eGK.PLZ = content
            Case "Ort"
                Me.eGK.Ort = content
            Case "Strasse"
                Me.eGK.Strasse = content
            Case "Hausnummer"
                Me.eGK.HNR = content
            Case "Versicherten_ID"
                Me.eGK.Versichertennummer = content
            Case "Versichertenstatus"
                Me.eGK.Versichertenstatus = content
            Case "Zuzahlungsstatus"
                Me.eGK.Zuzahlungsstatus = content
            Case "Versicherungsschutzbeginn"
                Try
                    ' Parsed as is, with no reordering. On failure the field keeps its previous
                    ' value and the error is logged.
                    Me.eGK.Versicherungsschutzbeginn = Convert.ToDateTime(content)
                Catch ex As Exception
                    log(Me.ToString, ex.ToString)

                End Try
            Case "Gueltigkeit"
                Try
                    Me.eGK.Gueltigkeit = Convert.ToDateTime(content)
                Catch ex As Exception
                    log(Me.ToString, ex.ToString)

                End Try
            Case "Lichtbild"
                Me.eGK.Lichtbild = content
            Case "Beginn"
                ' Same yyyyMMdd to dd.MM.yyyy reordering as Geburtsdatum.
                FmDate(0) = content(6)
                FmDate(1) = content(7)
                FmDate(2) = "."c
                FmDate(3) = content(4)
                FmDate(4) = content(5)
                FmDate(5) = "."c
                FmDate(6) = content(0)
                FmDate(7) = content(1)
                FmDate(8) = content(2)
                FmDate(9) = content(3)
                Try
                    s = New String(FmDate)
                    Me.eGK.Versicherungsschutz_Beginn = Convert.ToDateTime(s)
                Catch ex As Exception
                    log(Me.ToString, ex.ToString)

                End Try
            Case "Kostentraegerkennung"
                ' The first Kostentraegerkennung seen goes to Kostentraeger, and every later one
                ' to AbrechnenderKostentraeger.
                If Me.eGK.kostetraeger_gelesen = False Then
                    Me.eGK.Kostentraeger = content
                    Me.eGK.kostetraeger_gelesen = True
                Else
                    Me.eGK.AbrechnenderKostentraeger = content
                End If
            Case "Kostentraegerlaendercode"
                Me.eGK.Kostentraeger_Laendercode = content
            Case "Name"
                ' Same first-versus-later rule for Name elements; the holder's surname comes from
                ' Nachname, not from here.
                If Me.eGK.Name_Kostenträger_gelesen = False Then
                    Me.eGK.Name_Kostentraeger = content
                    Me.eGK.Name_Kostenträger_gelesen = True
                Else
                    Me.eGK.Name_AbrechnenderKostentraeger = content
                End If
            Case "Rechtskreis"
                Me.eGK.Rechtskreis = content
            Case "Versichertenart"
                Me.eGK.Versichertenart = content
            Case "Versichertenstatus_RSA"
                Me.eGK.Versichertenstatus_RSA = content
            Case "Kostenerstattung_ambulant"
                Me.eGK.Kostenerstattung_Ambulant = content
            Case "Kostenerstattung_stationaer"
                Me.eGK.Kostenerstattung_Stationaer = content
            Case "WOP"
                Me.eGK.WOP = content
        End Select
    End Sub
    ''' <summary>
    ''' Abbruch des Einlesevorganges
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ToolStripButtonBeenden_Click(sender As Object, e As EventArgs)
        ' Only closes the form; the worker is a background thread and does not keep the process
        ' alive.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Beim Laden des Formulares Thread initialisieren und starten
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FormEGK_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Assumed successful until ThreadTask hits a communication error.
        ReaderResult = True
        ' The card check runs on its own thread so the dialog can be shown while the terminal
        ' responds.
        trd = New Thread(AddressOf Me.ThreadTask)
        trd.IsBackground = True
        trd.Start()
    End Sub

    ''' <summary>
    '''Thread Empfangsereignis
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ExampleTicker_received(ByVal sender As Object, ByVal e As ThreadEvent.ThreadEventEventArgs) Handles ExampleTicker.received
        ' Reset so that the first cost-bearer tags of this read fill the primary fields again.
        Me.eGK.kostetraeger_gelesen = False
        Me.eGK.Name_Kostenträger_gelesen = False

        If _cType = eGKarte.cardType.eGK Then
            Me.eGK.cardType = "eGK"
            'Arbeits variable deklarieren
            Dim xmlPers As String
            Dim xmlVers As String

            'Zugriff auf das Kartenterminal
            Dim ct As New CardTerminalClient(New CherrySt2052Api(), 1, 1)

            Try

                ' Reset, card request and eGK selection must precede the read; afterwards the card
                ' is ejected and the terminal reset and released. If any step throws, the
                ' remaining steps, Dispose included, are skipped and the exception text is shown.
                ct.ResetCT()
                ct.RequestICC()
                ct.SelectEGK()

                Dim result As EgkResult = ct.ReadEGK(xmlPers, xmlVers)

                ct.EjectICC()
                ct.ResetCT()
                ct.Dispose()
                ' Raw XML is kept alongside the parsed fields.
                Me.eGK.XMLData_Pers = result.Pers_Daten
                Me.eGK.XMLData_Vers = result.Vers_Daten




                ' The _gelesen flags are not reset between these two calls, so the
                ' first-versus-later rule spans both documents.
                XMLReader(result.Pers_Daten)
                XMLReader(result.Vers_Daten)
            Catch ex As Exception
                MsgBox(ex.ToString(), MsgBoxStyle.OkOnly, "Exception")
            End Try
        End If

        ' KVK cards yield no XML; only the raw Vers_Daten string is stored, through VCardReader.
        If _cType = eGKarte.cardType.KVK Then
            Me.eGK.cardType = "KVK"
            'Zugriff auf das Kartenterminal
            Dim ct As New CardTerminalClient(New CherrySt2052Api(), 1, 1)
            ct.ResetCT()
            ct.RequestICC()
            ct.SelectKVK()

            Dim result As KvkResult = ct.ReadKVK()

            ct.EjectICC()
            ct.ResetCT()
            ct.Dispose()
            VCardReader(result.Vers_Daten)
        End If
        If _cType = eGKarte.cardType.VersicherungsNachweis Then
            ' No data is read for this type; only the type marker is set.
            Me.eGK.cardType = "Other"
        End If
        ' Stops the ticker, waits for the worker thread to end, then closes the dialog.
        ExampleTicker.stopped()
        trd.Join()
        Me.Close()
        Dim x As String = e.ReceivedText
    End Sub
    Private Sub VCardReader(ByVal _file As String)
        Me.eGK.kvkData = _file
    End Sub
    Private Sub XMLReader(ByVal file As String)

        'Laden der XML Datei
        Dim xmlTextReader As XmlTextReader = New XmlTextReader(New IO.StringReader(file))
        ' No external resources are resolved while reading the card XML.
        xmlTextReader.XmlResolver = Nothing
        ' Consumes the first node before the loop, so that node is never passed to parseXMLData.
        xmlTextReader.Read()

        Try
            'Einlesen der XML Datei					
            Dim xmlReader As XmlReader = xmlTextReader
            ' Name of the most recent start element, prefix included; each following text node is
            ' attributed to it.
            Dim lastKnownElement As String = ""

            While xmlReader.Read()

                Select Case xmlReader.NodeType
                    Case XmlNodeType.Element
                        Console.WriteLine(xmlReader.Name)
                        ' Attributes are only written to the console. The reader is left on the
                        ' last attribute, so lastKnownElement then receives that attribute's name
                        ' rather than the element's.
                        If xmlReader.AttributeCount > 0 Then
                            While xmlReader.MoveToNextAttribute()
                                Console.WriteLine("Feldname: " + xmlReader.Name + " -> Feldwert: " + xmlReader.Value)
                            End While
                            lastKnownElement = xmlReader.Name
                        End If
                        lastKnownElement = xmlReader.Name

                    Case XmlNodeType.Text
                        Console.WriteLine("Es folgt ein Text: " + xmlReader.Value)
                        ' Whitespace nodes have their own node type and are not passed on.
                        parseXMLData(lastKnownElement, xmlReader.Value)
                End Select

            End While
            xmlReader.Close()
            xmlReader = Nothing
        Catch ex As Exception
            ' Any error, including one thrown from parseXMLData, ends this document's parse and is
            ' logged; fields already set keep their values.
            log(Me.ToString, ex.ToString)

        End Try
    End Sub

End Class
