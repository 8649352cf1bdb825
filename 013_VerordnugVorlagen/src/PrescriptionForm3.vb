' Prints a form page that carries only a gross total and an optional barcode, using the same flow
' as hmv18. print loads a layout from positionsHMV3.xml or falls back to defaults, adds the
' setMargins offsets, shows a print dialog and prints. PDPrintPage reads the instance fields pos
' and hmvData, which print sets before the document prints.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Xml.Serialization
Imports Zen.Barcode

''' <summary>
''' Both values are printed as given. An empty or Nothing Code39 leaves out the barcode and its
''' caption.
''' </summary>
Public Structure hmv3Data
    Public GesamtBrutto As String
    Public Code39 As String
End Structure

Public Class hmv3
    ''' <summary>
    ''' Millimetre coordinates for the two printed items. The layout file uses these field names as
    ''' XML elements, and a missing element leaves its field at 0.
    ''' </summary>
    Structure positions
        Public X_GesamtBrutto As Integer
        Public X_Code39 As Integer
        Public Y_GesamtBrutto As Integer
        Public Y_Code39 As Integer
    End Structure

    Dim pos As positions
    Dim hmvData As hmv3Data
    Dim taxX As Integer = 0
    Dim taxY As Integer = 0
    Dim codeX As Integer = 0
    Dim codeY As Integer = 0

    Public Sub setMargins(MargintaxX As Integer, MargintaxY As Integer, MargincodeX As Integer, MargincodeY As Integer)
        taxX = MargintaxX
        taxY = MargintaxY
        codeX = MargincodeX
        codeY = MargincodeY
    End Sub

    ''' <summary>
    ''' Shifts the freshly loaded layout once per print. taxX and taxY move the total, while codeX
    ''' and codeY move the barcode.
    ''' </summary>
    Sub adaptPositions()
        pos.X_GesamtBrutto += taxX
        pos.X_Code39 += codeX
        pos.Y_GesamtBrutto += taxY
        pos.Y_Code39 += codeY
    End Sub

    ''' <summary>
    ''' Same gross-total and barcode coordinates as the default layout of hmv18.
    ''' </summary>
    Private Function loadDefault() As positions
        Dim pos18 As positions

        pos18.X_GesamtBrutto = 120 ' in milimeters
        pos18.X_Code39 = 95

        pos18.Y_GesamtBrutto = 29
        pos18.Y_Code39 = 145

        Return (pos18)

    End Function

    Private Sub serialize(ByVal path As String, ByVal filename As String, ByVal pos As positions)
        Dim fs As New FileStream((path & filename), FileMode.OpenOrCreate)
        Dim writer As New XmlSerializer(pos.GetType())
        writer.Serialize(fs, pos)
        fs.Close()
    End Sub

    ''' <summary>
    ''' Throws when the file is missing or unreadable, and print catches this to use loadDefault
    ''' instead.
    ''' </summary>
    Public Function deserialize(ByVal path As String, ByVal filename As String) As positions
        Dim pos18 As positions

        Dim reader As New XmlSerializer(pos18.GetType())
        Dim file As New FileStream((path & filename), FileMode.Open)
        pos18 = CType(reader.Deserialize(file), positions)
        file.Close()

        Return pos18
    End Function

    Sub PDPrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim blackBrush As New SolidBrush(Color.Black)
        Dim printFont = New Font("Arial", 10)
        Dim IKPrintFont = New Font("Arial", 20)
        ' Millimetres turned into points as in hmv18 (Mono's DrawString ignores PageUnit).
        Dim mm As Single = 72 / 25.4F
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' Example: the default 120/29 mm becomes about 340.2/82.2 points.
        e.Graphics.DrawString(hmvData.GesamtBrutto, printFont, blackBrush, pos.X_GesamtBrutto * mm, pos.Y_GesamtBrutto * mm)
        If hmvData.Code39 <> "" Then
            Dim img As Image = BarcodeDrawFactory.Code128WithChecksum.Draw(hmvData.Code39.ToString, 100, 6)

            Dim bmp As New Bitmap(img)
            ' At 300 dpi, 100 pixels print about 8.5 mm, which keeps the caption at +11 mm below
            ' the bars. The size is given, as Mono draws an image one page unit per pixel.
            bmp.SetResolution(300, 300)

            Dim loc As New Point(pos.X_Code39, pos.Y_Code39)
            ' Width in points is pixels / 300 × 72. For example, 300 pixels give 72 points, which
            ' is one inch.
            e.Graphics.DrawImage(bmp, loc.X * mm, loc.Y * mm, bmp.Width / bmp.HorizontalResolution * 72, bmp.Height / bmp.VerticalResolution * 72)
            ' With the default Y_Code39 of 145, the caption lands at 156 mm.
            e.Graphics.DrawString(hmvData.Code39, printFont, blackBrush, pos.X_Code39 * mm, (pos.Y_Code39 + 11) * mm)
        End If
        e.HasMorePages = False
    End Sub


    ''' <summary>
    ''' Raised with the same argument, 104, as in hmv18. Because they are Shared, handlers hear
    ''' every hmv3 instance.
    ''' </summary>
    Public Shared Event DefaultPositionsUsed(ByVal idx As Integer)
    Public Shared Event AddaptedPositionsUsed(ByVal idx As Integer)

    Public Sub print(ByVal data As hmv3Data)

        ' Ends in a backslash because deserialize joins the path and file name with no separator.
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\JALNEVAN\"

        Try
            pos = deserialize(path, "positionsHMV3.xml")
            RaiseEvent AddaptedPositionsUsed(104)
        Catch ex As Exception
            pos = loadDefault()
            RaiseEvent DefaultPositionsUsed(104)
        End Try

        adaptPositions()

        Dim PrintDocument As New System.Drawing.Printing.PrintDocument
        PrintDocument.DocumentName = "HMV 3 (Privat) Formular"
        ' Starts printing as OnPrintPage event is raised.
        AddHandler PrintDocument.PrintPage, AddressOf PDPrintPage
        ' Set before Print, which raises PrintPage synchronously.
        hmvData = data

        Dim PrintDialog As New System.Windows.Forms.PrintDialog
        With PrintDialog
            .Document = PrintDocument
            .AllowPrintToFile = False
            ' Cancelling prints nothing, though the layout is already loaded and an event already
            ' raised.
            If Not (.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                Dim selectedPrinter = .PrinterSettings.PrinterName
                PrintDialog = Nothing
                PrintDocument.Print()
            End If
        End With
    End Sub

End Class
