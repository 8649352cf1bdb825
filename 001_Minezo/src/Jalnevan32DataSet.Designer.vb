Option Strict Off
Option Explicit On

Partial Public Class Jalnevan32DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BenutzerDataTable
        Inherits Global.System.Data.TypedTableBase(Of BenutzerRow)
        
        Private columnlfdnr As Global.System.Data.DataColumn
        
        Private columnBerTyp As Global.System.Data.DataColumn
        
        Private columnBerName1 As Global.System.Data.DataColumn
        
        Private columnBerName2 As Global.System.Data.DataColumn
        
        Private columnBerIK As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnGeboren As Global.System.Data.DataColumn
        
        Private columnStraße As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnSchluessel As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnPasswort As Global.System.Data.DataColumn
        
        Private columnAnzeige As Global.System.Data.DataColumn
        
        Private columnBerechtigungen As Global.System.Data.DataColumn
        
        Private columnZusatzoption As Global.System.Data.DataColumn
        
        Private columnBenStatus As Global.System.Data.DataColumn
        
        Private columnAktiv As Global.System.Data.DataColumn
        
        Private columnPause As Global.System.Data.DataColumn
        
        Private columnBefreiung As Global.System.Data.DataColumn
        
        Private columnServicedate As Global.System.Data.DataColumn
        
        Private columnPwdMd5 As Global.System.Data.DataColumn
        
        Private columnFirmenname1 As Global.System.Data.DataColumn
        
        Private columnFirmenname2 As Global.System.Data.DataColumn
        
        Private columnskonto As Global.System.Data.DataColumn
        
        Private columnTagesupdate As Global.System.Data.DataColumn
        
        Private columnUpdateUhrzeit As Global.System.Data.DataColumn
        
        Private columnKalenderfarbe As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PauseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPause
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BefreiungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBefreiung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServicedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PwdMd5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPwdMd5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Firmenname1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmenname1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Firmenname2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmenname2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property skontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnskonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TagesupdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagesupdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UpdateUhrzeitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpdateUhrzeit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KalenderfarbeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKalenderfarbe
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BenutzerRow
            Get
                Return CType(Me.Rows(index),BenutzerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenutzerRowChanging As BenutzerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenutzerRowChanged As BenutzerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenutzerRowDeleting As BenutzerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event BenutzerRowDeleted As BenutzerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddBenutzerRow(ByVal row As BenutzerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddBenutzerRow(ByVal BerTyp As String, ByVal BerName1 As String, ByVal BerName2 As String, ByVal BerIK As String, ByVal Vorname As String, ByVal Geboren As Date, ByVal Strasse As String, ByVal PLZ As String, ByVal Ort As String, ByVal Telefon As String, ByVal Schluessel As String, ByVal Bemerkung As String, ByVal Passwort As String, ByVal Anzeige As Short, ByVal Berechtigungen As String, ByVal Zusatzoption As Short, ByVal BenStatus As Short, ByVal Aktiv As Date, ByVal Pause As Boolean, ByVal Befreiung As String, ByVal Servicedate As String, ByVal PwdMd5 As String, ByVal Firmenname1 As String, ByVal Firmenname2 As String, ByVal skonto As String, ByVal Tagesupdate As Boolean, ByVal UpdateUhrzeit As Integer, ByVal Kalenderfarbe As String) As BenutzerRow
            Dim rowBenutzerRow As BenutzerRow = CType(Me.NewRow,BenutzerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, BerTyp, BerName1, BerName2, BerIK, Vorname, Geboren, Strasse, PLZ, Ort, Telefon, Schluessel, Bemerkung, Passwort, Anzeige, Berechtigungen, Zusatzoption, BenStatus, Aktiv, Pause, Befreiung, Servicedate, PwdMd5, Firmenname1, Firmenname2, skonto, Tagesupdate, UpdateUhrzeit, Kalenderfarbe}
            rowBenutzerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBenutzerRow)
            Return rowBenutzerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBylfdnr(ByVal lfdnr As Short) As BenutzerRow
            Return CType(Me.Rows.Find(New Object() {lfdnr}),BenutzerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BenutzerDataTable = CType(MyBase.Clone,BenutzerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BenutzerDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnlfdnr = MyBase.Columns("lfdnr")
            Me.columnBerTyp = MyBase.Columns("BerTyp")
            Me.columnBerName1 = MyBase.Columns("BerName1")
            Me.columnBerName2 = MyBase.Columns("BerName2")
            Me.columnBerIK = MyBase.Columns("BerIK")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnGeboren = MyBase.Columns("Geboren")
            Me.columnStraße = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnSchluessel = MyBase.Columns("Schluessel")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnPasswort = MyBase.Columns("Passwort")
            Me.columnAnzeige = MyBase.Columns("Anzeige")
            Me.columnBerechtigungen = MyBase.Columns("Berechtigungen")
            Me.columnZusatzoption = MyBase.Columns("Zusatzoption")
            Me.columnBenStatus = MyBase.Columns("BenStatus")
            Me.columnAktiv = MyBase.Columns("Aktiv")
            Me.columnPause = MyBase.Columns("Pause")
            Me.columnBefreiung = MyBase.Columns("Befreiung")
            Me.columnServicedate = MyBase.Columns("Servicedate")
            Me.columnPwdMd5 = MyBase.Columns("PwdMd5")
            Me.columnFirmenname1 = MyBase.Columns("Firmenname1")
            Me.columnFirmenname2 = MyBase.Columns("Firmenname2")
            Me.columnskonto = MyBase.Columns("skonto")
            Me.columnTagesupdate = MyBase.Columns("Tagesupdate")
            Me.columnUpdateUhrzeit = MyBase.Columns("UpdateUhrzeit")
            Me.columnKalenderfarbe = MyBase.Columns("Kalenderfarbe")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnlfdnr = New Global.System.Data.DataColumn("lfdnr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlfdnr)
            Me.columnBerTyp = New Global.System.Data.DataColumn("BerTyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerTyp)
            Me.columnBerName1 = New Global.System.Data.DataColumn("BerName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerName1)
            Me.columnBerName2 = New Global.System.Data.DataColumn("BerName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerName2)
            Me.columnBerIK = New Global.System.Data.DataColumn("BerIK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerIK)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnGeboren = New Global.System.Data.DataColumn("Geboren", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeboren)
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
            Me.columnSchluessel = New Global.System.Data.DataColumn("Schluessel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchluessel)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnPasswort = New Global.System.Data.DataColumn("Passwort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswort)
            Me.columnAnzeige = New Global.System.Data.DataColumn("Anzeige", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnzeige)
            Me.columnBerechtigungen = New Global.System.Data.DataColumn("Berechtigungen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBerechtigungen)
            Me.columnZusatzoption = New Global.System.Data.DataColumn("Zusatzoption", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZusatzoption)
            Me.columnBenStatus = New Global.System.Data.DataColumn("BenStatus", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBenStatus)
            Me.columnAktiv = New Global.System.Data.DataColumn("Aktiv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAktiv)
            Me.columnPause = New Global.System.Data.DataColumn("Pause", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPause)
            Me.columnBefreiung = New Global.System.Data.DataColumn("Befreiung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBefreiung)
            Me.columnServicedate = New Global.System.Data.DataColumn("Servicedate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicedate)
            Me.columnPwdMd5 = New Global.System.Data.DataColumn("PwdMd5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPwdMd5)
            Me.columnFirmenname1 = New Global.System.Data.DataColumn("Firmenname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname1)
            Me.columnFirmenname2 = New Global.System.Data.DataColumn("Firmenname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname2)
            Me.columnskonto = New Global.System.Data.DataColumn("skonto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnskonto)
            Me.columnTagesupdate = New Global.System.Data.DataColumn("Tagesupdate", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagesupdate)
            Me.columnUpdateUhrzeit = New Global.System.Data.DataColumn("UpdateUhrzeit", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdateUhrzeit)
            Me.columnKalenderfarbe = New Global.System.Data.DataColumn("Kalenderfarbe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKalenderfarbe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnlfdnr}, true))
            Me.columnlfdnr.AutoIncrement = true
            Me.columnlfdnr.AutoIncrementSeed = -1
            Me.columnlfdnr.AutoIncrementStep = -1
            Me.columnlfdnr.AllowDBNull = false
            Me.columnlfdnr.ReadOnly = true
            Me.columnlfdnr.Unique = true
            Me.columnBerTyp.MaxLength = 20
            Me.columnBerName1.MaxLength = 100
            Me.columnBerName2.MaxLength = 100
            Me.columnBerIK.MaxLength = 9
            Me.columnVorname.MaxLength = 25
            Me.columnStraße.MaxLength = 30
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.MaxLength = 30
            Me.columnTelefon.MaxLength = 45
            Me.columnSchluessel.MaxLength = 2
            Me.columnBemerkung.MaxLength = 30
            Me.columnPasswort.MaxLength = 20
            Me.columnBerechtigungen.MaxLength = 30
            Me.columnZusatzoption.AllowDBNull = false
            Me.columnPause.DefaultValue = false
            Me.columnBefreiung.MaxLength = 1
            Me.columnServicedate.MaxLength = 6
            Me.columnPwdMd5.MaxLength = 32
            Me.columnFirmenname1.MaxLength = 30
            Me.columnFirmenname2.MaxLength = 30
            Me.columnskonto.MaxLength = 30
            Me.columnKalenderfarbe.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewBenutzerRow() As BenutzerRow
            Return CType(Me.NewRow,BenutzerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BenutzerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BenutzerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BenutzerRowChangedEvent) Is Nothing) Then
                RaiseEvent BenutzerRowChanged(Me, New BenutzerRowChangeEvent(CType(e.Row,BenutzerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BenutzerRowChangingEvent) Is Nothing) Then
                RaiseEvent BenutzerRowChanging(Me, New BenutzerRowChangeEvent(CType(e.Row,BenutzerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BenutzerRowDeletedEvent) Is Nothing) Then
                RaiseEvent BenutzerRowDeleted(Me, New BenutzerRowChangeEvent(CType(e.Row,BenutzerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BenutzerRowDeletingEvent) Is Nothing) Then
                RaiseEvent BenutzerRowDeleting(Me, New BenutzerRowChangeEvent(CType(e.Row,BenutzerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveBenutzerRow(ByVal row As BenutzerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Jalnevan32DataSet = New Jalnevan32DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BenutzerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
