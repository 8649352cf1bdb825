''' <summary>
''' Holds sixteen integer X/Y offsets in four groups (HMV18, HMV14, HMV13 and HMVPr), each group
''' with a Tax point and a Bar point.
''' </summary>
Public Structure sHMVPrinterOffsets
    Public HMV18TaxX As Integer
    Public HMV18TaxY As Integer
    Public HMV18BarX As Integer
    Public HMV18BarY As Integer

    Public HMV14TaxX As Integer
    Public HMV14TaxY As Integer
    Public HMV14BarX As Integer
    Public HMV14BarY As Integer

    Public HMV13TaxX As Integer
    Public HMV13TaxY As Integer
    Public HMV13BarX As Integer
    Public HMV13BarY As Integer

    Public HMVPrTaxX As Integer
    Public HMVPrTaxY As Integer
    Public HMVPrBarX As Integer
    Public HMVPrBarY As Integer
End Structure
