Imports System.Runtime.InteropServices
Public Module print
    Private Declare Unicode Function BitBlt Lib "gdi32.DLL" (ByVal Intptr1 As IntPtr, ByVal Left As Integer, ByVal Top As Integer, ByVal Width As Integer, ByVal Height As Integer, ByVal Intptr2 As IntPtr, ByVal int1 As Integer, ByVal int2 As Integer, ByVal int3 As Integer) As Boolean

    Private Function CreateImageFromGraphics(ByVal Graphics As Graphics, ByVal Bounds As Rectangle) As Image
        Dim hDC As IntPtr = IntPtr.Zero
        Dim hDC2 As IntPtr = IntPtr.Zero
        ' Passing the Graphics gives the bitmap the same resolution as the source.
        Dim TempImage As New Bitmap(Bounds.Width, Bounds.Height, Graphics)
        Dim TempGraphics As Graphics = Graphics.FromImage(TempImage)
        hDC = Graphics.GetHdc
        hDC2 = TempGraphics.GetHdc
        BitBlt(hDC2, 0, 0, Bounds.Width, Bounds.Height, hDC, 0, 0, 13369376)
        ' GetHdc locks each Graphics until ReleaseHdc, so both handles are released before the
        ' image is returned.
        Graphics.ReleaseHdc(hDC)
        TempGraphics.ReleaseHdc(hDC2)
        TempGraphics.Dispose()
        Return TempImage
    End Function

    Public Function DrawControlToBitmap(ByVal c As Control) As Bitmap
        Using g As Graphics = c.CreateGraphics
            Return CreateImageFromGraphics(g, New Rectangle(0, 0, c.Width, c.Height))
        End Using
    End Function

    'image of control stretch/fill to aspect ration across the x and y axis
    Public Function AutoSizeImage(ByVal oBitmap As Image, ByVal maxWidth As Integer, ByVal maxHeight As Integer, Optional ByVal bStretch As Boolean = False) As Image
        ' In VB the / operator divides as floating point, so the ratios keep their fractions.
        Dim fRatio As Single = maxWidth / maxHeight
        Dim imgWidth As Integer = oBitmap.Width
        Dim imgHeight As Integer = oBitmap.Height
        Dim fImageRatio As Single = imgWidth / imgHeight
        Dim newH As Integer
        Dim newW As Integer

        ' Scaling happens only when the image is too large in either dimension or bStretch is set.
        ' Otherwise the same instance is returned, not a copy.
        If (imgWidth > maxWidth Or imgHeight > maxHeight) Or bStretch = True Then
            'image will shrink if larger than area, image stretched if smaller than area
            ' determine which dimension can take the greatest shrinkage or enlargement

            If fImageRatio <= fRatio Then
                ' height will determine shrinkage/stretch
                newW = imgWidth / (imgHeight / maxHeight)
                newH = maxHeight
            Else
                ' width will determine shrinkage/stretch (image too wide)
                newH = imgHeight / (imgWidth / maxWidth)
                newW = maxWidth
            End If

            Dim newBMP As New Bitmap(newW, newH)  'create appropriately sized bitmap
            ' using a graphics object to draw onto the new bitmap
            Using g As Graphics = Graphics.FromImage(newBMP)
                With g
                    .InterpolationMode = Drawing.Drawing2D.InterpolationMode.HighQualityBicubic
                    .DrawImage(oBitmap, New Rectangle(0, 0, newW, newH))
                End With
            End Using

            Return newBMP
        Else
            'image not scaled
            Return oBitmap
        End If

    End Function
End Module
