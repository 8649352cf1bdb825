Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports Zen.Barcode

''' <summary>
''' Values to print, held as ready-formatted strings. Unlike hmv18Data it also carries Faktor_3;
''' otherwise the fields match.
''' </summary>
Public Structure hmv14Data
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
