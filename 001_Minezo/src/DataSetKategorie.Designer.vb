Imports System.ComponentModel

''' <summary>The categories of the price lists (Verguetungssaetze_Kategorie).</summary>
<DesignerCategory("code")>
Public Class DataSetKategorie
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetKategorie"
        Tables.Add(New Verguetungssaetze_KategorieDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Verguetungssaetze_Kategorie As Verguetungssaetze_KategorieDataTable
        Get
            Return CType(Tables("Verguetungssaetze_Kategorie"), Verguetungssaetze_KategorieDataTable)
        End Get
    End Property

    Public Class Verguetungssaetze_KategorieDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "ID:I,Kategorie"

        Public Sub New()
            MyBase.New("Verguetungssaetze_Kategorie", Cols, "ID", True)
        End Sub
    End Class
End Class

Namespace DataSetKategorieTableAdapters

    <DesignerCategory("code")>
    Public Class Verguetungssaetze_KategorieTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Verguetungssaetze_Kategorie", DataSetKategorie.Verguetungssaetze_KategorieDataTable.Cols, "ID", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property Verguetungssaetze_KategorieTableAdapter As Verguetungssaetze_KategorieTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {Verguetungssaetze_KategorieTableAdapter}
        End Function
    End Class
End Namespace
