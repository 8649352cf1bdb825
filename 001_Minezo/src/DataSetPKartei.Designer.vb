Imports System.ComponentModel

''' <summary>The patient notes (PKartei).</summary>
<DesignerCategory("code")>
Public Class DataSetPKartei
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetPKartei"
        Tables.Add(New PKarteiDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property PKartei As PKarteiDataTable
        Get
            Return CType(Tables("PKartei"), PKarteiDataTable)
        End Get
    End Property

    Public Class PKarteiDataTable
        Inherits TypedTable(Of PKarteiRow)

        Friend Const Cols As String = "IDX:I,IDX_Patient:I,Datum:T,Inhalt,Planung,HDZ,Reserve_1,Reserve_2,Reserve_3,Reserve_5:I,Reserve_6:I"

        Public Sub New()
            MyBase.New("PKartei", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As PKarteiRow
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class PKarteiRow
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

        Public Property Datum As Date
            Get
                Return GetValue("Datum")
            End Get
            Set(value As Date)
                Me("Datum") = value
            End Set
        End Property
    End Class
End Class

Namespace DataSetPKarteiTableAdapters

    <DesignerCategory("code")>
    Public Class PKarteiTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "PKartei", DataSetPKartei.PKarteiDataTable.Cols, "IDX", True)
        End Sub

        Public Function Insert(IDX_Patient As Nullable(Of Integer), Datum As Nullable(Of Date), Inhalt As String, Planung As String, HDZ As String, Reserve_1 As String, Reserve_2 As String, Reserve_3 As String, Reserve_5 As Nullable(Of Integer), Reserve_6 As Nullable(Of Integer)) As Integer
            Return InsertValues(IDX_Patient, Datum, Inhalt, Planung, HDZ, Reserve_1, Reserve_2, Reserve_3, Reserve_5, Reserve_6)
        End Function

        Public Function FillByPatientIDX(dataTable As DataSetPKartei.PKarteiDataTable, IDX_Patient As Nullable(Of Integer)) As Integer
            Return FillWhere(dataTable, "WHERE [IDX_Patient] = ?", IDX_Patient)
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property PKarteiTableAdapter As PKarteiTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {PKarteiTableAdapter}
        End Function
    End Class
End Namespace
