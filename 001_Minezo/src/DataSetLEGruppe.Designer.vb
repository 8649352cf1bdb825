Imports System.ComponentModel

''' <summary>The groups of service providers (view VLEGruppe).</summary>
<DesignerCategory("code")>
Public Class DataSetLEGruppe
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetLEGruppe"
        Tables.Add(New VLEGruppeDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VLEGruppe As VLEGruppeDataTable
        Get
            Return CType(Tables("VLEGruppe"), VLEGruppeDataTable)
        End Get
    End Property

    Public Class VLEGruppeDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "Code:H,Beschreibung"

        Public Sub New()
            MyBase.New("VLEGruppe", Cols)
        End Sub
    End Class
End Class

Namespace DataSetLEGruppeTableAdapters

    <DesignerCategory("code")>
    Public Class VLEGruppeTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VLEGruppe", DataSetLEGruppe.VLEGruppeDataTable.Cols)
        End Sub
    End Class
End Namespace
