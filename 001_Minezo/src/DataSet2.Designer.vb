Imports System.ComponentModel

''' <summary>The branches (Standorte) of the practice.</summary>
<DesignerCategory("code")>
Public Class DataSet2
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSet2"
        Tables.Add(New StandorteDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Standorte As StandorteDataTable
        Get
            Return CType(Tables("Standorte"), StandorteDataTable)
        End Get
    End Property

    Public Class StandorteDataTable
        Inherits TypedTable(Of StandorteRow)

        Friend Const Cols As String = "IDX:I,Beschreibung"

        Public Sub New()
            MyBase.New("Standorte", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As StandorteRow
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class StandorteRow
        Inherits TypedRow

        Friend Sub New(builder As DataRowBuilder)
            MyBase.New(builder)
        End Sub

        Public Property IDX As Integer
            Get
                Return GetValue("IDX")
            End Get
            Set(value As Integer)
                Me("IDX") = value
            End Set
        End Property

        Public Property Beschreibung As String
            Get
                Return GetValue("Beschreibung")
            End Get
            Set(value As String)
                Me("Beschreibung") = value
            End Set
        End Property
    End Class
End Class

Namespace DataSet2TableAdapters

    <DesignerCategory("code")>
    Public Class StandorteTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Standorte", DataSet2.StandorteDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property StandorteTableAdapter As StandorteTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {StandorteTableAdapter}
        End Function
    End Class
End Namespace
