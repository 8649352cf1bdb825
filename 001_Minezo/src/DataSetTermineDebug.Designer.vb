Imports System.ComponentModel

''' <summary>The appointments (Termin) as a plain list.</summary>
<DesignerCategory("code")>
Public Class DataSetTermineDebug
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetTermineDebug"
        Tables.Add(New TerminDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Termin As TerminDataTable
        Get
            Return CType(Tables("Termin"), TerminDataTable)
        End Get
    End Property

    Public Class TerminDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,Therapeut:I,Datum:T,Uhrzeit:T,Behandlung_IDX:I,Behandlung_2:X,Bemerkung,Zugeordnet:X,Patient:I,Subject,Text"

        Public Sub New()
            MyBase.New("Termin", Cols, "IDX", True)
        End Sub
    End Class
End Class

Namespace DataSetTermineDebugTableAdapters

    <DesignerCategory("code")>
    Public Class TerminTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Termin", DataSetTermineDebug.TerminDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property TerminTableAdapter As TerminTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {TerminTableAdapter}
        End Function
    End Class
End Namespace
