Imports System.ComponentModel

''' <summary>The tariff areas (view VTarifbereich).</summary>
<DesignerCategory("code")>
Public Class DataSetTarifbereich
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetTarifbereich"
        Tables.Add(New VTarifbereichDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VTarifbereich As VTarifbereichDataTable
        Get
            Return CType(Tables("VTarifbereich"), VTarifbereichDataTable)
        End Get
    End Property

    Public Class VTarifbereichDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "Code,Tarifbereich"

        Public Sub New()
            MyBase.New("VTarifbereich", Cols)
        End Sub
    End Class
End Class

Namespace DataSetTarifbereichTableAdapters

    <DesignerCategory("code")>
    Public Class VTarifbereichTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VTarifbereich", DataSetTarifbereich.VTarifbereichDataTable.Cols)
        End Sub
    End Class
End Namespace
