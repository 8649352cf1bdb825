' Declares the class hmvVorlage, which has no members.
Imports System.Drawing.Printing
Imports System.Xml.Serialization
Imports Zen.Barcode

Public Class hmvVorlage

End Class
