Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports Zen.Barcode

''' <summary>
''' Values to print, held as ready-formatted strings. Unlike hmv18Data it also carries Faktor_3;
''' otherwise the fields match.
''' </summary>
Public Structure hmv14Data
    ''' <summary>
    ''' Prints a billing record onto a paper form by placing each preformatted string at a
    ''' millimetre position. Calling print loads the layout from positionsHMV14.xml in the common
    ''' application data folder, or uses the built-in defaults if loading fails for any reason. It
    ''' then shifts the layout by the margins last given to setMargins, stores the record and shows
    ''' a print dialog. The PrintPage handler draws the text and an optional barcode on a single
    ''' page. setMargins must therefore run before print for its offsets to take effect.
    ''' </summary>
    Public IK As String
    Public GesamtZuzahlg As String
    Public GesamtBrutto As String
    Public HeilmittelPosNr_1 As String
    Public Faktor_1 As String
    Public HeilmittelPosNr_2 As String
    Public Faktor_2 As String
    Public HeilmittelPosNr_3 As String
    Public Faktor_3 As String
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

''' <summary>
''' Prints hmv14Data onto the HMV 14 form like hmv18 does for its form, with the layout shape of
''' hmv18 (which already holds the Faktor_3 position) read from positionsHMV14.xml.
''' </summary>
Public Class hmv14
    ''' <summary>
    ''' Layout in millimetres for the print in progress; each print reloads it before the margins
    ''' are added, so offsets never pile up across prints.
    ''' </summary>
    Dim pos As hmv18.positions
    ''' <summary>
    ''' Record read by PDPrintPage; print sets it before Print is called, because the handler only
    ''' runs during that call.
    ''' </summary>
    Dim hmvData As hmv14Data
    ''' <summary>
    ''' Millimetre offsets: taxX/taxY move every text field, while codeX/codeY move only the barcode
    ''' and its caption; zero leaves the layout unchanged.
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
    ''' Adds the margins to the freshly loaded layout, e.g. taxX 2 moves IK from 110 to 112 mm; only
    ''' X_Code39 and Y_Code39 take the code offsets.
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
        pos.X_Faktor_3 += taxX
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
        pos.Y_Faktor_3 += taxY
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
    ''' The hmv18 defaults in millimetres, with Faktor_3 beside HeilmittelPosNr_3 as Faktor_1 stands
    ''' beside HeilmittelPosNr_1.
    ''' </summary>
    Private Function loadDefault() As hmv18.positions
        ' Used only when the XML layout cannot be read.
        Dim p As hmv18.positions
        p.X_IK = 110
        p.X_GesamtZuzahlg = 93
        p.X_GesamtBrutto = 120
        p.X_HeilmittelPosNr_1 = 93
        p.X_Faktor_1 = 114
        p.X_HeilmittelPosNr_2 = 93
        p.X_Faktor_2 = 114
        p.X_HeilmittelPosNr_3 = 123
        p.X_Faktor_3 = 144
        p.X_Wegegeld = 93
        p.X_Faktor_WG = 114
        p.X_Wegegeld_Km = 133
        p.X_Hausbesuch_1 = 63
        p.X_Faktor_HB1 = 92
        p.X_Hausbesuch_2 = 114
        p.X_Faktor_HB2 = 136
        p.X_RG_Nummer = 63
        p.X_Belegnummer = 63
        p.X_Code39 = 95
        p.Y_IK = 20
        p.Y_GesamtZuzahlg = 29
        p.Y_GesamtBrutto = 29
        p.Y_HeilmittelPosNr_1 = 36
        p.Y_Faktor_1 = 36
        p.Y_HeilmittelPosNr_2 = 45
        p.Y_Faktor_2 = 45
        p.Y_HeilmittelPosNr_3 = 36
        p.Y_Faktor_3 = 36
        p.Y_Wegegeld = 54
        p.Y_Faktor_WG = 54
        p.Y_Wegegeld_Km = 54
        p.Y_Hausbesuch_1 = 63
        p.Y_Faktor_HB1 = 63
        p.Y_Hausbesuch_2 = 63
        p.Y_Faktor_HB2 = 63
        p.Y_RG_Nummer = 72
        p.Y_Belegnummer = 81
        p.Y_Code39 = 145
        Return p
    End Function

    ''' <summary>
    ''' Path and filename are joined as they are, so path must end with a separator; FileMode.Open
    ''' throws if the file is missing, and bad XML throws from Deserialize, both left to the caller.
    ''' </summary>
    Public Function deserialize(ByVal path As String, ByVal filename As String) As hmv18.positions
        Dim reader As New XmlSerializer(GetType(hmv18.positions))
        Using file As New IO.FileStream((path & filename), IO.FileMode.Open)
            Return CType(reader.Deserialize(file), hmv18.positions)
        End Using
    End Function

    Sub PDPrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim blackBrush As New SolidBrush(Color.Black)
        Dim printFont = New Font("Arial", 10)
        ' Millimetres turned into points as in hmv18 (Mono's DrawString ignores PageUnit; Mono draws an
        ' image one page unit per pixel, so the barcode's size is given).
        Dim mm As Single = 72 / 25.4F
        e.Graphics.PageUnit = GraphicsUnit.Point
        e.Graphics.DrawString(hmvData.IK, printFont, blackBrush, pos.X_IK * mm, pos.Y_IK * mm)
        e.Graphics.DrawString(hmvData.GesamtZuzahlg, printFont, blackBrush, pos.X_GesamtZuzahlg * mm, pos.Y_GesamtZuzahlg * mm)
        e.Graphics.DrawString(hmvData.GesamtBrutto, printFont, blackBrush, pos.X_GesamtBrutto * mm, pos.Y_GesamtBrutto * mm)
        e.Graphics.DrawString(hmvData.HeilmittelPosNr_1, printFont, blackBrush, pos.X_HeilmittelPosNr_1 * mm, pos.Y_HeilmittelPosNr_1 * mm)
        e.Graphics.DrawString(hmvData.Faktor_1, printFont, blackBrush, pos.X_Faktor_1 * mm, pos.Y_Faktor_1 * mm)
        e.Graphics.DrawString(hmvData.HeilmittelPosNr_2, printFont, blackBrush, pos.X_HeilmittelPosNr_2 * mm, pos.Y_HeilmittelPosNr_2 * mm)
        e.Graphics.DrawString(hmvData.Faktor_2, printFont, blackBrush, pos.X_Faktor_2 * mm, pos.Y_Faktor_2 * mm)
        e.Graphics.DrawString(hmvData.HeilmittelPosNr_3, printFont, blackBrush, pos.X_HeilmittelPosNr_3 * mm, pos.Y_HeilmittelPosNr_3 * mm)
        e.Graphics.DrawString(hmvData.Faktor_3, printFont, blackBrush, pos.X_Faktor_3 * mm, pos.Y_Faktor_3 * mm)
        e.Graphics.DrawString(hmvData.Hausbesuch_1, printFont, blackBrush, pos.X_Hausbesuch_1 * mm, pos.Y_Hausbesuch_1 * mm)
        e.Graphics.DrawString(hmvData.Faktor_HB1, printFont, blackBrush, pos.X_Faktor_HB1 * mm, pos.Y_Faktor_HB1 * mm)
        e.Graphics.DrawString(hmvData.Hausbesuch_2, printFont, blackBrush, pos.X_Hausbesuch_2 * mm, pos.Y_Hausbesuch_2 * mm)
        e.Graphics.DrawString(hmvData.Faktor_HB2, printFont, blackBrush, pos.X_Faktor_HB2 * mm, pos.Y_Faktor_HB2 * mm)
        e.Graphics.DrawString(hmvData.Wegegeld, printFont, blackBrush, pos.X_Wegegeld * mm, pos.Y_Wegegeld * mm)
        e.Graphics.DrawString(hmvData.Faktor_WG, printFont, blackBrush, pos.X_Faktor_WG * mm, pos.Y_Faktor_WG * mm)
        e.Graphics.DrawString(hmvData.Wegegeld_Km, printFont, blackBrush, pos.X_Wegegeld_Km * mm, pos.Y_Wegegeld_Km * mm)
        e.Graphics.DrawString(hmvData.RG_Nummer, printFont, blackBrush, pos.X_RG_Nummer * mm, pos.Y_RG_Nummer * mm)
        e.Graphics.DrawString(hmvData.Belegnummer, printFont, blackBrush, pos.X_Belegnummer * mm, pos.Y_Belegnummer * mm)
        ' A Nothing string also counts as "" in this comparison, so an unset barcode value draws
        ' neither image nor caption.
        If hmvData.Code39 <> "" Then
            ' The barcode is drawn as Code 128 with checksum from the Code39 text, using the
            ' height 100 and scale 6 passed here.
            Dim bmp As New Bitmap(BarcodeDrawFactory.Code128WithChecksum.Draw(hmvData.Code39.ToString, 100, 6))
            ' A fixed 300 dpi makes the point size below independent of the bitmap's own
            ' resolution: a 600-pixel-wide image becomes 600/300*72 = 144 points, i.e. 2 inches.
            bmp.SetResolution(300, 300)
            e.Graphics.DrawImage(bmp, pos.X_Code39 * mm, pos.Y_Code39 * mm, bmp.Width / bmp.HorizontalResolution * 72, bmp.Height / bmp.VerticalResolution * 72)
            ' The caption goes 11 mm below the barcode's top, e.g. default 145 mm becomes 156 mm,
            ' about 442 points.
            e.Graphics.DrawString(hmvData.Code39, printFont, blackBrush, pos.X_Code39 * mm, (pos.Y_Code39 + 11) * mm)
        End If
        ' The form is always a single page.
        e.HasMorePages = False
    End Sub

    Public Sub print(ByVal data As hmv14Data)
        ' The trailing backslash is needed because deserialize joins path and filename without a
        ' separator.
        Dim path As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\JALNEVAN\"
        Try
            pos = deserialize(path, "positionsHMV14.xml")
        Catch ex As Exception
            pos = loadDefault()
        End Try
        ' Must follow the load, since the margins are added to whatever layout was just placed in
        ' pos.
        adaptPositions()

        Dim PrintDocument As New System.Drawing.Printing.PrintDocument
        PrintDocument.DocumentName = "HMV 14 Formular"
        AddHandler PrintDocument.PrintPage, AddressOf PDPrintPage
        hmvData = data

        Dim PrintDialog As New System.Windows.Forms.PrintDialog
        With PrintDialog
            .Document = PrintDocument
            .AllowPrintToFile = False
            ' Any dialog result except Cancel starts printing, with the printer chosen in the
            ' dialog.
            If Not (.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                PrintDocument.Print()
            End If
        End With
    End Sub
End Class
