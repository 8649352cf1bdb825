Option Strict Off
Option Explicit On

Partial Public Class ERGO32_2014DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AerzteverzeichnisDataTable
        Inherits Global.System.Data.TypedTableBase(Of AerzteverzeichnisRow)
        
        Private columnAnrede As Global.System.Data.DataColumn
        
        Private columnTitel As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnIKArzt As Global.System.Data.DataColumn
        
        Private columnStraße As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnFachrichtung As Global.System.Data.DataColumn
        
        Private columnsatzzähler As Global.System.Data.DataColumn
        
        Private columnBetrNr As Global.System.Data.DataColumn
        
        Private columnZahnartzt As Global.System.Data.DataColumn
        
        Private columnLand As Global.System.Data.DataColumn
        
        Private columnGeschlecht As Global.System.Data.DataColumn
        
        Private columnAnrede_Brief As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnTelefon_gesch As Global.System.Data.DataColumn
        
        Private columnTelefon_priv As Global.System.Data.DataColumn
        
        Private columnMobil_gesch As Global.System.Data.DataColumn
        
        Private columnMobil_priv As Global.System.Data.DataColumn
        
        Private columnFax_gesch As Global.System.Data.DataColumn
        
        Private columnFax_priv As Global.System.Data.DataColumn
        
        Private columnEmail_gesch As Global.System.Data.DataColumn
        
        Private columnEmail_priv As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeburtsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telefon_geschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon_gesch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Telefon_privColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon_priv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mobil_geschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobil_gesch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Mobil_privColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobil_priv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fax_geschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_gesch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Fax_privColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_priv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Email_geschColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_gesch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Email_privColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_priv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AerzteverzeichnisRow
            Get
                Return CType(Me.Rows(index),AerzteverzeichnisRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AerzteverzeichnisRowChanging As AerzteverzeichnisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AerzteverzeichnisRowChanged As AerzteverzeichnisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AerzteverzeichnisRowDeleting As AerzteverzeichnisRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AerzteverzeichnisRowDeleted As AerzteverzeichnisRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAerzteverzeichnisRow(ByVal row As AerzteverzeichnisRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAerzteverzeichnisRow( _
                    ByVal Anrede As String,  _
                    ByVal Titel As String,  _
                    ByVal Nachname As String,  _
                    ByVal Vorname As String,  _
                    ByVal IKArzt As String,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal Telefon As String,  _
                    ByVal Fax As String,  _
                    ByVal Fachrichtung As String,  _
                    ByVal BetrNr As String,  _
                    ByVal Zahnartzt As Boolean,  _
                    ByVal Land As String,  _
                    ByVal Geschlecht As String,  _
                    ByVal Anrede_Brief As String,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Telefon_gesch As String,  _
                    ByVal Telefon_priv As String,  _
                    ByVal Mobil_gesch As String,  _
                    ByVal Mobil_priv As String,  _
                    ByVal Fax_gesch As String,  _
                    ByVal Fax_priv As String,  _
                    ByVal Email_gesch As String,  _
                    ByVal Email_priv As String,  _
                    ByVal Web As String,  _
                    ByVal Bemerkung As String)  _
                    As AerzteverzeichnisRow
            Dim rowAerzteverzeichnisRow As AerzteverzeichnisRow = CType(Me.NewRow,AerzteverzeichnisRow)
            Dim columnValuesArray() As Object = New Object() {Anrede, Titel, Nachname, Vorname, IKArzt, Strasse, PLZ, Ort, Telefon, Fax, Fachrichtung, Nothing, BetrNr, Zahnartzt, Land, Geschlecht, Anrede_Brief, Geburtsdatum, Telefon_gesch, Telefon_priv, Mobil_gesch, Mobil_priv, Fax_gesch, Fax_priv, Email_gesch, Email_priv, Web, Bemerkung}
            rowAerzteverzeichnisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAerzteverzeichnisRow)
            Return rowAerzteverzeichnisRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBysatzzaehler(ByVal satzzaehler As Integer) As AerzteverzeichnisRow
            Return CType(Me.Rows.Find(New Object() {satzzaehler}),AerzteverzeichnisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AerzteverzeichnisDataTable = CType(MyBase.Clone,AerzteverzeichnisDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AerzteverzeichnisDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnTitel = MyBase.Columns("Titel")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnIKArzt = MyBase.Columns("IKArzt")
            Me.columnStraße = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnFachrichtung = MyBase.Columns("Fachrichtung")
            Me.columnsatzzähler = MyBase.Columns("satzzaehler")
            Me.columnBetrNr = MyBase.Columns("BetrNr")
            Me.columnZahnartzt = MyBase.Columns("Zahnartzt")
            Me.columnLand = MyBase.Columns("Land")
            Me.columnGeschlecht = MyBase.Columns("Geschlecht")
            Me.columnAnrede_Brief = MyBase.Columns("Anrede_Brief")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnTelefon_gesch = MyBase.Columns("Telefon_gesch")
            Me.columnTelefon_priv = MyBase.Columns("Telefon_priv")
            Me.columnMobil_gesch = MyBase.Columns("Mobil_gesch")
            Me.columnMobil_priv = MyBase.Columns("Mobil_priv")
            Me.columnFax_gesch = MyBase.Columns("Fax_gesch")
            Me.columnFax_priv = MyBase.Columns("Fax_priv")
            Me.columnEmail_gesch = MyBase.Columns("Email_gesch")
            Me.columnEmail_priv = MyBase.Columns("Email_priv")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnTitel = New Global.System.Data.DataColumn("Titel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitel)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnIKArzt = New Global.System.Data.DataColumn("IKArzt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIKArzt)
            Me.columnStraße = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnStraße.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "StraßeColumn")
            Me.columnStraße.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnStraße")
            Me.columnStraße.ExtendedProperties.Add("Generator_UserColumnName", "Strasse")
            MyBase.Columns.Add(Me.columnStraße)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnFachrichtung = New Global.System.Data.DataColumn("Fachrichtung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFachrichtung)
            Me.columnsatzzähler = New Global.System.Data.DataColumn("satzzaehler", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnsatzzähler.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "satzzählerColumn")
            Me.columnsatzzähler.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnsatzzähler")
            Me.columnsatzzähler.ExtendedProperties.Add("Generator_UserColumnName", "satzzaehler")
            MyBase.Columns.Add(Me.columnsatzzähler)
            Me.columnBetrNr = New Global.System.Data.DataColumn("BetrNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetrNr)
            Me.columnZahnartzt = New Global.System.Data.DataColumn("Zahnartzt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZahnartzt)
            Me.columnLand = New Global.System.Data.DataColumn("Land", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLand)
            Me.columnGeschlecht = New Global.System.Data.DataColumn("Geschlecht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeschlecht)
            Me.columnAnrede_Brief = New Global.System.Data.DataColumn("Anrede_Brief", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede_Brief)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnTelefon_gesch = New Global.System.Data.DataColumn("Telefon_gesch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon_gesch)
            Me.columnTelefon_priv = New Global.System.Data.DataColumn("Telefon_priv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon_priv)
            Me.columnMobil_gesch = New Global.System.Data.DataColumn("Mobil_gesch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil_gesch)
            Me.columnMobil_priv = New Global.System.Data.DataColumn("Mobil_priv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil_priv)
            Me.columnFax_gesch = New Global.System.Data.DataColumn("Fax_gesch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_gesch)
            Me.columnFax_priv = New Global.System.Data.DataColumn("Fax_priv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_priv)
            Me.columnEmail_gesch = New Global.System.Data.DataColumn("Email_gesch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_gesch)
            Me.columnEmail_priv = New Global.System.Data.DataColumn("Email_priv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_priv)
            Me.columnWeb = New Global.System.Data.DataColumn("Web", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeb)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnsatzzähler}, true))
            Me.columnAnrede.MaxLength = 30
            Me.columnTitel.MaxLength = 30
            Me.columnNachname.MaxLength = 50
            Me.columnVorname.MaxLength = 50
            Me.columnIKArzt.MaxLength = 9
            Me.columnStraße.MaxLength = 50
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.MaxLength = 50
            Me.columnTelefon.MaxLength = 50
            Me.columnFax.MaxLength = 50
            Me.columnFachrichtung.MaxLength = 50
            Me.columnsatzzähler.AutoIncrement = true
            Me.columnsatzzähler.AutoIncrementSeed = -1
            Me.columnsatzzähler.AutoIncrementStep = -1
            Me.columnsatzzähler.AllowDBNull = false
            Me.columnsatzzähler.ReadOnly = true
            Me.columnsatzzähler.Unique = true
            Me.columnBetrNr.MaxLength = 9
            Me.columnZahnartzt.DefaultValue = false
            Me.columnLand.MaxLength = 5
            Me.columnGeschlecht.MaxLength = 10
            Me.columnAnrede_Brief.MaxLength = 50
            Me.columnTelefon_gesch.MaxLength = 50
            Me.columnTelefon_priv.MaxLength = 50
            Me.columnMobil_gesch.MaxLength = 50
            Me.columnMobil_priv.MaxLength = 50
            Me.columnFax_gesch.MaxLength = 50
            Me.columnFax_priv.MaxLength = 50
            Me.columnEmail_gesch.MaxLength = 100
            Me.columnEmail_priv.MaxLength = 100
            Me.columnWeb.MaxLength = 100
            Me.columnBemerkung.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAerzteverzeichnisRow() As AerzteverzeichnisRow
            Return CType(Me.NewRow,AerzteverzeichnisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AerzteverzeichnisRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AerzteverzeichnisRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AerzteverzeichnisRowChangedEvent) Is Nothing) Then
                RaiseEvent AerzteverzeichnisRowChanged(Me, New AerzteverzeichnisRowChangeEvent(CType(e.Row,AerzteverzeichnisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AerzteverzeichnisRowChangingEvent) Is Nothing) Then
                RaiseEvent AerzteverzeichnisRowChanging(Me, New AerzteverzeichnisRowChangeEvent(CType(e.Row,AerzteverzeichnisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AerzteverzeichnisRowDeletedEvent) Is Nothing) Then
                RaiseEvent AerzteverzeichnisRowDeleted(Me, New AerzteverzeichnisRowChangeEvent(CType(e.Row,AerzteverzeichnisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AerzteverzeichnisRowDeletingEvent) Is Nothing) Then
                RaiseEvent AerzteverzeichnisRowDeleting(Me, New AerzteverzeichnisRowChangeEvent(CType(e.Row,AerzteverzeichnisRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAerzteverzeichnisRow(ByVal row As AerzteverzeichnisRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
