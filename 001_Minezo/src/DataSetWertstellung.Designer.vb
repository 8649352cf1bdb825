Imports System.ComponentModel

''' <summary>The calculation options of the price lists (Verguetungssaetze_berechnungsoption).</summary>
<DesignerCategory("code")>
Public Class DataSetWertstellung
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetWertstellung"
        Tables.Add(New verguetungssaetze_berechnungsoptionDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property verguetungssaetze_berechnungsoption As verguetungssaetze_berechnungsoptionDataTable
        Get
            Return CType(Tables("verguetungssaetze_berechnungsoption"), verguetungssaetze_berechnungsoptionDataTable)
        End Get
    End Property

    Public Class verguetungssaetze_berechnungsoptionDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "ID:I,berechnung"

        Public Sub New()
            MyBase.New("verguetungssaetze_berechnungsoption", Cols)
        End Sub
    End Class
End Class

Namespace DataSetWertstellungTableAdapters

    <DesignerCategory("code")>
    Public Class verguetungssaetze_berechnungsoptionTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "verguetungssaetze_berechnungsoption", DataSetWertstellung.verguetungssaetze_berechnungsoptionDataTable.Cols)
        End Sub
    End Class
End Namespace
