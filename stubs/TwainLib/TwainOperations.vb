' Stands in for the TWAIN scanner library TwainLib (TwainOperations). The "scanner" is the folder that the environment
' variable MINEZO_SCAN_DIR names: a scan delivers its image files; no variable or no folder means no images.

Public Class TwainOperations

    ''' <summary>The image files (extension ext, e.g. ".jpg") that the scan delivers, in name order.</summary>
    Public Shared Function ScanImages(ByVal ext As String, ByVal showUI As Boolean, ByVal source As String) As List(Of String)
        Dim dir As String = Environment.GetEnvironmentVariable("MINEZO_SCAN_DIR")
        If String.IsNullOrEmpty(dir) OrElse Not IO.Directory.Exists(dir) Then Return New List(Of String)
        Return IO.Directory.GetFiles(dir, "*" & ext).OrderBy(Function(f) f).ToList()
    End Function

    ''' <summary>The name of the chosen scan source: the scan folder.</summary>
    Public Shared Function GetScanSource() As String
        Return If(Environment.GetEnvironmentVariable("MINEZO_SCAN_DIR"), "")
    End Function

End Class
