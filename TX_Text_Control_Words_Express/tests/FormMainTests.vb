Imports System.IO
Imports Xunit

Public Class FormMainTests

    ' As 003/009 fill an invoice: load the template, name the target, replace, save, close.
    <Fact>
    Public Sub FillTemplate_SavedFileHoldsTheValues()
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim template As String = Path.Combine(dir, "Privatrechnung.rtf")
        Dim target As String = Path.Combine(dir, "Rechnung_4711.rtf")
        ' In RTF \{ and \} are literal braces, so the loaded text holds {Rechnung:Nummer} and the
        ' others; \par ends a paragraph, so both *L placeholders sit on the same line.
        File.WriteAllText(template, "{\rtf1\ansi\deff0{\fonttbl{\f0 Arial;}}\f0 Rechnung \{Rechnung:Nummer\} an \{Empfaenger:Name\}\par " &
                                    "Pos \{*L:Position\}\tab \{*L:GPreis\}\par Summe \{Rechnung:GesamtBrutto\}\par}")
        Dim r(4) As FormMain.sReplacementTable
        ' An Integer, neither String nor String(), so processReplace hands it to serachReplace
        ' through CStr, giving "4711".
        r(0).__property = "Rechnung:Nummer" : r(0).__value = 4711
        r(1).__property = "Empfaenger:Name" : r(1).__value = "Müller"
        ' Both arrays have two elements, so the Pos line is written twice, copy i taking element i
        ' of each array.
        r(2).__property = "*L:Position" : r(2).__value = New String() {"1", "2"}
        r(3).__property = "*L:GPreis" : r(3).__value = New String() {"10,00", "20,00"}
        r(4).__property = "Rechnung:GesamtBrutto" : r(4).__value = "30,00"

        Dim frm As New FormMain()
        frm.Show()
        Assert.True(frm.SetFileToLoad(template))
        ' With a target set, FileSave writes there without showing a save dialog.
        frm.SetFileToStore(target)
        frm.processReplace(r)
        frm.FileSave()
        frm.Close()

        Using saved As New RichTextBox()
            saved.LoadFile(target, RichTextBoxStreamType.RichText)
            ' The single Pos line became two lines joined by a line feed, and TrimEnd drops the
            ' line feed after the last paragraph.
            Assert.Equal("Rechnung 4711 an Müller" & vbLf & "Pos 1" & vbTab & "10,00" & vbLf & "Pos 2" & vbTab & "20,00" & vbLf & "Summe 30,00",
                         saved.Text.TrimEnd(ControlChars.Lf))
        End Using
    End Sub

    <Fact>
    Public Sub MissingTemplate_LoadAndAppendFail()
        ' A random name that is never created, so both calls must return False rather than throw.
        Dim missing As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".rtf")
        Using frm As New FormMain()
            frm.Show()
            Assert.False(frm.SetFileToLoad(missing))
            Assert.False(frm.appendFile(missing))
        End Using
    End Sub
End Class
