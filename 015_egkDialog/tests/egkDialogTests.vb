Imports System.IO
Imports System.Globalization
Imports System.Threading
Imports Xunit

' Both tests set the process-wide MINEZO_CARD_FILE, so they must not run in parallel.
<Collection("card terminal")>
Public Class egkDialogTests

    <Fact>
    Public Sub ReadsEgkCardFileIntoEgkDaten()
        ' A unique temporary file, so parallel or repeated runs never read each other's card.
        Dim card As String = Path.Combine(Path.GetTempPath(), "card_" & Guid.NewGuid().ToString("N") & ".xml")
        File.WriteAllText(card,
            "<Karte Typ=""eGK"">" &
            "<PD><vsd:UC_PersoenlicheVersichertendatenXML xmlns:vsd=""http://ws.gematik.de/fa/vsdm/vsd/v5.2""><vsd:Versicherter>" &
            "<vsd:Versicherten_ID>A123456789</vsd:Versicherten_ID><vsd:Person><vsd:Geburtsdatum>19800315</vsd:Geburtsdatum>" &
            "<vsd:Vorname>Erika</vsd:Vorname><vsd:Nachname>Mustermann</vsd:Nachname><vsd:Geschlecht>W</vsd:Geschlecht>" &
            "<vsd:StrassenAdresse><vsd:Postleitzahl>12345</vsd:Postleitzahl><vsd:Ort>Musterstadt</vsd:Ort>" &
            "<vsd:Strasse>Hauptstrasse</vsd:Strasse><vsd:Hausnummer>1</vsd:Hausnummer></vsd:StrassenAdresse></vsd:Person>" &
            "</vsd:Versicherter></vsd:UC_PersoenlicheVersichertendatenXML></PD>" &
            "<VD><vsd:UC_AllgemeineVersicherungsdatenXML xmlns:vsd=""http://ws.gematik.de/fa/vsdm/vsd/v5.2""><vsd:Versicherter>" &
            "<vsd:Versicherungsschutz><vsd:Beginn>20150401</vsd:Beginn><vsd:Kostentraeger>" &
            "<vsd:Kostentraegerkennung>101575519</vsd:Kostentraegerkennung><vsd:Name>AOK Test</vsd:Name>" &
            "<vsd:AbrechnenderKostentraeger><vsd:Kostentraegerkennung>109519005</vsd:Kostentraegerkennung><vsd:Name>AOK Abrechnung</vsd:Name>" &
            "</vsd:AbrechnenderKostentraeger></vsd:Kostentraeger></vsd:Versicherungsschutz>" &
            "<vsd:Zusatzinfos><vsd:Versichertenart>1</vsd:Versichertenart></vsd:Zusatzinfos>" &
            "</vsd:Versicherter></vsd:UC_AllgemeineVersicherungsdatenXML></VD></Karte>")
        ' FormEGK is expected to read the card from the file this variable names.
        Environment.SetEnvironmentVariable("MINEZO_CARD_FILE", card)
        ' The dialog runs on this same thread, so its date handling sees this culture; 19800315
        ' and 20150401 must come out as the dates asserted below.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")

        ' Five reads in a row: each dialog closes by itself once the card is read.
        Dim dialog As FormEGK = Nothing
        ' Each read uses a new dialog that must close by itself; the read number in the message
        ' shows which one stayed open, and the data checked below comes from the last dialog.
        For read As Integer = 1 To 5
            dialog = New FormEGK
            Assert.True(ShowUntilClosed(dialog, Nothing), "read " & read & ": the dialog stayed open")
        Next
        Dim data As FormEGK.eGKDaten = dialog.getEGK()

        Assert.True(dialog.ReaderResult)
        Assert.Equal("eGK", data.cardType)
        Assert.Equal("Mustermann", data.Name)
        Assert.Equal("Erika", data.Vorname)
        Assert.Equal(New Date(1980, 3, 15), data.Gebdatum)
        Assert.Equal("A123456789", data.Versichertennummer)
        Assert.Equal(New Date(2015, 4, 1), data.Versicherungsschutz_Beginn)
        ' The file has two Kostentraegerkennung elements: the outer one must land in
        ' Kostentraeger, the one nested in AbrechnenderKostentraeger in its own field.
        Assert.Equal("101575519", data.Kostentraeger)
        Assert.Equal("109519005", data.AbrechnenderKostentraeger)
        Assert.Equal("AOK Abrechnung", data.Name_AbrechnenderKostentraeger)
        ' XMLData_Pers keeps the text of the PD part, where the first name stands.
        Assert.Contains("Erika", data.XMLData_Pers)
    End Sub

    <Fact>
    Public Sub NoCardReportsCommunicationErrorAndClosesTheDialog()
        ' Without a card file the dialog cannot read a card.
        Environment.SetEnvironmentVariable("MINEZO_CARD_FILE", Nothing)
        Dim dialog As New FormEGK
        Dim message As String = Nothing

        ' The helper hands over the caption of each other form it answers; the error message is
        ' expected to be captioned "Kommunikationsfehler".
        Assert.True(ShowUntilClosed(dialog, Sub(text) message = text), "the dialog stayed open")

        Assert.Equal("Kommunikationsfehler", message)
        Assert.False(dialog.ReaderResult)
        ' With no card read, the returned data keeps its defaults.
        Assert.Null(dialog.getEGK().cardType)
    End Sub

    <Fact>
    Public Sub TickerTicksAgainWhenStartedAfterAStop()
        Dim ticker As New ThreadEvent With {.Intervall = 1}
        Dim count As Integer = 0, background As Boolean = False
        ' The handler runs on the ticker's thread, hence Interlocked here and Volatile.Read when
        ' the test thread reads count.
        AddHandler ticker.received, Sub(sender, e)
                                        background = Thread.CurrentThread.IsBackground
                                        Interlocked.Increment(count)
                                    End Sub
        ticker.start()
        Thread.Sleep(300)
        ticker.stopped()
        ' Events from the first run are counted into before, so only the second run's events are
        ' compared.
        Dim before As Integer = Volatile.Read(count)

        ticker.start()
        ' 1.5 s leaves time for the event at start and the one after a second, but not for one at
        ' two seconds.
        Thread.Sleep(1500)
        ticker.stopped()

        ' one event at once and one after a second
        Assert.Equal(2, Volatile.Read(count) - before)
        ' a dialog closed before its read leaves no thread that keeps the program alive
        Assert.True(background)
    End Sub

    ''' <summary>Shows the dialog, answers the message boxes it opens (their captions go to answered) as a user would,
    ''' and tells whether it closed by itself within ten seconds; if not, it is closed here.</summary>
    Private Function ShowUntilClosed(dialog As FormEGK, answered As Action(Of String)) As Boolean
        ' ShowDialog blocks but pumps messages on this thread, so this Windows Forms timer ticks
        ' on the UI thread while the dialog is up.
        Dim started As Date = Date.Now
        Dim closedByItself As Boolean = True
        Dim watch As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler watch.Tick, Sub()
                                   ' Copied to a list because closing forms changes
                                   ' Application.OpenForms during the loop.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f IsNot dialog Then
                                           answered?.Invoke(f.Text)
                                           ' Posted with BeginInvoke so it runs after this tick
                                           ' handler returns; setting DialogResult on a modal form
                                           ' closes it, as clicking OK would.
                                           f.BeginInvoke(Sub() f.DialogResult = DialogResult.OK)
                                       End If
                                   Next
                                   ' After ten seconds the dialog is closed here, so ShowDialog
                                   ' returns and the test fails instead of hanging.
                                   If (Date.Now - started).TotalSeconds > 10 Then
                                       closedByItself = False
                                       dialog.Close()
                                   End If
                               End Sub
        watch.Start()
        dialog.ShowDialog()
        watch.Stop()
        Return closedByItself
    End Function

End Class
