Imports System.ComponentModel

''' <summary>The price factors (view VFaktor).</summary>
<DesignerCategory("code")>
Public Class DataSetVFaktor
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetVFaktor"
        Tables.Add(New VFaktorDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VFaktor As VFaktorDataTable
        Get
            Return CType(Tables("VFaktor"), VFaktorDataTable)
        End Get
    End Property

    Public Class VFaktorDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "Bezeichnung,Faktor:D"

        Public Sub New()
            MyBase.New("VFaktor", Cols)
        End Sub
    End Class
End Class

Namespace DataSetVFaktorTableAdapters

    <DesignerCategory("code")>
    Public Class VFaktorTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VFaktor", DataSetVFaktor.VFaktorDataTable.Cols)
        End Sub
    End Class
End Namespace
