Imports System.IO
Imports System.Xml
Imports Xunit

Public Class Ko2XMLTests

    ''' <summary>
    ''' The input is written in ISO-8859-1, the character set UNOC stands for, so the converter's
    ''' reading of umlauts is tested. Ko2XML runs through its Main with -i/-o, and the output path
    ''' is returned.
    ''' </summary>
    Private Shared Function Convert(content As String) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ko2xml_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim input As String = Path.Combine(dir, "kotr.ke0")
        Dim output As String = Path.Combine(dir, "kotr.xml")
        File.WriteAllText(input, content, Text.Encoding.GetEncoding("ISO-8859-1"))
        Ko2XML.main.Main(New String() {"-i", input, "-o", output})
        Return output
    End Function

    <Fact>
    Public Sub ConvertsInsurerCatalogueToXml()
        ' Segments are separated by CRLF, one segment per line.
        Dim ke0 As String = String.Join(vbCrLf, {
            "UNA:+.? '",
            "UNB+UNOC:3+109905003+999999999+20240101:1200+00001++KE0'",
            "UNH+00001+KOTR:02:001:KV'",
            "IDK+101575519+99+AOK Test+01'",
            "VDT+20240101'",
            "FKT+01'",
            "NAM+01+AOK Testkasse+Geschaeftsstelle'",
            "ANS+1+12345+München+Hauptstraße 1'",
            "UNT+000007+00001'",
            "UNZ+000001+00001'"})
        Dim output As String = Convert(ke0)

        Dim doc As New XmlDocument()
        doc.Load(output)
        Dim xml As String = doc.OuterXml
        ' The XML's root element is named after the UNA service segment.
        Assert.Equal("UNA", doc.DocumentElement.Name)
        Assert.Contains("101575519", xml)
        Assert.Contains("AOK Testkasse", xml)
        ' the file is ISO-8859-1 (UNOC): its umlauts come through
        Assert.Contains("München", xml)
    End Sub

    <Fact>
    Public Sub NameWithAmpersandStaysReadableXml()
        Dim ke0 As String = String.Join(vbCrLf, {
            "UNA:+.? '",
            "UNB+UNOC:3+109905003+999999999+20240101:1200+00001++KE0'",
            "UNH+00001+KOTR:02:001:KV'",
            "IDK+101575519+99+BKK Test+01'",
            "NAM+01+BKK Mueller & Soehne+Geschaeftsstelle'",
            "UNT+000004+00001'",
            "UNZ+000001+00001'"})
        Dim doc As New XmlDocument()
        doc.Load(Convert(ke0))
        ' The loaded document must contain "&" as an escaped entity, or XmlDocument.Load would
        ' throw. InnerText turns it back into the plain name of the NAM segment's first name
        ' field.
        Assert.Equal("BKK Mueller & Soehne", doc.SelectSingleNode("//Name-1").InnerText)
    End Sub

    <Fact>
    Public Sub MissingInputFileWritesNoOutput()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ko2xml_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim output As String = Path.Combine(dir, "out.xml")
        ' For a missing input file, Main returns without throwing and creates no output file.
        Ko2XML.main.Main(New String() {"-i", Path.Combine(dir, "missing.ke0"), "-o", output})
        Assert.False(File.Exists(output))
    End Sub

End Class
