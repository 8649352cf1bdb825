Imports System.ComponentModel

''' <summary>The private invoices (PrivRechng), their services (PrivRechngLeistung) and the list of all invoices with their owner (Rechnungen).</summary>
<DesignerCategory("code")>
Public Class DataSetRechnung
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetRechnung"
        Tables.Add(New PrivRechngDataTable())
        Tables.Add(New PrivRechngLeistungDataTable())
        Tables.Add(New RechnungenDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property PrivRechng As PrivRechngDataTable
        Get
            Return CType(Tables("PrivRechng"), PrivRechngDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property PrivRechngLeistung As PrivRechngLeistungDataTable
        Get
            Return CType(Tables("PrivRechngLeistung"), PrivRechngLeistungDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Rechnungen As RechnungenDataTable
        Get
            Return CType(Tables("Rechnungen"), RechnungenDataTable)
        End Get
    End Property

    Public Class PrivRechngDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,Rechng_Nr:I,Rezept_Nr:I,Rechng_Datum:T,Anrede,Name,Vorname,Strasse,PLZ,Ort,Erzeugt:X,Gedruckt:X,Bezahlt:X"

        Public Sub New()
            MyBase.New("PrivRechng", Cols, "IDX", True)
        End Sub
    End Class

    Public Class PrivRechngLeistungDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,Rechng_Nr:I,Anzahl:I,Leistung,Beschreibung,EPreis:M,GPreis:M"

        Public Sub New()
            MyBase.New("PrivRechngLeistung", Cols, "IDX", True)
        End Sub
    End Class

    Public Class RechnungenDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "Vorname,Expr1:L,Brutto:M,Netto:M,FilePath,Typ"

        Public Sub New()
            MyBase.New("Rechnungen", Cols)
        End Sub
    End Class
End Class

Namespace DataSetRechnungTableAdapters

    <DesignerCategory("code")>
    Public Class PrivRechngTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "PrivRechng", DataSetRechnung.PrivRechngDataTable.Cols, "IDX", True)
        End Sub

        Public Function FillByAlle(dataTable As DataSetRechnung.PrivRechngDataTable) As Integer
            Return FillWhere(dataTable, Nothing)
        End Function

        Public Function FillByNichtErzeugt(dataTable As DataSetRechnung.PrivRechngDataTable) As Integer
            Return FillWhere(dataTable, "WHERE [Erzeugt] = 0")
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class PrivRechngLeistungTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "PrivRechngLeistung", DataSetRechnung.PrivRechngLeistungDataTable.Cols, "IDX", True)
        End Sub

        Public Function FillByRgNummer(dataTable As DataSetRechnung.PrivRechngLeistungDataTable, Rechng_Nr As Nullable(Of Integer)) As Integer
            Return FillWhere(dataTable, "WHERE [Rechng_Nr] = ?", Rechng_Nr)
        End Function

        Public Function DeleteQueryByRgNummer(Rechng_Nr As Nullable(Of Integer)) As Integer
            Return Execute("DELETE FROM [PrivRechngLeistung] WHERE [Rechng_Nr] = ?", Rechng_Nr)
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class RechnungenTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Rechnung", DataSetRechnung.RechnungenDataTable.Cols)
        End Sub

        Public Overrides Function Fill(dataTable As DataTable) As Integer
            Return FillWhere(dataTable, "SELECT [Benutzer].[Vorname], [Rechnung].[Nummer] AS [Expr1], [Rechnung].[Brutto], [Rechnung].[Netto], [Rechnung].[FilePath], [Rechnung].[Typ] FROM [Rechnung] INNER JOIN [Benutzer] ON [Rechnung].[Eigner] = [Benutzer].[lfdnr]")
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property PrivRechngTableAdapter As PrivRechngTableAdapter
        Public Property PrivRechngLeistungTableAdapter As PrivRechngLeistungTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {PrivRechngTableAdapter, PrivRechngLeistungTableAdapter}
        End Function
    End Class
End Namespace
