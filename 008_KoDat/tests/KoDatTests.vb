Imports System.IO
Imports Xunit

Public Class KoDatTests

    ' A small insurers' catalogue: insurer 101575519 with a referring insurer (01), a data acceptance
    ' office for LE group 50 in Bundesland 05 / KV district 20 (02), a paper acceptance office (09) without an e-mail
    ' channel, and after it another institution with one.
    Private Shared Function MakeKoDatXml() As String
        ' A GUID-named folder keeps parallel or repeated runs from sharing files.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "kodat_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim ke0 As String = Path.Combine(dir, "kotr.ke0")
        Dim xml As String = Path.Combine(dir, "KoDat.xml")
        ' Each UNH…UNT message describes one institution. The insurer's VKG lines link it to
        ' 101575520 (01), the data office 109999992 (02) and the paper office 109999993 (09), the
        ' last two for group 50, Bundesland 05 and district 20.
        File.WriteAllLines(ke0, {
            "UNA:+.? '", "UNB+UNOC:3+109905003+999999999+20240101:1200+00001++KE0'",
            "UNH+00001+KOTR:02:001:KV'", "IDK+101575519+99+AOK Test+01'",
            "VKG+01+101575520+++++++++'",
            "VKG+02+109999992+50+109999992+07+07+05+20+00+00000'",
            "VKG+09+109999993+50++++05+20+00+00000'",
            "NAM+01+AOK Testkasse+Geschaeftsstelle'", "ANS+1+12345+Musterstadt+Hauptstrasse 1'", "UNT+000007+00001'",
            "UNH+00002+KOTR:02:001:KV'", "IDK+109999992+99+Annahme+01'", "NAM+01+Datenannahme Test'",
            "ANS+1+54321+Datenstadt+Datenweg 2'", "ASP+01+0211 123+0211 124+Frau Muster+Annahme'",
            "DFU+01+070+++++annahme@example.org'", "UNT+000006+00002'",
            "UNH+00003+KOTR:02:001:KV'", "IDK+109999993+99+Papier+01'", "NAM+01+Papierannahme Test'",
            "ANS+1+65432+Papierstadt+Papierweg 3'", "UNT+000004+00003'",
            "UNH+00004+KOTR:02:001:KV'", "IDK+109999994+99+Andere+01'", "NAM+01+Andere Stelle'",
            "DFU+01+070+++++andere@example.org'", "UNT+000005+00004'", "UNZ+000004+00001'"})
        ' The Ko2XML assembly is loaded by name and its entry point called with the same -i/-o
        ' arguments as on the command line.
        Reflection.Assembly.Load("Ko2XML").EntryPoint.Invoke(Nothing, New Object() {New String() {"-i", ke0, "-o", xml}})
        Return xml
    End Function

    Private Shared Function OpenForm() As FormMain
        Dim form As New FormMain
        form.SetKoDat(MakeKoDatXml())
        ' District, Bundesland and LE group match the VKG 02 and 09 lines, so those offices are
        ' chosen.
        form.setStartKVBezirk("20 Westfalen-Lippe")
        form.setStartBundesland("05 Nordrhein-Westfalen")
        form.setStartLEGruppe("50")
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub FindsInsurerAndItsOfficesForIK()
        Using form As FormMain = OpenForm()
            form.ParseKoDat("101575519")

            Assert.Equal("101575519", form.TextBoxIK.Text)
            Assert.StartsWith("AOK Testkasse Geschaeftsstelle", form.TextBoxBezeichnung.Text)
            Assert.Equal("Musterstadt", form.TextBoxOrt.Text)
            ' The referring insurer comes from the VKG 01 line.
            Assert.Equal("101575520", form.TextBoxVerweisKostentraeger.Text)
            Assert.Equal("109999992", form.TextBoxVIK.Text)
            ' The contact comes from the data office's ASP segment and the e-mail from its DFU
            ' segment, both in that office's own message.
            Assert.Equal("Frau Muster", form.TextBoxVAnsprechp.Text)
            Assert.Equal("annahme@example.org", form.TextBoxVEmail.Text)
            Assert.Equal("109999993", form.TextBoxPIK.Text)
            Assert.Equal("Papierstadt", form.TextBoxPOrt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OfficeWithoutMailGetsNoMailOfALaterInstitution()
        Using form As FormMain = OpenForm()
            form.ParseKoDat("101575519")

            Assert.Equal("109999993", form.TextBoxPIK.Text)
            ' The paper office's message has no DFU. The next message (109999994) has one, and its
            ' address must not be taken over.
            Assert.Equal("", form.TextBoxPMail.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnknownIKIsReportedAndFillsNothing()
        Using form As FormMain = OpenForm()
            Dim message As String = Nothing
            ' A Windows Forms timer ticks on the UI thread while the message box's modal loop
            ' runs. The list is copied because closing a form changes OpenForms.
            Dim answer As New Windows.Forms.Timer With {.Interval = 200}
            AddHandler answer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If f IsNot form Then
                                                message = f.Text
                                                ' Setting DialogResult on a modal form ends its
                                                ' ShowDialog, so ParseKoDat can return.
                                                f.DialogResult = DialogResult.OK
                                            End If
                                        Next
                                    End Sub
            answer.Start()
            form.ParseKoDat("999999999")
            answer.Stop()

            ' The caption shown for an unknown IK is "Fehler".
            Assert.Equal("Fehler", message)
            Assert.Equal("", form.TextBoxIK.Text)
            Assert.Equal("", form.TextBoxVIK.Text)
        End Using
    End Sub

End Class
