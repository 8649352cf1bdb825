Imports System.IO
Imports Xunit

Public Class FormMainTests

    ''' <summary>The single §302 invoice form: its sample invoice totalled and written as an EDIFACT interchange (File_1.txt).</summary>
    <Fact>
    Public Sub WritesTheSingleInvoiceAsEdifactFile()
        ' German culture makes amounts print with a decimal comma, which is what the EHE segment
        ' check below expects ("600,00", "0,00").
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "einzel_" & Guid.NewGuid().ToString("N"))).FullName
        Dim cwd As String = Directory.GetCurrentDirectory()
        ' The interchange file is read from the temp folder after the click, so the form writes
        ' File_1.txt into the current directory; the Finally block restores the old directory even
        ' when an assertion fails.
        Directory.SetCurrentDirectory(dir)
        Try
            Dim f As New FormMain
            f.Show()
            ' With the tax amount at zero, the invoice total is the sum of the sample's positions,
            ' 600.
            f.TextBoxX_MWS_Betrag.Text = "0"
            f.ButtonXBerechnen.PerformClick()
            Assert.Equal("600", f.TextBoxXGesRechnung.Text)
            f.ButtonXTest.PerformClick()
            f.Close()
            Dim edi As String = File.ReadAllText(Path.Combine(dir, "File_1.txt"))
            Assert.StartsWith("UNB+UNOC:3++234567890+20150114:", edi)
            Assert.Contains("NAD+Mustermann+Max+19700101+Musterweg 1+12345+Musterstadt+D'", edi)
            Assert.Contains("EHE+22:00206+53001+1+600,00+20150101+0,00+0'", edi)
            ' The interchange ends with the UNZ trailer followed by a line break.
            Assert.EndsWith("UNZ+000002+00001'" & Environment.NewLine, edi)
        Finally
            Directory.SetCurrentDirectory(cwd)
        End Try
    End Sub

End Class
