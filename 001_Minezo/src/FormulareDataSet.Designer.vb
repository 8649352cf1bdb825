Imports System.ComponentModel

''' <summary>The form templates (Formulare) and their placeholders (Property).</summary>
<DesignerCategory("code")>
Public Class FormulareDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "FormulareDataSet"
        Tables.Add(New FormulareDataTable())
        Tables.Add(New PropertyDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Formulare As FormulareDataTable
        Get
            Return CType(Tables("Formulare"), FormulareDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property _Property As PropertyDataTable
        Get
            Return CType(Tables("Property"), PropertyDataTable)
        End Get
    End Property

    Public Class FormulareDataTable
        Inherits TypedTable(Of FormulareRow)

        Friend Const Cols As String = "IDX:I,Path,Name,UseFor"

        Public Sub New()
            MyBase.New("Formulare", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As FormulareRow
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class FormulareRow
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

        Public Property Path As String
            Get
                Return GetValue("Path")
            End Get
            Set(value As String)
                Me("Path") = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                Me("Name") = value
            End Set
        End Property
    End Class

    Public Class PropertyDataTable
        Inherits TypedTable(Of PropertyRow)

        Friend Const Cols As String = "IDX:I,IDX_Formulare:I,Name,LinkTo"

        Public Sub New()
            MyBase.New("Property", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As PropertyRow
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class PropertyRow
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

        Public Property Name As String
            Get
                Return GetValue("Name")
            End Get
            Set(value As String)
                Me("Name") = value
            End Set
        End Property
    End Class
End Class

Namespace FormulareDataSetTableAdapters

    <DesignerCategory("code")>
    Public Class FormulareTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Formulare", FormulareDataSet.FormulareDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class PropertyTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Property", FormulareDataSet.PropertyDataTable.Cols, "IDX", True)
        End Sub

        Public Function Insert(IDX_Formulare As Nullable(Of Integer), Name As String, LinkTo As String) As Integer
            Return InsertValues(IDX_Formulare, Name, LinkTo)
        End Function

        Public Function FillByFormulareIDX(dataTable As FormulareDataSet.PropertyDataTable, IDX_Formulare As Nullable(Of Integer)) As Integer
            Return FillWhere(dataTable, "WHERE [IDX_Formulare] = ?", IDX_Formulare)
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property FormulareTableAdapter As FormulareTableAdapter
        Public Property PropertyTableAdapter As PropertyTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {FormulareTableAdapter, PropertyTableAdapter}
        End Function
    End Class
End Namespace
