' Prints one filled-in form page by drawing text fields and an optional barcode at millimetre
' positions. A caller fills an hmv18Data value and calls print, optionally after setMargins. print
' loads a layout from an XML file or falls back to built-in defaults, shifts it by the margins,
' shows a print dialog and prints. The page handler PDPrintPage reads the instance fields pos and
' hmvData, so both must be set before the document prints. Shared events tell listeners whether
' the file or the defaults supplied the layout.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Xml.Serialization
Imports Zen.Barcode

''' <summary>
''' Each value is printed as given, with no formatting in the page handler. An empty or Nothing
''' Code39 leaves out the barcode and its caption.
''' </summary>
Public Structure hmv18Data
    Public IK As String
    Public GesamtZuzahlg As String
    Public GesamtBrutto As String
    Public HeilmittelPosNr_1 As String
    Public Faktor_1 As String
    Public HeilmittelPosNr_2 As String
    Public Faktor_2 As String
    Public HeilmittelPosNr_3 As String
    Public Hausbesuch_1 As String
    Public Faktor_HB1 As String
    Public Hausbesuch_2 As String
    Public Faktor_HB2 As String
    Public Wegegeld As String
    Public Faktor_WG As String
    Public Wegegeld_Km As String
    Public RG_Nummer As String
    Public Belegnummer As String
    Public Code39 As String
End Structure

Public Class hmv18
    ''' <summary>
    ''' Page coordinates in whole millimetres, one X and Y pair per printed item, which PDPrintPage
    ''' scales to points. XmlSerializer matches XML elements to these field names, so renaming a
    ''' field makes existing layout files leave it at 0.
    ''' </summary>
    Structure positions
        Public X_IK As Integer
        Public X_GesamtZuzahlg As Integer
        Public X_GesamtBrutto As Integer
        Public X_HeilmittelPosNr_1 As Integer
        Public X_Faktor_1 As Integer
        Public X_HeilmittelPosNr_2 As Integer
        Public X_Faktor_2 As Integer
        Public X_HeilmittelPosNr_3 As Integer
        Public X_Faktor_3 As Integer
        Public X_Wegegeld As Integer
        Public X_Faktor_WG As Integer
        Public X_Wegegeld_Km As Integer
        Public X_Hausbesuch_1 As Integer
        Public X_Faktor_HB1 As Integer
        Public X_Hausbesuch_2 As Integer
        Public X_Faktor_HB2 As Integer
        Public X_RG_Nummer As Integer
        Public X_Belegnummer As Integer
        Public X_Code39 As Integer
        Public Y_IK As Integer
        Public Y_GesamtZuzahlg As Integer
        Public Y_GesamtBrutto As Integer
        Public Y_HeilmittelPosNr_1 As Integer
        Public Y_Faktor_1 As Integer
        Public Y_HeilmittelPosNr_2 As Integer
        Public Y_Faktor_2 As Integer
        Public Y_HeilmittelPosNr_3 As Integer
        Public Y_Faktor_3 As Integer
        Public Y_Wegegeld As Integer
        Public Y_Faktor_WG As Integer
        Public Y_Wegegeld_Km As Integer
        Public Y_Hausbesuch_1 As Integer
        Public Y_Faktor_HB1 As Integer
        Public Y_Hausbesuch_2 As Integer
        Public Y_Faktor_HB2 As Integer
        Public Y_RG_Nummer As Integer
        Public Y_Belegnummer As Integer
        Public Y_Code39 As Integer
    End Structure

    ''' <summary>
    ''' Replaced on every print call, then shifted by adaptPositions, and read by PDPrintPage while
    ''' the page prints.
    ''' </summary>
    Dim pos As positions
    Dim hmvData As hmv18Data
    ''' <summary>
    ''' Millimetre offsets from setMargins. taxX and taxY move every text field, while codeX and
    ''' codeY move only the barcode and its caption. They stay 0 until setMargins is called and
    ''' persist across print calls on one instance.
    ''' </summary>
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
    ''' Adds the margins in place, so it must run once per freshly loaded layout, because a second
    ''' call would add them again. Example: the default X_IK of 110 with taxX = -2 becomes 108 mm.
    ''' </summary>
    Sub adaptPositions()
        pos.X_IK += taxX
        pos.X_GesamtZuzahlg += taxX
        pos.X_GesamtBrutto += taxX
        pos.X_HeilmittelPosNr_1 += taxX
        pos.X_Faktor_1 += taxX
        pos.X_HeilmittelPosNr_2 += taxX
        pos.X_Faktor_2 += taxX
        pos.X_HeilmittelPosNr_3 += taxX
        pos.X_Wegegeld += taxX
        pos.X_Faktor_WG += taxX
        pos.X_Wegegeld_Km += taxX
        pos.X_Hausbesuch_1 += taxX
        pos.X_Faktor_HB1 += taxX
        pos.X_Hausbesuch_2 += taxX
        pos.X_Faktor_HB2 += taxX
        pos.X_RG_Nummer += taxX
        pos.X_Belegnummer += taxX
        pos.X_Code39 += codeX
        pos.Y_IK += taxY
        pos.Y_GesamtZuzahlg += taxY
        pos.Y_GesamtBrutto += taxY
        pos.Y_HeilmittelPosNr_1 += taxY
        pos.Y_Faktor_1 += taxY
        pos.Y_HeilmittelPosNr_2 += taxY
        pos.Y_Faktor_2 += taxY
        pos.Y_HeilmittelPosNr_3 += taxY
        pos.Y_Wegegeld += taxY
        pos.Y_Faktor_WG += taxY
        pos.Y_Wegegeld_Km += taxY
        pos.Y_Hausbesuch_1 += taxY
        pos.Y_Faktor_HB1 += taxY
        pos.Y_Hausbesuch_2 += taxY
        pos.Y_Faktor_HB2 += taxY
        pos.Y_RG_Nummer += taxY
        pos.Y_Belegnummer += taxY
        pos.Y_Code39 += codeY
    End Sub

    ''' <summary>
    ''' Used when no layout file can be read. The line items sit in rows 9 mm apart (36, 45, 54, 63,
    ''' 72 and 81 mm from the top).
    ''' </summary>
    Private Function loadDefault() As positions
        Dim pos18 As positions

        pos18.X_IK = 110 ' in milimeters
        pos18.X_GesamtZuzahlg = 93
        pos18.X_GesamtBrutto = 120
        pos18.X_HeilmittelPosNr_1 = 93
        pos18.X_Faktor_1 = 114
        pos18.X_HeilmittelPosNr_2 = 93
        pos18.X_Faktor_2 = 114
        pos18.X_HeilmittelPosNr_3 = 123
        pos18.X_Wegegeld = 93
        pos18.X_Faktor_WG = 114
        pos18.X_Wegegeld_Km = 133
        pos18.X_Hausbesuch_1 = 63
        pos18.X_Faktor_HB1 = 92
        pos18.X_Hausbesuch_2 = 114
        pos18.X_Faktor_HB2 = 136
        pos18.X_RG_Nummer = 63
        pos18.X_Belegnummer = 63
        pos18.X_Code39 = 95

        pos18.Y_IK = 20
        pos18.Y_GesamtZuzahlg = 29
        pos18.Y_GesamtBrutto = 29
        pos18.Y_HeilmittelPosNr_1 = 36
        pos18.Y_Faktor_1 = 36
        pos18.Y_HeilmittelPosNr_2 = 45
        pos18.Y_Faktor_2 = 45
        pos18.Y_HeilmittelPosNr_3 = 36
        pos18.Y_Wegegeld = 54
        pos18.Y_Faktor_WG = 54
        pos18.Y_Wegegeld_Km = 54
        pos18.Y_Hausbesuch_1 = 63
        pos18.Y_Faktor_HB1 = 63
        pos18.Y_Hausbesuch_2 = 63
        pos18.Y_Faktor_HB2 = 63
        pos18.Y_RG_Nummer = 72
        pos18.Y_Belegnummer = 81
        pos18.Y_Code39 = 145

        Return (pos18)

    End Function

    ''' <summary>
    ''' The path and file name are joined with no separator, so path must end with one.
    ''' </summary>
    Private Sub serialize(ByVal path As String, ByVal filename As String, ByVal pos As positions)
        Dim fs As New FileStream((path & filename), FileMode.OpenOrCreate)
        Dim writer As New XmlSerializer(pos.GetType())
        writer.Serialize(fs, pos)
        fs.Close()
    End Sub

    ''' <summary>
    ''' FileMode.Open throws when the file or folder is missing, and XmlSerializer throws on
    ''' malformed XML. print relies on these exceptions to fall back to the defaults. Elements
    ''' missing from the file leave their fields at 0.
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
        ' All coordinates below are taken as millimetres, including the Point for the barcode; mm turns
        ' them into points, the page unit. Mono's DrawString ignores PageUnit and places text in the
        ' printer's points, so millimetres as the page unit would put the text at 0.353 of its place.
        Dim mm As Single = 72 / 25.4F
        e.Graphics.PageUnit = GraphicsUnit.Point
        ' Example: the default IK position of 110/20 mm becomes about 311.8/56.7 points (110 ×
        ' 2.835 and 20 × 2.835).
        e.Graphics.DrawString(hmvData.IK, printFont, blackBrush, pos.X_IK * mm, pos.Y_IK * mm)
        e.Graphics.DrawString(hmvData.GesamtZuzahlg, printFont, blackBrush, pos.X_GesamtZuzahlg * mm, pos.Y_GesamtZuzahlg * mm)
        e.Graphics.DrawString(hmvData.GesamtBrutto, printFont, blackBrush, pos.X_GesamtBrutto * mm, pos.Y_GesamtBrutto * mm)
        e.Graphics.DrawString(hmvData.HeilmittelPosNr_1, printFont, blackBrush, pos.X_HeilmittelPosNr_1 * mm, pos.Y_HeilmittelPosNr_1 * mm)
        e.Graphics.DrawString(hmvData.Faktor_1, printFont, blackBrush, pos.X_Faktor_1 * mm, pos.Y_Faktor_1 * mm)
        e.Graphics.DrawString(hmvData.HeilmittelPosNr_2, printFont, blackBrush, pos.X_HeilmittelPosNr_2 * mm, pos.Y_HeilmittelPosNr_2 * mm)
        e.Graphics.DrawString(hmvData.Faktor_2, printFont, blackBrush, pos.X_Faktor_2 * mm, pos.Y_Faktor_2 * mm)
        e.Graphics.DrawString(hmvData.HeilmittelPosNr_3, printFont, blackBrush, pos.X_HeilmittelPosNr_3 * mm, pos.Y_HeilmittelPosNr_3 * mm)
        e.Graphics.DrawString(hmvData.Hausbesuch_1, printFont, blackBrush, pos.X_Hausbesuch_1 * mm, pos.Y_Hausbesuch_1 * mm)
        e.Graphics.DrawString(hmvData.Faktor_HB1, printFont, blackBrush, pos.X_Faktor_HB1 * mm, pos.Y_Faktor_HB1 * mm)
        e.Graphics.DrawString(hmvData.Hausbesuch_2, printFont, blackBrush, pos.X_Hausbesuch_2 * mm, pos.Y_Hausbesuch_2 * mm)
        e.Graphics.DrawString(hmvData.Faktor_HB2, printFont, blackBrush, pos.X_Faktor_HB2 * mm, pos.Y_Faktor_HB2 * mm)
        e.Graphics.DrawString(hmvData.Wegegeld, printFont, blackBrush, pos.X_Wegegeld * mm, pos.Y_Wegegeld * mm)
        e.Graphics.DrawString(hmvData.Faktor_WG, printFont, blackBrush, pos.X_Faktor_WG * mm, pos.Y_Faktor_WG * mm)
        e.Graphics.DrawString(hmvData.Wegegeld_Km, printFont, blackBrush, pos.X_Wegegeld_Km * mm, pos.Y_Wegegeld_Km * mm)
        e.Graphics.DrawString(hmvData.RG_Nummer, printFont, blackBrush, pos.X_RG_Nummer * mm, pos.Y_RG_Nummer * mm)
        e.Graphics.DrawString(hmvData.Belegnummer, printFont, blackBrush, pos.X_Belegnummer * mm, pos.Y_Belegnummer * mm)
        ' In VB a Nothing string compares equal to "", so both empty and Nothing skip the barcode
        ' and its caption.
        If hmvData.Code39 <> "" Then
            ' The Code39 text is encoded as Code 128 with checksum. The 100 sets the bar height
            ' that the caption spacing below depends on.
            Dim img As Image = BarcodeDrawFactory.Code128WithChecksum.Draw(hmvData.Code39.ToString, 100, 6)

            Dim bmp As New Bitmap(img)
            ' Printed size follows from this resolution: at 300 dpi, 100 pixels come out about 8.5
            ' mm (100 / 300 × 25.4). A 100-pixel-high image therefore ends above the caption drawn
            ' 11 mm below its top. The size is given, as Mono draws an image one page unit per pixel.
            bmp.SetResolution(300, 300)

            Dim loc As New Point(pos.X_Code39, pos.Y_Code39)
            ' Pixels become points at the set resolution. For example, a 600-pixel-wide image
            ' gives 600 / 300 × 72 = 144 points, about 50.8 mm.
            e.Graphics.DrawImage(bmp, loc.X * mm, loc.Y * mm, bmp.Width / bmp.HorizontalResolution * 72, bmp.Height / bmp.VerticalResolution * 72)
            ' With the default Y_Code39 of 145, the caption lands at 156 mm. It moves with codeX
            ' and codeY, as the barcode does.
            e.Graphics.DrawString(hmvData.Code39, printFont, blackBrush, pos.X_Code39 * mm, (pos.Y_Code39 + 11) * mm)
        End If
        e.HasMorePages = False
    End Sub


    ''' <summary>
    ''' These events are Shared, so a handler attached once hears every instance. Both events pass
    ''' 104.
    ''' </summary>
    Public Shared Event DefaultPositionsUsed(ByVal idx As Integer)
    Public Shared Event AddaptedPositionsUsed(ByVal idx As Integer)

    Public Sub print(ByVal data As hmv18Data)

        ' Ends in a backslash because deserialize appends the file name directly.
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\JALNEVAN\"

        Try
            pos = deserialize(path, "positionsHMV18.xml")
            RaiseEvent AddaptedPositionsUsed(104)
        Catch ex As Exception
            pos = loadDefault()
            RaiseEvent DefaultPositionsUsed(104)
        End Try

        ' Runs after each reload, so the margins apply once per print and never accumulate.
        adaptPositions()

        Dim PrintDocument As New System.Drawing.Printing.PrintDocument
        PrintDocument.DocumentName = "HMV 18/13 Formular"
        ' Starts printing as OnPrintPage event is raised.
        AddHandler PrintDocument.PrintPage, AddressOf PDPrintPage
        ' Must be set before Print, which raises PrintPage synchronously, and the handler reads
        ' hmvData there.
        hmvData = data

        Dim PrintDialog As New System.Windows.Forms.PrintDialog
        With PrintDialog
            ' With Document set, the printer chosen in the dialog goes into the document's
            ' PrinterSettings, which Print then uses.
            .Document = PrintDocument
            .AllowPrintToFile = False
            ' Cancelling prints nothing, though the layout has already been loaded and an event
            ' raised.
            If Not (.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                Dim selectedPrinter = .PrinterSettings.PrinterName
                PrintDialog = Nothing
                PrintDocument.Print()
            End If
        End With
    End Sub

End Class
