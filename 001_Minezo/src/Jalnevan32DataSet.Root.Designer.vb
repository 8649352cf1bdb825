Imports System.ComponentModel

''' <summary>The parts of Jalnevan32DataSet that its pieces (the other Jalnevan32DataSet.*.Designer.vb files) lack: the DataSet itself, the rest of
''' the tables and rows, the row events, and the table adapters.</summary>
Partial Public Class Jalnevan32DataSet

    Public Sub New()
        DataSetName = "Jalnevan32DataSet"
        Tables.Add(New BenutzerDataTable())
        Tables.Add(New DatenannahmestellenDataTable())
        Tables.Add(New StartparameterDataTable())
        Tables.Add(New DruckerparameterDataTable())
        Tables.Add(New EDV_UserDataTable())
        Tables.Add(New NutzdatenDataTable())
        Tables.Add(New ProgrammeDataTable())
    End Sub

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Benutzer As BenutzerDataTable
        Get
            Return CType(Tables("Benutzer"), BenutzerDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Datenannahmestellen As DatenannahmestellenDataTable
        Get
            Return CType(Tables("Datenannahmestellen"), DatenannahmestellenDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Startparameter As StartparameterDataTable
        Get
            Return CType(Tables("Startparameter"), StartparameterDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Druckerparameter As DruckerparameterDataTable
        Get
            Return CType(Tables("Druckerparameter"), DruckerparameterDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property EDV_User As EDV_UserDataTable
        Get
            Return CType(Tables("EDV_User"), EDV_UserDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Nutzdaten As NutzdatenDataTable
        Get
            Return CType(Tables("Nutzdaten"), NutzdatenDataTable)
        End Get
    End Property

    <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property Programme As ProgrammeDataTable
        Get
            Return CType(Tables("Programme"), ProgrammeDataTable)
        End Get
    End Property

    Partial Public Class BenutzerDataTable

        Public Sub New()
            TableName = "Benutzer"
            BeginInit()
            InitClass()
            EndInit()
        End Sub

        Public ReadOnly Property lfdnrColumn As DataColumn
            Get
                Return columnlfdnr
            End Get
        End Property

        Public ReadOnly Property BerTypColumn As DataColumn
            Get
                Return columnBerTyp
            End Get
        End Property

        Public ReadOnly Property BerName1Column As DataColumn
            Get
                Return columnBerName1
            End Get
        End Property

        Public ReadOnly Property BerName2Column As DataColumn
            Get
                Return columnBerName2
            End Get
        End Property

        Public ReadOnly Property BerIKColumn As DataColumn
            Get
                Return columnBerIK
            End Get
        End Property

        Public ReadOnly Property VornameColumn As DataColumn
            Get
                Return columnVorname
            End Get
        End Property

        Public ReadOnly Property GeborenColumn As DataColumn
            Get
                Return columnGeboren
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

        Public ReadOnly Property SchluesselColumn As DataColumn
            Get
                Return columnSchluessel
            End Get
        End Property

        Public ReadOnly Property BemerkungColumn As DataColumn
            Get
                Return columnBemerkung
            End Get
        End Property

        Public ReadOnly Property PasswortColumn As DataColumn
            Get
                Return columnPasswort
            End Get
        End Property

        Public ReadOnly Property AnzeigeColumn As DataColumn
            Get
                Return columnAnzeige
            End Get
        End Property

        Public ReadOnly Property BerechtigungenColumn As DataColumn
            Get
                Return columnBerechtigungen
            End Get
        End Property

        Public ReadOnly Property ZusatzoptionColumn As DataColumn
            Get
                Return columnZusatzoption
            End Get
        End Property

        Public ReadOnly Property BenStatusColumn As DataColumn
            Get
                Return columnBenStatus
            End Get
        End Property

        Public ReadOnly Property AktivColumn As DataColumn
            Get
                Return columnAktiv
            End Get
        End Property
    End Class

    Public Delegate Sub BenutzerRowChangeEventHandler(sender As Object, e As BenutzerRowChangeEvent)

    Public Class BenutzerRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As BenutzerRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As BenutzerRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class DatenannahmestellenDataTable
        Private columnlfdnr As DataColumn
        Private columnAnrede As DataColumn
        Private columnName_1 As DataColumn
        Private columnName_2 As DataColumn
        Private columnName_3 As DataColumn
        Private columnIKDatenstelle As DataColumn
        Private columnPLZ_Postfach As DataColumn
        Private columnPostfachnr As DataColumn
        Private columnStrasse As DataColumn
        Private columnPLZ_Ort As DataColumn
        Private columnOrt As DataColumn
        Private columnTelefon As DataColumn
        Private columnFax As DataColumn
        Private columnInstitutionsart As DataColumn
        Private columnEmail As DataColumn
        Private columnAnsprechpartner As DataColumn

        Public Sub New()
            TableName = "Datenannahmestellen"
            BeginInit()
            InitClass()
            EndInit()
        End Sub

        Private Sub InitClass()
            columnlfdnr = Columns.Add("lfdnr", GetType(Integer))
            columnAnrede = Columns.Add("Anrede", GetType(String))
            columnName_1 = Columns.Add("Name_1", GetType(String))
            columnName_2 = Columns.Add("Name_2", GetType(String))
            columnName_3 = Columns.Add("Name_3", GetType(String))
            columnIKDatenstelle = Columns.Add("IKDatenstelle", GetType(String))
            columnPLZ_Postfach = Columns.Add("PLZ_Postfach", GetType(String))
            columnPostfachnr = Columns.Add("Postfachnr", GetType(String))
            columnStrasse = Columns.Add("Strasse", GetType(String))
            columnPLZ_Ort = Columns.Add("PLZ_Ort", GetType(String))
            columnOrt = Columns.Add("Ort", GetType(String))
            columnTelefon = Columns.Add("Telefon", GetType(String))
            columnFax = Columns.Add("Fax", GetType(String))
            columnInstitutionsart = Columns.Add("Institutionsart", GetType(String))
            columnEmail = Columns.Add("Email", GetType(String))
            columnAnsprechpartner = Columns.Add("Ansprechpartner", GetType(String))
            Constraints.Add(New UniqueConstraint("Constraint1", {columnlfdnr}, True))
            columnlfdnr.AutoIncrement = True
            columnlfdnr.AutoIncrementSeed = -1
            columnlfdnr.AutoIncrementStep = -1
        End Sub

        Friend Sub InitVars()
            columnlfdnr = Columns("lfdnr")
            columnAnrede = Columns("Anrede")
            columnName_1 = Columns("Name_1")
            columnName_2 = Columns("Name_2")
            columnName_3 = Columns("Name_3")
            columnIKDatenstelle = Columns("IKDatenstelle")
            columnPLZ_Postfach = Columns("PLZ_Postfach")
            columnPostfachnr = Columns("Postfachnr")
            columnStrasse = Columns("Strasse")
            columnPLZ_Ort = Columns("PLZ_Ort")
            columnOrt = Columns("Ort")
            columnTelefon = Columns("Telefon")
            columnFax = Columns("Fax")
            columnInstitutionsart = Columns("Institutionsart")
            columnEmail = Columns("Email")
            columnAnsprechpartner = Columns("Ansprechpartner")
        End Sub

        Public ReadOnly Property lfdnrColumn As DataColumn
            Get
                Return columnlfdnr
            End Get
        End Property

        Public ReadOnly Property AnredeColumn As DataColumn
            Get
                Return columnAnrede
            End Get
        End Property

        Public ReadOnly Property PLZ_PostfachColumn As DataColumn
            Get
                Return columnPLZ_Postfach
            End Get
        End Property

        Public ReadOnly Property PostfachnrColumn As DataColumn
            Get
                Return columnPostfachnr
            End Get
        End Property

        Public ReadOnly Property StrasseColumn As DataColumn
            Get
                Return columnStrasse
            End Get
        End Property

        Public ReadOnly Property PLZ_OrtColumn As DataColumn
            Get
                Return columnPLZ_Ort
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

        Public ReadOnly Property InstitutionsartColumn As DataColumn
            Get
                Return columnInstitutionsart
            End Get
        End Property

        Public ReadOnly Property EmailColumn As DataColumn
            Get
                Return columnEmail
            End Get
        End Property

        Public ReadOnly Property AnsprechpartnerColumn As DataColumn
            Get
                Return columnAnsprechpartner
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As DatenannahmestellenRow
            Get
                Return CType(Rows(index), DatenannahmestellenRow)
            End Get
        End Property

        Public Function FindBylfdnr(lfdnr As Integer) As DatenannahmestellenRow
            Return CType(Rows.Find(New Object() {lfdnr}), DatenannahmestellenRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New DatenannahmestellenRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(DatenannahmestellenRow)
        End Function
    End Class

    Partial Public Class DatenannahmestellenRow

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableDatenannahmestellen = CType(Table, DatenannahmestellenDataTable)
        End Sub

        Public Property lfdnr As Integer
            Get
                Return RowValue(Me, tableDatenannahmestellen.lfdnrColumn)
            End Get
            Set(value As Integer)
                Me(tableDatenannahmestellen.lfdnrColumn) = value
            End Set
        End Property

        Public Property Anrede As String
            Get
                Return RowValue(Me, tableDatenannahmestellen.AnredeColumn)
            End Get
            Set(value As String)
                Me(tableDatenannahmestellen.AnredeColumn) = value
            End Set
        End Property

        Public Property Strasse As String
            Get
                Return RowValue(Me, tableDatenannahmestellen.StrasseColumn)
            End Get
            Set(value As String)
                Me(tableDatenannahmestellen.StrasseColumn) = value
            End Set
        End Property

        Public Property Ort As String
            Get
                Return RowValue(Me, tableDatenannahmestellen.OrtColumn)
            End Get
            Set(value As String)
                Me(tableDatenannahmestellen.OrtColumn) = value
            End Set
        End Property

        Public Property Telefon As String
            Get
                Return RowValue(Me, tableDatenannahmestellen.TelefonColumn)
            End Get
            Set(value As String)
                Me(tableDatenannahmestellen.TelefonColumn) = value
            End Set
        End Property

        Public Property Fax As String
            Get
                Return RowValue(Me, tableDatenannahmestellen.FaxColumn)
            End Get
            Set(value As String)
                Me(tableDatenannahmestellen.FaxColumn) = value
            End Set
        End Property

        Public Property Email As String
            Get
                Return RowValue(Me, tableDatenannahmestellen.EmailColumn)
            End Get
            Set(value As String)
                Me(tableDatenannahmestellen.EmailColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub StartparameterRowChangeEventHandler(sender As Object, e As StartparameterRowChangeEvent)

    Public Class StartparameterRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As StartparameterRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As StartparameterRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class DruckerparameterDataTable

        Friend Sub InitVars()
            columnlistenname = Columns("listenname")
            columngridoben = Columns("gridoben")
            columnanfgoben = Columns("anfgoben")
            columnhorzlg = Columns("horzlg")
            columnrandlks = Columns("randlks")
            columnlinpos_0 = Columns("linpos_0")
            columnlinpos_1 = Columns("linpos_1")
            columnlinpos_2 = Columns("linpos_2")
            columnlinpos_3 = Columns("linpos_3")
            columnlinpos_4 = Columns("linpos_4")
            columnlinpos_5 = Columns("linpos_5")
            columnlinpos_6 = Columns("linpos_6")
            columnlinpos_7 = Columns("linpos_7")
            columnlinpos_8 = Columns("linpos_8")
            columnlinpos_9 = Columns("linpos_9")
            columnlinpos_10 = Columns("linpos_10")
            columnlinpos_11 = Columns("linpos_11")
            columnlinpos_12 = Columns("linpos_12")
            columnrandtab = Columns("randtab")
            columntabpos_1 = Columns("tabpos_1")
            columntabpos_2 = Columns("tabpos_2")
            columntabpos_3 = Columns("tabpos_3")
            columntabpos_4 = Columns("tabpos_4")
            columntabpos_5 = Columns("tabpos_5")
            columntabpos_6 = Columns("tabpos_6")
            columntabpos_7 = Columns("tabpos_7")
            columntabpos_8 = Columns("tabpos_8")
            columntabpos_9 = Columns("tabpos_9")
            columntabpos_10 = Columns("tabpos_10")
            columntabpos_11 = Columns("tabpos_11")
            columntabpos_12 = Columns("tabpos_12")
            columntabpos_13 = Columns("tabpos_13")
            columntabpos_14 = Columns("tabpos_14")
            columntabpos_15 = Columns("tabpos_15")
            columntabpos_16 = Columns("tabpos_16")
            columntabpos_17 = Columns("tabpos_17")
            columntabpos_18 = Columns("tabpos_18")
            columntabpos_19 = Columns("tabpos_19")
            columnhorzlg_1 = Columns("horzlg_1")
            columnPapierformat = Columns("Papierformat")
        End Sub

        Public ReadOnly Property horzlgColumn As DataColumn
            Get
                Return columnhorzlg
            End Get
        End Property

        Public ReadOnly Property randlksColumn As DataColumn
            Get
                Return columnrandlks
            End Get
        End Property

        Public ReadOnly Property linpos_0Column As DataColumn
            Get
                Return columnlinpos_0
            End Get
        End Property

        Public ReadOnly Property linpos_1Column As DataColumn
            Get
                Return columnlinpos_1
            End Get
        End Property

        Public ReadOnly Property linpos_2Column As DataColumn
            Get
                Return columnlinpos_2
            End Get
        End Property

        Public ReadOnly Property linpos_3Column As DataColumn
            Get
                Return columnlinpos_3
            End Get
        End Property

        Public ReadOnly Property linpos_4Column As DataColumn
            Get
                Return columnlinpos_4
            End Get
        End Property

        Public ReadOnly Property linpos_5Column As DataColumn
            Get
                Return columnlinpos_5
            End Get
        End Property

        Public ReadOnly Property linpos_6Column As DataColumn
            Get
                Return columnlinpos_6
            End Get
        End Property

        Public ReadOnly Property linpos_7Column As DataColumn
            Get
                Return columnlinpos_7
            End Get
        End Property

        Public ReadOnly Property linpos_8Column As DataColumn
            Get
                Return columnlinpos_8
            End Get
        End Property

        Public ReadOnly Property linpos_9Column As DataColumn
            Get
                Return columnlinpos_9
            End Get
        End Property

        Public ReadOnly Property linpos_10Column As DataColumn
            Get
                Return columnlinpos_10
            End Get
        End Property

        Public ReadOnly Property linpos_11Column As DataColumn
            Get
                Return columnlinpos_11
            End Get
        End Property

        Public ReadOnly Property linpos_12Column As DataColumn
            Get
                Return columnlinpos_12
            End Get
        End Property

        Public ReadOnly Property randtabColumn As DataColumn
            Get
                Return columnrandtab
            End Get
        End Property

        Public ReadOnly Property tabpos_1Column As DataColumn
            Get
                Return columntabpos_1
            End Get
        End Property

        Public ReadOnly Property tabpos_2Column As DataColumn
            Get
                Return columntabpos_2
            End Get
        End Property

        Public ReadOnly Property tabpos_3Column As DataColumn
            Get
                Return columntabpos_3
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As DruckerparameterRow
            Get
                Return CType(Rows(index), DruckerparameterRow)
            End Get
        End Property

        Public Event DruckerparameterRowChanging As DruckerparameterRowChangeEventHandler

        Public Event DruckerparameterRowChanged As DruckerparameterRowChangeEventHandler

        Public Event DruckerparameterRowDeleting As DruckerparameterRowChangeEventHandler

        Public Event DruckerparameterRowDeleted As DruckerparameterRowChangeEventHandler
    End Class

    Public Delegate Sub DruckerparameterRowChangeEventHandler(sender As Object, e As DruckerparameterRowChangeEvent)

    Public Class DruckerparameterRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As DruckerparameterRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As DruckerparameterRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class EDV_UserRow
        Inherits Global.System.Data.DataRow

        Private tableEDV_User As EDV_UserDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableEDV_User = CType(Table, EDV_UserDataTable)
        End Sub

        Public Property Password As String
            Get
                Return RowValue(Me, tableEDV_User.PasswordColumn)
            End Get
            Set(value As String)
                Me(tableEDV_User.PasswordColumn) = value
            End Set
        End Property

        Public Property Port As Short
            Get
                Return RowValue(Me, tableEDV_User.PortColumn)
            End Get
            Set(value As Short)
                Me(tableEDV_User.PortColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub EDV_UserRowChangeEventHandler(sender As Object, e As EDV_UserRowChangeEvent)

    Public Class EDV_UserRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As EDV_UserRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As EDV_UserRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class NutzdatenDataTable

        Private Sub InitClass()
            columnEDIFACT_Kennung = Columns.Add("EDIFACT_Kennung", GetType(String))
            columnEDIFACT_Version = Columns.Add("EDIFACT_Version", GetType(String))
            columnAbrechnungsart = Columns.Add("Abrechnungsart", GetType(String))
            columnAbrg_Kennzeichen = Columns.Add("Abrg_Kennzeichen", GetType(String))
            columnLeistungserbringer = Columns.Add("Leistungserbringer", GetType(String))
            columnAbrechner = Columns.Add("Abrechner", GetType(String))
            columnVersnr_SLGA = Columns.Add("Versnr_SLGA", GetType(String))
            columnVersnr_SLLA = Columns.Add("Versnr_SLLA", GetType(String))
            columnSegm_0054 = Columns.Add("Segm_0054", GetType(String))
            columnVerarbschluessel = Columns.Add("Verarbschluessel", GetType(String))
            columnOrganisation = Columns.Add("Organisation", GetType(String))
            columnTestindikator = Columns.Add("Testindikator", GetType(String))
            columnAbrechnungsmonat = Columns.Add("Abrechnungsmonat", GetType(String))
        End Sub

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New NutzdatenRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(NutzdatenRow)
        End Function

        Protected Overrides Sub OnRowChanging(e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NutzdatenRowChanging(Me, New NutzdatenRowChangeEvent(CType(e.Row, NutzdatenRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanged(e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NutzdatenRowChanged(Me, New NutzdatenRowChangeEvent(CType(e.Row, NutzdatenRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NutzdatenRowDeleting(Me, New NutzdatenRowChangeEvent(CType(e.Row, NutzdatenRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NutzdatenRowDeleted(Me, New NutzdatenRowChangeEvent(CType(e.Row, NutzdatenRow), e.Action))
        End Sub
    End Class

    Partial Public Class NutzdatenRow
        Inherits Global.System.Data.DataRow

        Private tableNutzdaten As NutzdatenDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableNutzdaten = CType(Table, NutzdatenDataTable)
        End Sub

        Public Property Leistungserbringer As String
            Get
                Return RowValue(Me, tableNutzdaten.LeistungserbringerColumn)
            End Get
            Set(value As String)
                Me(tableNutzdaten.LeistungserbringerColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub NutzdatenRowChangeEventHandler(sender As Object, e As NutzdatenRowChangeEvent)

    Public Class NutzdatenRowChangeEvent
        Inherits EventArgs

        Public ReadOnly Property Row As NutzdatenRow
        Public ReadOnly Property Action As DataRowAction

        Public Sub New(row As NutzdatenRow, action As DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Partial Public Class ProgrammeDataTable
        Private columnIDX As DataColumn
        Private columnName As DataColumn
        Private columnPfad As DataColumn

        Public Sub New()
            TableName = "Programme"
            BeginInit()
            InitClass()
            EndInit()
        End Sub

        Private Sub InitClass()
            columnIDX = Columns.Add("IDX", GetType(Integer))
            columnName = Columns.Add("Name", GetType(String))
            columnPfad = Columns.Add("Pfad", GetType(String))
        End Sub

        Friend Sub InitVars()
            columnIDX = Columns("IDX")
            columnName = Columns("Name")
            columnPfad = Columns("Pfad")
        End Sub

        Public ReadOnly Property IDXColumn As DataColumn
            Get
                Return columnIDX
            End Get
        End Property

        Public ReadOnly Property NameColumn As DataColumn
            Get
                Return columnName
            End Get
        End Property

        Public ReadOnly Property PfadColumn As DataColumn
            Get
                Return columnPfad
            End Get
        End Property

        <Browsable(False)>
        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As ProgrammeRow
            Get
                Return CType(Rows(index), ProgrammeRow)
            End Get
        End Property

        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New ProgrammeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(ProgrammeRow)
        End Function
    End Class

    Partial Public Class ProgrammeRow
        Inherits Global.System.Data.DataRow

        Private tableProgramme As ProgrammeDataTable

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            tableProgramme = CType(Table, ProgrammeDataTable)
        End Sub

        Public Property IDX As Integer
            Get
                Return RowValue(Me, tableProgramme.IDXColumn)
            End Get
            Set(value As Integer)
                Me(tableProgramme.IDXColumn) = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return RowValue(Me, tableProgramme.NameColumn)
            End Get
            Set(value As String)
                Me(tableProgramme.NameColumn) = value
            End Set
        End Property

        Public Property Pfad As String
            Get
                Return RowValue(Me, tableProgramme.PfadColumn)
            End Get
            Set(value As String)
                Me(tableProgramme.PfadColumn) = value
            End Set
        End Property
    End Class
End Class

Namespace Jalnevan32DataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class BenutzerTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Benutzer", "lfdnr:H,BerTyp,BerName1,BerName2,BerIK,Vorname,Geboren:T,Strasse,PLZ,Ort,Telefon,Schluessel,Bemerkung,Passwort,Anzeige:H,Berechtigungen,Zusatzoption:H,BenStatus:H,Aktiv:T,Pause:X,Befreiung,Servicedate,PwdMd5,Firmenname1,Firmenname2,skonto,Tagesupdate:X,UpdateUhrzeit:I,Kalenderfarbe", "lfdnr", True)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class DatenannahmestellenTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Datenannahmestellen", "lfdnr:I,Anrede,Name_1,Name_2,Name_3,IKDatenstelle,PLZ_Postfach,Postfachnr,Strasse,PLZ_Ort,Ort,Telefon,Fax,Institutionsart,Email,Ansprechpartner", "lfdnr", True)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class EDV_UserTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "EDV_User", "IKUser,EmailAbsender,SMTPServer,ESMTP:X,KontoName,Password,Anzeige:X,ListIndex:H,ListAuswahl:H,SignatureAlgorithm,Ablauf:T,Port:H,TLS:H")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class NutzdatenTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Nutzdaten", "EDIFACT_Kennung,EDIFACT_Version,Abrechnungsart,Abrg_Kennzeichen,Leistungserbringer,Abrechner,Versnr_SLGA,Versnr_SLLA,Segm_0054,Verarbschluessel,Organisation,Testindikator,Abrechnungsmonat")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class ProgrammeTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Programme", "IDX:I,Name,Pfad", "IDX", True)
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class StartparameterTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New(My.Settings.MinezoConnectionString, "Startparameter", "IDX:I,Parameter_Name,Parameter_Value,Parameter_Type", "IDX")
        End Sub
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class TableAdapterManager
        Inherits TableAdapterManagerBase

        Public Property DruckerparameterTableAdapter As DruckerparameterTableAdapter
        Public Property BenutzerTableAdapter As BenutzerTableAdapter
        Public Property DatenannahmestellenTableAdapter As DatenannahmestellenTableAdapter
        Public Property EDV_UserTableAdapter As EDV_UserTableAdapter
        Public Property NutzdatenTableAdapter As NutzdatenTableAdapter
        Public Property ProgrammeTableAdapter As ProgrammeTableAdapter
        Public Property StartparameterTableAdapter As StartparameterTableAdapter

        Protected Overrides Function Adapters() As TableAdapterBase()
            Return {BenutzerTableAdapter, DatenannahmestellenTableAdapter, EDV_UserTableAdapter, NutzdatenTableAdapter, ProgrammeTableAdapter, StartparameterTableAdapter}
        End Function
    End Class
End Namespace
