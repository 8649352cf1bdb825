Imports System.ComponentModel

''' <summary>The parts of ERGO32_2014DataSet that its pieces (the other ERGO32_2014DataSet.*.Designer.vb files) lack: the DataSet itself, the rest of
''' the tables and rows, the row events, and the table adapters.</summary>
Partial Public Class ERGO32_2014DataSet

    Public Sub New()
        DataSetName = "ERGO32_2014DataSet"
        Tables.Add(New AerzteverzeichnisDataTable())
        Tables.Add(New PatientenDataTable())
        Tables.Add(New KrankenkassenDataTable())
        Tables.Add(New Verguetungssaetze_NeuDataTable())
        Tables.Add(New VStatusDataTable())
        Tables.Add(New VFreiDataTable())
        Tables.Add(New VRechtskreisDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Aerzteverzeichnis As AerzteverzeichnisDataTable
        Get
            Return CType(Tables("Aerzteverzeichnis"), AerzteverzeichnisDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Patienten As PatientenDataTable
        Get
            Return CType(Tables("Patienten"), PatientenDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Krankenkassen As KrankenkassenDataTable
        Get
            Return CType(Tables("Krankenkassen"), KrankenkassenDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Verguetungssaetze_Neu As Verguetungssaetze_NeuDataTable
        Get
            Return CType(Tables("Verguetungssaetze_Neu"), Verguetungssaetze_NeuDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VStatus As VStatusDataTable
        Get
            Return CType(Tables("VStatus"), VStatusDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VFrei As VFreiDataTable
        Get
            Return CType(Tables("VFrei"), VFreiDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property VRechtskreis As VRechtskreisDataTable
        Get
            Return CType(Tables("VRechtskreis"), VRechtskreisDataTable)
        End Get
    End Property

    Partial Public Class AerzteverzeichnisDataTable

        Public Sub New()
            TableName = "Aerzteverzeichnis"
            BeginInit()
            InitClass()
            EndInit()
        End Sub

        Public ReadOnly Property AnredeColumn As DataColumn
            Get
                Return columnAnrede
            End Get
        End Property

        Public ReadOnly Property TitelColumn As DataColumn
            Get
                Return columnTitel
            End Get
        End Property

        Public ReadOnly Property NachnameColumn As DataColumn
            Get
                Return columnNachname
            End Get
        End Property

        Public ReadOnly Property VornameColumn As DataColumn
            Get
                Return columnVorname
            End Get
        End Property

        Public ReadOnly Property IKArztColumn As DataColumn
            Get
                Return columnIKArzt
            End Get
        End Property

        Public ReadOnly Property StraßeColumn As DataColumn
            Get
                Return columnStraße
            End Get
        End Property

        Public ReadOnly Property PLZColumn As DataColumn
            Get
                Return columnPLZ
            End Get
        End Property

        Public ReadOnly Property OrtColumn As DataColumn
            Get
                Return columnOrt
            End Get
        End Property

        Public ReadOnly Property TelefonColumn As DataColumn
            Get
                Return columnTelefon
            End Get
        End Property

        Public ReadOnly Property FaxColumn As DataColumn
            Get
                Return columnFax
            End Get
        End Property

        Public ReadOnly Property FachrichtungColumn As DataColumn
            Get
                Return columnFachrichtung
            End Get
        End Property

        Public ReadOnly Property satzzählerColumn As DataColumn
            Get
                Return columnsatzzähler
            End Get
        End Property

        Public ReadOnly Property BetrNrColumn As DataColumn
            Get
                Return columnBetrNr
            End Get
        End Property

        Public ReadOnly Property ZahnartztColumn As DataColumn
            Get
                Return columnZahnartzt
            End Get
        End Property

        Public ReadOnly Property LandColumn As DataColumn
            Get
                Return columnLand
            End Get
        End Property

        Public ReadOnly Property GeschlechtColumn As DataColumn
            Get
                Return columnGeschlecht
            End Get
        End Property

        Public ReadOnly Property Anrede_BriefColumn As DataColumn
            Get
                Return columnAnrede_Brief
            End Get
        End Property
    End Class

    Public Delegate Sub AerzteverzeichnisRowChangeEventHandler(sender As Object, e As AerzteverzeichnisRowChangeEvent)

    Public Class AerzteverzeichnisRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As AerzteverzeichnisRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As AerzteverzeichnisRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class PatientenDataTable

        Public Sub New()
            TableName = "Patienten"
            BeginInit()
            InitClass()
            EndInit()
        End Sub

        Public ReadOnly Property Satz_NrColumn As DataColumn
            Get
                Return columnSatz_Nr
            End Get
        End Property

        Public ReadOnly Property AnredeColumn As DataColumn
            Get
                Return columnAnrede
            End Get
        End Property

        Public ReadOnly Property NachnameColumn As DataColumn
            Get
                Return columnNachname
            End Get
        End Property

        Public ReadOnly Property VornameColumn As DataColumn
            Get
                Return columnVorname
            End Get
        End Property

        Public ReadOnly Property StrasseColumn As DataColumn
            Get
                Return columnStrasse
            End Get
        End Property

        Public ReadOnly Property PLZColumn As DataColumn
            Get
                Return columnPLZ
            End Get
        End Property

        Public ReadOnly Property OrtColumn As DataColumn
            Get
                Return columnOrt
            End Get
        End Property

        Public ReadOnly Property TelefonColumn As DataColumn
            Get
                Return columnTelefon
            End Get
        End Property

        Public ReadOnly Property StatusColumn As DataColumn
            Get
                Return columnStatus
            End Get
        End Property

        Public ReadOnly Property FreiColumn As DataColumn
            Get
                Return columnFrei
            End Get
        End Property

        Public ReadOnly Property KasseColumn As DataColumn
            Get
                Return columnKasse
            End Get
        End Property

        Public ReadOnly Property BemerkungColumn As DataColumn
            Get
                Return columnBemerkung
            End Get
        End Property

        Public ReadOnly Property TherapeutColumn As DataColumn
            Get
                Return columnTherapeut
            End Get
        End Property

        Public ReadOnly Property Ost_WestColumn As DataColumn
            Get
                Return columnOst_West
            End Get
        End Property

        Public ReadOnly Property IKKostentrColumn As DataColumn
            Get
                Return columnIKKostentr
            End Get
        End Property

        Public ReadOnly Property befreit_abColumn As DataColumn
            Get
                Return columnbefreit_ab
            End Get
        End Property

        Public ReadOnly Property befreit_lfdColumn As DataColumn
            Get
                Return columnbefreit_lfd
            End Get
        End Property

        Public ReadOnly Property IndikationColumn As DataColumn
            Get
                Return columnIndikation
            End Get
        End Property

        Public ReadOnly Property DiagSchlColumn As DataColumn
            Get
                Return columnDiagSchl
            End Get
        End Property

        Public ReadOnly Property GeschlechtColumn As DataColumn
            Get
                Return columnGeschlecht
            End Get
        End Property

        Public ReadOnly Property AnschreibenColumn As DataColumn
            Get
                Return columnAnschreiben
            End Get
        End Property

        Public ReadOnly Property Anschreiben_2Column As DataColumn
            Get
                Return columnAnschreiben_2
            End Get
        End Property

        Public ReadOnly Property Telefon_2Column As DataColumn
            Get
                Return columnTelefon_2
            End Get
        End Property

        Public ReadOnly Property Handy_2Column As DataColumn
            Get
                Return columnHandy_2
            End Get
        End Property

        Public ReadOnly Property EMailColumn As DataColumn
            Get
                Return columnEMail
            End Get
        End Property

        Public ReadOnly Property EMail_2Column As DataColumn
            Get
                Return columnEMail_2
            End Get
        End Property

        Public ReadOnly Property PrivatpatientColumn As DataColumn
            Get
                Return columnPrivatpatient
            End Get
        End Property

        Public ReadOnly Property ReminderColumn As DataColumn
            Get
                Return columnReminder
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As PatientenRow
            Get
                Return CType(Rows(index), PatientenRow)
            End Get
        End Property

        Public Function FindBySatz_Nr(Satz_Nr As Integer) As PatientenRow
            Return CType(Rows.Find(New Object() {Satz_Nr}), PatientenRow)
        End Function
    End Class

    Partial Public Class PatientenRow

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tablePatienten = CType(Table, PatientenDataTable)
        End Sub

        Public Property Satz_Nr As Integer
            Get
                Return RowValue(Me, tablePatienten.Satz_NrColumn)
            End Get
            Set(value As Integer)
                Me(tablePatienten.Satz_NrColumn) = value
            End Set
        End Property

        Public Property Anrede As String
            Get
                Return RowValue(Me, tablePatienten.AnredeColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.AnredeColumn) = value
            End Set
        End Property

        Public Property Nachname As String
            Get
                Return RowValue(Me, tablePatienten.NachnameColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.NachnameColumn) = value
            End Set
        End Property

        Public Property Vorname As String
            Get
                Return RowValue(Me, tablePatienten.VornameColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.VornameColumn) = value
            End Set
        End Property

        Public Property Strasse As String
            Get
                Return RowValue(Me, tablePatienten.StrasseColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.StrasseColumn) = value
            End Set
        End Property

        Public Property PLZ As String
            Get
                Return RowValue(Me, tablePatienten.PLZColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.PLZColumn) = value
            End Set
        End Property

        Public Property Ort As String
            Get
                Return RowValue(Me, tablePatienten.OrtColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.OrtColumn) = value
            End Set
        End Property

        Public Property Telefon As String
            Get
                Return RowValue(Me, tablePatienten.TelefonColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.TelefonColumn) = value
            End Set
        End Property

        Public Property Status As String
            Get
                Return RowValue(Me, tablePatienten.StatusColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.StatusColumn) = value
            End Set
        End Property

        Public Property Frei As Boolean
            Get
                Return RowValue(Me, tablePatienten.FreiColumn)
            End Get
            Set(value As Boolean)
                Me(tablePatienten.FreiColumn) = value
            End Set
        End Property

        Public Property Kasse As String
            Get
                Return RowValue(Me, tablePatienten.KasseColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.KasseColumn) = value
            End Set
        End Property

        Public Property Bemerkung As String
            Get
                Return RowValue(Me, tablePatienten.BemerkungColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.BemerkungColumn) = value
            End Set
        End Property

        Public Property Therapeut As Short
            Get
                Return RowValue(Me, tablePatienten.TherapeutColumn)
            End Get
            Set(value As Short)
                Me(tablePatienten.TherapeutColumn) = value
            End Set
        End Property

        Public Property Indikation As String
            Get
                Return RowValue(Me, tablePatienten.IndikationColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.IndikationColumn) = value
            End Set
        End Property

        Public Property DiagSchl As String
            Get
                Return RowValue(Me, tablePatienten.DiagSchlColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.DiagSchlColumn) = value
            End Set
        End Property

        Public Property Geschlecht As String
            Get
                Return RowValue(Me, tablePatienten.GeschlechtColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.GeschlechtColumn) = value
            End Set
        End Property

        Public Property Anschreiben As String
            Get
                Return RowValue(Me, tablePatienten.AnschreibenColumn)
            End Get
            Set(value As String)
                Me(tablePatienten.AnschreibenColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub PatientenRowChangeEventHandler(sender As Object, e As PatientenRowChangeEvent)

    Public Class PatientenRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As PatientenRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As PatientenRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class KrankenkassenDataTable

        Private Sub InitClass()
            columnAnrede = Columns.Add("Anrede", GetType(String))
            columnKurzbez = Columns.Add("Kurzbez", GetType(String))
            columnKassennr = Columns.Add("Kassennr", GetType(String))
            columnKassenname = Columns.Add("Kassenname", GetType(String))
            columnZuhd = Columns.Add("Zuhd", GetType(String))
            columnPfplz = Columns.Add("Pfplz", GetType(String))
            columnPfnr = Columns.Add("Pfnr", GetType(String))
            columnStrasse = Columns.Add("Strasse", GetType(String))
            columnPlz = Columns.Add("Plz", GetType(String))
            columnOrt = Columns.Add("Ort", GetType(String))
            columnTelefon = Columns.Add("Telefon", GetType(String))
            columnFax = Columns.Add("Fax", GetType(String))
            columnSaetze = Columns.Add("Saetze", GetType(Integer))
            columnFormular = Columns.Add("Formular", GetType(String))
            columnTextbaustein = Columns.Add("Textbaustein", GetType(String))
            columnSelbstSatz = Columns.Add("SelbstSatz", GetType(Single))
            columnDatenstelle = Columns.Add("Datenstelle", GetType(Integer))
            columnSelbstSatz_2 = Columns.Add("SelbstSatz_2", GetType(Single))
            columngueltig_ab = Columns.Add("gueltig_ab", GetType(Integer))
            columnIKKostentr = Columns.Add("IKKostentr", GetType(String))
            columnTarifbereich = Columns.Add("Tarifbereich", GetType(String))
            columnSondertarif = Columns.Add("Sondertarif", GetType(String))
            columnAbrgCode = Columns.Add("AbrgCode", GetType(String))
            columnBerOpt = Columns.Add("BerOpt", GetType(Integer))
            columnPapierstelle = Columns.Add("Papierstelle", GetType(Integer))
            Constraints.Add(New UniqueConstraint("Constraint1", {columnKurzbez}, True))
            ' A new insurer's key is a new GUID, as the table's NEWID() default gives one.
            AddHandler TableNewRow, Sub(sender, e) e.Row(columnKurzbez) = Guid.NewGuid().ToString()
        End Sub

        Friend Sub InitVars()
            columnAnrede = Columns("Anrede")
            columnKurzbez = Columns("Kurzbez")
            columnKassennr = Columns("Kassennr")
            columnKassenname = Columns("Kassenname")
            columnZuhd = Columns("Zuhd")
            columnPfplz = Columns("Pfplz")
            columnPfnr = Columns("Pfnr")
            columnStrasse = Columns("Strasse")
            columnPlz = Columns("Plz")
            columnOrt = Columns("Ort")
            columnTelefon = Columns("Telefon")
            columnFax = Columns("Fax")
            columnSaetze = Columns("Saetze")
            columnFormular = Columns("Formular")
            columnTextbaustein = Columns("Textbaustein")
            columnSelbstSatz = Columns("SelbstSatz")
            columnDatenstelle = Columns("Datenstelle")
            columnSelbstSatz_2 = Columns("SelbstSatz_2")
            columngueltig_ab = Columns("gueltig_ab")
            columnIKKostentr = Columns("IKKostentr")
            columnTarifbereich = Columns("Tarifbereich")
            columnSondertarif = Columns("Sondertarif")
            columnAbrgCode = Columns("AbrgCode")
            columnBerOpt = Columns("BerOpt")
            columnPapierstelle = Columns("Papierstelle")
        End Sub

        Public ReadOnly Property AnredeColumn As DataColumn
            Get
                Return columnAnrede
            End Get
        End Property

        Public ReadOnly Property KurzbezColumn As DataColumn
            Get
                Return columnKurzbez
            End Get
        End Property

        Public ReadOnly Property StrasseColumn As DataColumn
            Get
                Return columnStrasse
            End Get
        End Property

        Public ReadOnly Property OrtColumn As DataColumn
            Get
                Return columnOrt
            End Get
        End Property

        Public ReadOnly Property TelefonColumn As DataColumn
            Get
                Return columnTelefon
            End Get
        End Property

        Public ReadOnly Property FaxColumn As DataColumn
            Get
                Return columnFax
            End Get
        End Property

        Public ReadOnly Property IKKostentrColumn As DataColumn
            Get
                Return columnIKKostentr
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As KrankenkassenRow
            Get
                Return CType(Rows(index), KrankenkassenRow)
            End Get
        End Property

        Public Function FindByKurzbez(Kurzbez As String) As KrankenkassenRow
            Return CType(Rows.Find(New Object() {Kurzbez}), KrankenkassenRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New KrankenkassenRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(KrankenkassenRow)
        End Function
    End Class

    Partial Public Class KrankenkassenRow
        Inherits Global.System.Data.DataRow

        Private tableKrankenkassen As KrankenkassenDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableKrankenkassen = CType(Table, KrankenkassenDataTable)
        End Sub

        Public Property Anrede As String
            Get
                Return RowValue(Me, tableKrankenkassen.AnredeColumn)
            End Get
            Set(value As String)
                Me(tableKrankenkassen.AnredeColumn) = value
            End Set
        End Property

        Public Property Kurzbez As String
            Get
                Return RowValue(Me, tableKrankenkassen.KurzbezColumn)
            End Get
            Set(value As String)
                Me(tableKrankenkassen.KurzbezColumn) = value
            End Set
        End Property

        Public Property Strasse As String
            Get
                Return RowValue(Me, tableKrankenkassen.StrasseColumn)
            End Get
            Set(value As String)
                Me(tableKrankenkassen.StrasseColumn) = value
            End Set
        End Property

        Public Property Ort As String
            Get
                Return RowValue(Me, tableKrankenkassen.OrtColumn)
            End Get
            Set(value As String)
                Me(tableKrankenkassen.OrtColumn) = value
            End Set
        End Property

        Public Property Telefon As String
            Get
                Return RowValue(Me, tableKrankenkassen.TelefonColumn)
            End Get
            Set(value As String)
                Me(tableKrankenkassen.TelefonColumn) = value
            End Set
        End Property

        Public Property Fax As String
            Get
                Return RowValue(Me, tableKrankenkassen.FaxColumn)
            End Get
            Set(value As String)
                Me(tableKrankenkassen.FaxColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub Verguetungssaetze_NeuRowChangeEventHandler(sender As Object, e As Verguetungssaetze_NeuRowChangeEvent)

    Public Class Verguetungssaetze_NeuRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As Verguetungssaetze_NeuRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As Verguetungssaetze_NeuRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class VStatusRow
        Inherits Global.System.Data.DataRow

        Private tableVStatus As VStatusDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableVStatus = CType(Table, VStatusDataTable)
        End Sub

        Public Property Status As Integer
            Get
                Return RowValue(Me, tableVStatus.StatusColumn)
            End Get
            Set(value As Integer)
                Me(tableVStatus.StatusColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub VStatusRowChangeEventHandler(sender As Object, e As VStatusRowChangeEvent)

    Public Class VStatusRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As VStatusRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As VStatusRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class VFreiRow
        Inherits Global.System.Data.DataRow

        Private tableVFrei As VFreiDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableVFrei = CType(Table, VFreiDataTable)
        End Sub

        Public Property Frei As Boolean
            Get
                Return RowValue(Me, tableVFrei.FreiColumn)
            End Get
            Set(value As Boolean)
                Me(tableVFrei.FreiColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub VFreiRowChangeEventHandler(sender As Object, e As VFreiRowChangeEvent)

    Public Class VFreiRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As VFreiRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As VFreiRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class VRechtskreisRow
        Inherits Global.System.Data.DataRow

        Private tableVRechtskreis As VRechtskreisDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableVRechtskreis = CType(Table, VRechtskreisDataTable)
        End Sub
    End Class

    Public Delegate Sub VRechtskreisRowChangeEventHandler(sender As Object, e As VRechtskreisRowChangeEvent)

    Public Class VRechtskreisRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As VRechtskreisRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As VRechtskreisRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class
End Class

Namespace ERGO32_2014DataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class AerzteverzeichnisTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Aerzteverzeichnis", "Anrede,Titel,Nachname,Vorname,IKArzt,Strasse,PLZ,Ort,Telefon,Fax,Fachrichtung,satzzaehler:I,BetrNr,Zahnartzt:X,Land,Geschlecht,Anrede_Brief,Geburtsdatum:T,Telefon_gesch,Telefon_priv,Mobil_gesch,Mobil_priv,Fax_gesch,Fax_priv,Email_gesch,Email_priv,Web,Bemerkung", "satzzaehler", True)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class KrankenkassenTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Krankenkassen", "Anrede,Kurzbez,Kassennr,Kassenname,Zuhd,Pfplz,Pfnr,Strasse,Plz,Ort,Telefon,Fax,Saetze:I,Formular,Textbaustein,SelbstSatz:F,Datenstelle:I,SelbstSatz_2:F,gueltig_ab:I,IKKostentr,Tarifbereich,Sondertarif,AbrgCode,BerOpt:I,Papierstelle:I", "Kurzbez")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class PatientenTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Patienten", "Satz_Nr:I,Anrede,Nachname,Vorname,geboren:T,Strasse,PLZ,Ort,Telefon,Handy,Status,Frei:X,Kasse,Bemerkung,Mitgliedsnr,Therapeut:H,Rg_Empf:X,Anrede_2,Nachname_2,Vorname_2,Strasse_2,PLZ_2,Ort_2,Angehoer,Ost_West,IKKostentr,befreit_ab:T,befreit_lfd:T,Indikation,DiagSchl,Geschlecht,Anschreiben,Anschreiben_2,Telefon_2,Handy_2,EMail,EMail_2,Privatpatient:X,Reminder:I", "Satz_Nr", True)
        End Sub

        Public Function Insert(Anrede As String, Nachname As String, Vorname As String, geboren As Nullable(Of Date), Strasse As String, PLZ As String, Ort As String, Telefon As String, Handy As String, Status As String, Frei As Nullable(Of Boolean), Kasse As String, Bemerkung As String, Mitgliedsnr As String, Therapeut As Nullable(Of Short), Rg_Empf As Nullable(Of Boolean), Anrede_2 As String, Nachname_2 As String, Vorname_2 As String, Strasse_2 As String, PLZ_2 As String, Ort_2 As String, Angehoer As String, Ost_West As String, IKKostentr As String, befreit_ab As Nullable(Of Date), befreit_lfd As Nullable(Of Date), Indikation As String, DiagSchl As String, Geschlecht As String, Anschreiben As String, Anschreiben_2 As String, Telefon_2 As String, Handy_2 As String, EMail As String, EMail_2 As String, Privatpatient As Nullable(Of Boolean), Reminder As Nullable(Of Integer)) As Integer
            Return InsertValues(Anrede, Nachname, Vorname, geboren, Strasse, PLZ, Ort, Telefon, Handy, Status, Frei, Kasse, Bemerkung, Mitgliedsnr, Therapeut, Rg_Empf, Anrede_2, Nachname_2, Vorname_2, Strasse_2, PLZ_2, Ort_2, Angehoer, Ost_West, IKKostentr, befreit_ab, befreit_lfd, Indikation, DiagSchl, Geschlecht, Anschreiben, Anschreiben_2, Telefon_2, Handy_2, EMail, EMail_2, Privatpatient, Reminder)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class VFreiTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VFrei", "Frei:X,FreiText")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class VRechtskreisTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VRechtskreis", "rechtskreis:I,rechtskreisText")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class VStatusTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "VStatus", "Status:I,StatusText")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class Verguetungssaetze_NeuTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Verguetungssaetze_Neu", "Position,Leistung,Selbstbeteiligung,AOK:F,VDAK:F,Sonstige:F,Sonstige_1:F,Sonstige_2:F,Sonstige_3:F,Privat_1:F,Privat_2:F,AOK_Alt:F,VDAK_Alt:F,Sonstige_Alt:F,Sonstige_Alt_1:F,Sonstige_Alt_2:F,Sonstige_Alt_3:F,Privat_1_Alt:F,Privat_2_Alt:F,Kategorie:H,Dauer:H,Wertstellung:H,Zuordnung_HMK:H", "Position")
        End Sub

        ''' <summary>The fee data import (016 DataImport) inserts each row of the list file through this, its values in column order.</summary>
        Public Function Insert(ParamArray values As Object()) As Integer
            Return InsertValues(values)
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property AerzteverzeichnisTableAdapter As AerzteverzeichnisTableAdapter
        Public Property KrankenkassenTableAdapter As KrankenkassenTableAdapter
        Public Property PatientenTableAdapter As PatientenTableAdapter
        Public Property VFreiTableAdapter As VFreiTableAdapter
        Public Property VRechtskreisTableAdapter As VRechtskreisTableAdapter
        Public Property VStatusTableAdapter As VStatusTableAdapter
        Public Property Verguetungssaetze_NeuTableAdapter As Verguetungssaetze_NeuTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {AerzteverzeichnisTableAdapter, KrankenkassenTableAdapter, PatientenTableAdapter, VFreiTableAdapter, VRechtskreisTableAdapter, VStatusTableAdapter, Verguetungssaetze_NeuTableAdapter}
        End Function
    End Class
End Namespace
