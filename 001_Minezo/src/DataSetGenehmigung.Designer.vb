Imports System.ComponentModel

''' <summary>The approvals (Genehmigung) of a prescription.</summary>
<DesignerCategory("code")>
Public Class DataSetGenehmigung
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetGenehmigung"
        Tables.Add(New GenehmigungDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Genehmigung As GenehmigungDataTable
        Get
            Return CType(Tables("Genehmigung"), GenehmigungDataTable)
        End Get
    End Property

    Public Class GenehmigungDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,VerordngIDX:I,GenKennzeichen:I,GenDatum:T,GenSchreibenFilePath,GenSendeberichtFilePath,Reserve1,Reserve2"

        Public Sub New()
            MyBase.New("Genehmigung", Cols, "IDX", True)
        End Sub

        Public Function AddGenehmigungRow(VerordngIDX As Integer, GenKennzeichen As Integer, GenDatum As Date, GenSchreibenFilePath As String, GenSendeberichtFilePath As String, Reserve1 As String, Reserve2 As String) As DataRow
            Return AddRowValues(Nothing, VerordngIDX, GenKennzeichen, GenDatum, GenSchreibenFilePath, GenSendeberichtFilePath, Reserve1, Reserve2)
        End Function
    End Class
End Class

Namespace DataSetGenehmigungTableAdapters

    <DesignerCategory("code")>
    Public Class GenehmigungTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Genehmigung", DataSetGenehmigung.GenehmigungDataTable.Cols, "IDX", True)
        End Sub

        Public Function FillByVerordngIDX(dataTable As DataSetGenehmigung.GenehmigungDataTable, VerordngIDX As Nullable(Of Integer)) As Integer
            Return FillWhere(dataTable, "WHERE [VerordngIDX] = ?", VerordngIDX)
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property GenehmigungTableAdapter As GenehmigungTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {GenehmigungTableAdapter}
        End Function
    End Class
End Namespace
