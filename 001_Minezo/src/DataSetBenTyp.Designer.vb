Imports System.ComponentModel

''' <summary>The list of user types (view VBenTyp).</summary>
<DesignerCategory("code")>
Public Class DataSetBenTyp
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetBenTyp"
        Tables.Add(New VBenTypDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VBenTyp As VBenTypDataTable
        Get
            Return CType(Tables("VBenTyp"), VBenTypDataTable)
        End Get
    End Property

    Public Class VBenTypDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "BenTyp"

        Public Sub New()
            MyBase.New("VBenTyp", Cols)
        End Sub
    End Class
End Class

Namespace DataSetBenTypTableAdapters

    <DesignerCategory("code")>
    Public Class VBenTypTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VBenTyp", DataSetBenTyp.VBenTypDataTable.Cols)
        End Sub
    End Class
End Namespace
