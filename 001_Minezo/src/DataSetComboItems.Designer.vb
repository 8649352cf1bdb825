Imports System.ComponentModel

''' <summary>The display choices of the user form (view vComboAnzeige).</summary>
<DesignerCategory("code")>
Public Class DataSetComboItems
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetComboItems"
        Tables.Add(New vComboAnzeigeDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property vComboAnzeige As vComboAnzeigeDataTable
        Get
            Return CType(Tables("vComboAnzeige"), vComboAnzeigeDataTable)
        End Get
    End Property

    Public Class vComboAnzeigeDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:H,TXT"

        Public Sub New()
            MyBase.New("vComboAnzeige", Cols)
        End Sub
    End Class
End Class

Namespace DataSetComboItemsTableAdapters

    <DesignerCategory("code")>
    Public Class vComboAnzeigeTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "vComboAnzeige", DataSetComboItems.vComboAnzeigeDataTable.Cols)
        End Sub
    End Class
End Namespace
