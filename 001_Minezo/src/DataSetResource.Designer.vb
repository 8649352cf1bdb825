Imports System.ComponentModel

''' <summary>The rooms and resources (Resource) of the calendar.</summary>
<DesignerCategory("code")>
Public Class DataSetResource
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetResource"
        Tables.Add(New ResourceDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Resource As ResourceDataTable
        Get
            Return CType(Tables("Resource"), ResourceDataTable)
        End Get
    End Property

    Public Class ResourceDataTable
        Inherits TypedTable(Of ResourceRow)

        Friend Const Cols As String = "IDX:I,ResourceNr:I,RaumNr:I,Standort:I,Beschreibung,Reserve1:I,Reserve2"

        Public Sub New()
            MyBase.New("Resource", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As ResourceRow
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class ResourceRow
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

        Public Property Standort As Integer
            Get
                Return GetValue("Standort")
            End Get
            Set(value As Integer)
                Me("Standort") = value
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

Namespace DataSetResourceTableAdapters

    <DesignerCategory("code")>
    Public Class ResourceTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Resource", DataSetResource.ResourceDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property ResourceTableAdapter As ResourceTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {ResourceTableAdapter}
        End Function
    End Class
End Namespace
