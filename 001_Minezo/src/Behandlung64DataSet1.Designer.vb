Imports System.ComponentModel

''' <summary>The prescriptions (Behandlungen_ERGO_64) with their treatments (Heilmittel) and appointments (Termin).</summary>
<DesignerCategory("code")>
Public Class Behandlung64DataSet1
    Inherits DataSet

    Public Sub New()
        DataSetName = "Behandlung64DataSet1"
        Tables.Add(New Behandlungen_ERGO_64DataTable())
        Tables.Add(New HeilmittelDataTable())
        Tables.Add(New TerminDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Behandlungen_ERGO_64 As Behandlungen_ERGO_64DataTable
        Get
            Return CType(Tables("Behandlungen_ERGO_64"), Behandlungen_ERGO_64DataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Heilmittel As HeilmittelDataTable
        Get
            Return CType(Tables("Heilmittel"), HeilmittelDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Termin As TerminDataTable
        Get
            Return CType(Tables("Termin"), TerminDataTable)
        End Get
    End Property

    Public Class Behandlungen_ERGO_64DataTable
        Inherits TypedTable(Of Behandlungen_ERGO_64Row)

        Friend Const Cols As String = "IDX:I,Patient:I,Arzt:I,Rezept_Datum:T,Rezept_Link,Soziale_Einrichtung:X,Arztbericht:X,Arztbericht_Link,Indikationsschluessel,ICD,Diagnose,Anzahl:I,Hausbesuch:X,Entfernung:I,Erstverordnung,Befund,Behandl_1_Schl,Behandl_2_Schl,Hausbesuch_Schl,freigegeben:X,abgerechnet:X,selbstzahler:X,auserhalbRegelfall:X,Behandlungsbegin:T,Gruppentherapie:X,Unfall:X,BVG:X,HMVTyp:I,Eigentuemer:I,Zuzahlungsbefreit:X,Status"

        Public Sub New()
            MyBase.New("Behandlungen_ERGO_64", Cols, "IDX", True)
        End Sub

        Public Function FindByIDX(IDX As Integer) As Behandlungen_ERGO_64Row
            Return FindByKey(IDX)
        End Function
    End Class

    Public Class Behandlungen_ERGO_64Row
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

        Public Property Patient As Integer
            Get
                Return GetValue("Patient")
            End Get
            Set(value As Integer)
                Me("Patient") = value
            End Set
        End Property

        Public Property Arzt As Integer
            Get
                Return GetValue("Arzt")
            End Get
            Set(value As Integer)
                Me("Arzt") = value
            End Set
        End Property

        Public Property Rezept_Datum As Date
            Get
                Return GetValue("Rezept_Datum")
            End Get
            Set(value As Date)
                Me("Rezept_Datum") = value
            End Set
        End Property

        Public Property Rezept_Link As String
            Get
                Return GetValue("Rezept_Link")
            End Get
            Set(value As String)
                Me("Rezept_Link") = value
            End Set
        End Property

        Public Property Soziale_Einrichtung As Boolean
            Get
                Return GetValue("Soziale_Einrichtung")
            End Get
            Set(value As Boolean)
                Me("Soziale_Einrichtung") = value
            End Set
        End Property

        Public Property Arztbericht As Boolean
            Get
                Return GetValue("Arztbericht")
            End Get
            Set(value As Boolean)
                Me("Arztbericht") = value
            End Set
        End Property

        Public Property Arztbericht_Link As String
            Get
                Return GetValue("Arztbericht_Link")
            End Get
            Set(value As String)
                Me("Arztbericht_Link") = value
            End Set
        End Property

        Public Property Indikationsschluessel As String
            Get
                Return GetValue("Indikationsschluessel")
            End Get
            Set(value As String)
                Me("Indikationsschluessel") = value
            End Set
        End Property

        Public Property ICD As String
            Get
                Return GetValue("ICD")
            End Get
            Set(value As String)
                Me("ICD") = value
            End Set
        End Property

        Public Property Diagnose As String
            Get
                Return GetValue("Diagnose")
            End Get
            Set(value As String)
                Me("Diagnose") = value
            End Set
        End Property

        Public Property Anzahl As Integer
            Get
                Return GetValue("Anzahl")
            End Get
            Set(value As Integer)
                Me("Anzahl") = value
            End Set
        End Property

        Public Property Hausbesuch As Boolean
            Get
                Return GetValue("Hausbesuch")
            End Get
            Set(value As Boolean)
                Me("Hausbesuch") = value
            End Set
        End Property

        Public Property Entfernung As Integer
            Get
                Return GetValue("Entfernung")
            End Get
            Set(value As Integer)
                Me("Entfernung") = value
            End Set
        End Property

        Public Property Erstverordnung As String
            Get
                Return GetValue("Erstverordnung")
            End Get
            Set(value As String)
                Me("Erstverordnung") = value
            End Set
        End Property

        Public Property Befund As String
            Get
                Return GetValue("Befund")
            End Get
            Set(value As String)
                Me("Befund") = value
            End Set
        End Property

        Public Property Behandl_1_Schl As String
            Get
                Return GetValue("Behandl_1_Schl")
            End Get
            Set(value As String)
                Me("Behandl_1_Schl") = value
            End Set
        End Property

        Public Property Behandl_2_Schl As String
            Get
                Return GetValue("Behandl_2_Schl")
            End Get
            Set(value As String)
                Me("Behandl_2_Schl") = value
            End Set
        End Property

        Public Property Hausbesuch_Schl As String
            Get
                Return GetValue("Hausbesuch_Schl")
            End Get
            Set(value As String)
                Me("Hausbesuch_Schl") = value
            End Set
        End Property

        Public Property freigegeben As Boolean
            Get
                Return GetValue("freigegeben")
            End Get
            Set(value As Boolean)
                Me("freigegeben") = value
            End Set
        End Property

        Public Property abgerechnet As Boolean
            Get
                Return GetValue("abgerechnet")
            End Get
            Set(value As Boolean)
                Me("abgerechnet") = value
            End Set
        End Property

        Public Property selbstzahler As Boolean
            Get
                Return GetValue("selbstzahler")
            End Get
            Set(value As Boolean)
                Me("selbstzahler") = value
            End Set
        End Property

        Public Property auserhalbRegelfall As Boolean
            Get
                Return GetValue("auserhalbRegelfall")
            End Get
            Set(value As Boolean)
                Me("auserhalbRegelfall") = value
            End Set
        End Property

        Public Property Behandlungsbegin As Date
            Get
                Return GetValue("Behandlungsbegin")
            End Get
            Set(value As Date)
                Me("Behandlungsbegin") = value
            End Set
        End Property

        Public Property Gruppentherapie As Boolean
            Get
                Return GetValue("Gruppentherapie")
            End Get
            Set(value As Boolean)
                Me("Gruppentherapie") = value
            End Set
        End Property

        Public Property Unfall As Boolean
            Get
                Return GetValue("Unfall")
            End Get
            Set(value As Boolean)
                Me("Unfall") = value
            End Set
        End Property

        Public Property BVG As Boolean
            Get
                Return GetValue("BVG")
            End Get
            Set(value As Boolean)
                Me("BVG") = value
            End Set
        End Property

        Public Property HMVTyp As Integer
            Get
                Return GetValue("HMVTyp")
            End Get
            Set(value As Integer)
                Me("HMVTyp") = value
            End Set
        End Property

        Public Property Eigentuemer As Integer
            Get
                Return GetValue("Eigentuemer")
            End Get
            Set(value As Integer)
                Me("Eigentuemer") = value
            End Set
        End Property

        Public Property Zuzahlungsbefreit As Boolean
            Get
                Return GetValue("Zuzahlungsbefreit")
            End Get
            Set(value As Boolean)
                Me("Zuzahlungsbefreit") = value
            End Set
        End Property

        Public Property Status As String
            Get
                Return GetValue("Status")
            End Get
            Set(value As String)
                Me("Status") = value
            End Set
        End Property
    End Class

    Public Class HeilmittelDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,Behandlung_IDX:I,Anzahl:I,Leistung,Beschreibung,EPreis:D,GPreis:D,Zuzahlg:D,HMType:I"

        Public Sub New()
            MyBase.New("Heilmittel", Cols, "IDX", True)
        End Sub
    End Class

    Public Class TerminDataTable
        Inherits TypedTable(Of DataRow)

        Friend Const Cols As String = "IDX:I,Therapeut:I,Datum:T,Uhrzeit:T,Behandlung_IDX:I,Behandlung_2:X,Bemerkung,Zugeordnet:X,Patient:I,Subject,Text,Kategorie:I,Standort:I,Resource:I,HMVTyp:I"

        Public Sub New()
            MyBase.New("Termin", Cols, "IDX", True)
        End Sub
    End Class
End Class

Namespace Behandlung64DataSet1TableAdapters

    <DesignerCategory("code")>
    Public Class Behandlungen_ERGO_64TableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Behandlungen_ERGO_64", Behandlung64DataSet1.Behandlungen_ERGO_64DataTable.Cols, "IDX", True)
        End Sub

        Public Function FillByActive(dataTable As Behandlung64DataSet1.Behandlungen_ERGO_64DataTable) As Integer
            Return FillWhere(dataTable, "WHERE [Status] LIKE '___0'")
        End Function
    End Class

    <DesignerCategory("code")>
    Public Class HeilmittelTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Heilmittel", Behandlung64DataSet1.HeilmittelDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TerminTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Termin", Behandlung64DataSet1.TerminDataTable.Cols, "IDX", True)
        End Sub
    End Class

    <DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property Behandlungen_ERGO_64TableAdapter As Behandlungen_ERGO_64TableAdapter
        Public Property HeilmittelTableAdapter As HeilmittelTableAdapter
        Public Property TerminTableAdapter As TerminTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {Behandlungen_ERGO_64TableAdapter, HeilmittelTableAdapter, TerminTableAdapter}
        End Function
    End Class
End Namespace
