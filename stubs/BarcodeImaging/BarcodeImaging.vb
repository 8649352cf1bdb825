' Stands in for the barcode reader helper BarcodeImaging (FullScanPage), handing the reading on to ZXing.Net.

Public Class BarcodeImaging

    ''' <summary>
    ''' Adds the text of each barcode found on the page to CodesRead. ZXing reads the whole image in every direction at
    ''' once, so the number of scan passes changes nothing here.
    ''' </summary>
    Public Shared Sub FullScanPage(ByRef CodesRead As ArrayList, ByVal bmp As Image, ByVal numscans As Integer)
        Dim reader As New ZXing.BarcodeReader With {.AutoRotate = True}
        reader.Options.TryHarder = True
        Dim results = reader.DecodeMultiple(New Bitmap(bmp))
        If results Is Nothing Then Return
        For Each r In results
            If Not CodesRead.Contains(r.Text) Then CodesRead.Add(r.Text)
        Next
    End Sub

End Class
