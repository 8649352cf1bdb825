' Stands in for the Zen.Barcode library (BarcodeDrawFactory, Code128BarcodeDraw), which is not served on NuGet.
' The Code 128 symbol (with its mod-103 check character) is encoded by ZXing.Net.

Public Class BarcodeDrawFactory
    Public Shared ReadOnly Property Code128WithChecksum As Code128BarcodeDraw
        Get
            Return New Code128BarcodeDraw()
        End Get
    End Property
End Class

Public Class Code128BarcodeDraw
    ''' <summary>Bars maxBarHeight pixels high, each module scale pixels wide, no quiet zone.</summary>
    Public Function Draw(text As String, maxBarHeight As Integer, scale As Integer) As Image
        Dim modules As Boolean() = New ZXing.OneD.Code128Writer().encode(text)
        Dim bmp As New Bitmap(modules.Length * scale, maxBarHeight)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            For i As Integer = 0 To modules.Length - 1
                If modules(i) Then g.FillRectangle(Brushes.Black, i * scale, 0, scale, maxBarHeight)
            Next
        End Using
        Return bmp
    End Function
End Class
