Imports System.ComponentModel

''' <summary>The open items of the cash book (KasseOffenePosten).</summary>
<DesignerCategory("code")>
Public Class DataSetKasseOffenePosten
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetKasseOffenePosten"
        Tables.Add(New KasseOffenePostenDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property KasseOffenePosten As KasseOffenePostenDataTable
        Get
            Return CType(Tables("KasseOffenePosten"), KasseOffenePostenDataTable)
        End Get
    End Property

    Public Class KasseOffenePostenDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,IDX_User:I,IDX_Empfaenger_Patient:I,IDX_Empfaenger_Kostentraeger:I,IDX_Rechnungsnummer:I,Bezeichnung,Betrag:M,Gegeben:M,Erloeskonto,Zahlungsdatum:T,Buchen_Auf,IDX_Verordnung:I"

        Public Sub New()
            MyBase.New("KasseOffenePosten", Cols, "IDX", True)
        End Sub
    End Class
End Class

Namespace DataSetKasseOffenePostenTableAdapters

    <DesignerCategory("code")>
    Public Class KasseOffenePostenTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "KasseOffenePosten", DataSetKasseOffenePosten.KasseOffenePostenDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property KasseOffenePostenTableAdapter As KasseOffenePostenTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {KasseOffenePostenTableAdapter}
        End Function
    End Class
End Namespace
