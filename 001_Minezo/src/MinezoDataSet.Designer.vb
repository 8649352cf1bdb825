Imports System.ComponentModel

''' <summary>The names of the eight price lists (Verguetungssaetze_Fuer).</summary>
<DesignerCategory("code")>
Public Class MinezoDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "MinezoDataSet"
        Tables.Add(New Verguetungssaetze_FuerDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Verguetungssaetze_Fuer As Verguetungssaetze_FuerDataTable
        Get
            Return CType(Tables("Verguetungssaetze_Fuer"), Verguetungssaetze_FuerDataTable)
        End Get
    End Property

    Public Class Verguetungssaetze_FuerDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "Idx:I,Txt,Eig_Anteil:X,Gueltig_Ab:T,Gueltib_Bis:T"

        Public Sub New()
            MyBase.New("Verguetungssaetze_Fuer", Cols)
        End Sub
    End Class
End Class

Namespace MinezoDataSetTableAdapters

    <DesignerCategory("code")>
    Public Class Verguetungssaetze_FuerTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Verguetungssaetze_Fuer", MinezoDataSet.Verguetungssaetze_FuerDataTable.Cols)
        End Sub
    End Class
End Namespace
