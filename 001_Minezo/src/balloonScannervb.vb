''' <summary>The balloon at the bottom right of the screen that tells the barcode scanner is on (F2; mainForm.startBallonScanner).</summary>
Public Class balloonScannervb
    Inherits DevComponents.DotNetBar.Balloon

    Public Sub New()
        Name = "balloonScannervb"
        Size = New Size(250, 100)
        Controls.Add(New PictureBox With {.Image = My.Resources.scanner_working, .SizeMode = PictureBoxSizeMode.CenterImage, .Dock = DockStyle.Fill})
    End Sub

End Class
