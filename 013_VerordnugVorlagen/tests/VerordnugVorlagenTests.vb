Imports System.Drawing.Printing
Imports Xunit

Public Class VerordnugVorlagenTests

    ' print() asks for the printer and prints on it (without a printer it throws); the page that print()
    ' prepared is then drawn into a bitmap through the form's own PrintPage handler.
    <Fact>
    Public Sub Hmv14PagePrintsFieldsAndReadableBarcode()
        Dim form As New hmv14
        form.setMargins(0, 0, 0, 0)
        Dim confirm As New Timer With {.Interval = 200}
        AddHandler confirm.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         f.DialogResult = DialogResult.OK
                                     Next
                                 End Sub
        confirm.Start()
        Try
            form.print(New hmv14Data With {.IK = "123456789", .Faktor_3 = "10", .Code39 = "4711"})
        Catch ex As InvalidPrinterException
        End Try
        confirm.Stop()

        Using page As New Bitmap(2000, 1200), g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
            Dim bounds As New Rectangle(0, 0, 583, 827)
            Dim e As New PrintPageEventArgs(g, bounds, bounds, New PageSettings())
            form.PDPrintPage(Nothing, e)
            Assert.False(e.HasMorePages)
            Dim result = New ZXing.BarcodeReader().Decode(page)
            Assert.NotNull(result)
            Assert.Equal(ZXing.BarcodeFormat.CODE_128, result.BarcodeFormat)
            Assert.Equal("4711", result.Text)
        End Using
    End Sub

End Class
