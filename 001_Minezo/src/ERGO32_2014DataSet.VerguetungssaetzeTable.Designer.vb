Partial Public Class ERGO32_2014DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Verguetungssaetze_NeuDataTable
        Inherits Global.System.Data.TypedTableBase(Of Verguetungssaetze_NeuRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Verguetungssaetze_NeuRowChanging As Verguetungssaetze_NeuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Verguetungssaetze_NeuRowChanged As Verguetungssaetze_NeuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Verguetungssaetze_NeuRowDeleting As Verguetungssaetze_NeuRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Verguetungssaetze_NeuRowDeleted As Verguetungssaetze_NeuRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVerguetungssaetze_NeuRow(ByVal row As Verguetungssaetze_NeuRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVerguetungssaetze_NeuRow(ByVal Position As String, ByVal Leistung As String, ByVal Selbstbeteiligung As String, ByVal AOK As Single, ByVal VDAK As Single, ByVal Sonstige As Single, ByVal Sonstige_1 As Single, ByVal Sonstige_2 As Single, ByVal Sonstige_3 As Single, ByVal Privat_1 As Single, ByVal Privat_2 As Single, ByVal AOK_Alt As Single, ByVal VDAK_Alt As Single, ByVal Sonstige_Alt As Single, ByVal Sonstige_Alt_1 As Single, ByVal Sonstige_Alt_2 As Single, ByVal Sonstige_Alt_3 As Single, ByVal Privat_1_Alt As Single, ByVal Privat_2_Alt As Single, ByVal Kategorie As Short, ByVal Dauer As Short, ByVal Wertstellung As Short, ByVal Zuordnung_HMK As Short) As Verguetungssaetze_NeuRow
            Dim rowVerguetungssaetze_NeuRow As Verguetungssaetze_NeuRow = CType(Me.NewRow,Verguetungssaetze_NeuRow)
            Dim columnValuesArray() As Object = New Object() {Position, Leistung, Selbstbeteiligung, AOK, VDAK, Sonstige, Sonstige_1, Sonstige_2, Sonstige_3, Privat_1, Privat_2, AOK_Alt, VDAK_Alt, Sonstige_Alt, Sonstige_Alt_1, Sonstige_Alt_2, Sonstige_Alt_3, Privat_1_Alt, Privat_2_Alt, Kategorie, Dauer, Wertstellung, Zuordnung_HMK}
            rowVerguetungssaetze_NeuRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVerguetungssaetze_NeuRow)
            Return rowVerguetungssaetze_NeuRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPosition(ByVal Position As String) As Verguetungssaetze_NeuRow
            Return CType(Me.Rows.Find(New Object() {Position}),Verguetungssaetze_NeuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Verguetungssaetze_NeuDataTable = CType(MyBase.Clone,Verguetungssaetze_NeuDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Verguetungssaetze_NeuDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnLeistung = MyBase.Columns("Leistung")
            Me.columnSelbstbeteiligung = MyBase.Columns("Selbstbeteiligung")
            Me.columnAOK = MyBase.Columns("AOK")
            Me.columnVDAK = MyBase.Columns("VDAK")
            Me.columnSonstige = MyBase.Columns("Sonstige")
            Me.columnSonstige_1 = MyBase.Columns("Sonstige_1")
            Me.columnSonstige_2 = MyBase.Columns("Sonstige_2")
            Me.columnSonstige_3 = MyBase.Columns("Sonstige_3")
            Me.columnPrivat_1 = MyBase.Columns("Privat_1")
            Me.columnPrivat_2 = MyBase.Columns("Privat_2")
            Me.columnAOK_Alt = MyBase.Columns("AOK_Alt")
            Me.columnVDAK_Alt = MyBase.Columns("VDAK_Alt")
            Me.columnSonstige_Alt = MyBase.Columns("Sonstige_Alt")
            Me.columnSonstige_Alt_1 = MyBase.Columns("Sonstige_Alt_1")
            Me.columnSonstige_Alt_2 = MyBase.Columns("Sonstige_Alt_2")
            Me.columnSonstige_Alt_3 = MyBase.Columns("Sonstige_Alt_3")
            Me.columnPrivat_1_Alt = MyBase.Columns("Privat_1_Alt")
            Me.columnPrivat_2_Alt = MyBase.Columns("Privat_2_Alt")
            Me.columnKategorie = MyBase.Columns("Kategorie")
            Me.columnDauer = MyBase.Columns("Dauer")
            Me.columnWertstellung = MyBase.Columns("Wertstellung")
            Me.columnZuordnung_HMK = MyBase.Columns("Zuordnung_HMK")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnLeistung = New Global.System.Data.DataColumn("Leistung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeistung)
            Me.columnSelbstbeteiligung = New Global.System.Data.DataColumn("Selbstbeteiligung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelbstbeteiligung)
            Me.columnAOK = New Global.System.Data.DataColumn("AOK", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOK)
            Me.columnVDAK = New Global.System.Data.DataColumn("VDAK", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDAK)
            Me.columnSonstige = New Global.System.Data.DataColumn("Sonstige", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige)
            Me.columnSonstige_1 = New Global.System.Data.DataColumn("Sonstige_1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_1)
            Me.columnSonstige_2 = New Global.System.Data.DataColumn("Sonstige_2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_2)
            Me.columnSonstige_3 = New Global.System.Data.DataColumn("Sonstige_3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_3)
            Me.columnPrivat_1 = New Global.System.Data.DataColumn("Privat_1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivat_1)
            Me.columnPrivat_2 = New Global.System.Data.DataColumn("Privat_2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivat_2)
            Me.columnAOK_Alt = New Global.System.Data.DataColumn("AOK_Alt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOK_Alt)
            Me.columnVDAK_Alt = New Global.System.Data.DataColumn("VDAK_Alt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDAK_Alt)
            Me.columnSonstige_Alt = New Global.System.Data.DataColumn("Sonstige_Alt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_Alt)
            Me.columnSonstige_Alt_1 = New Global.System.Data.DataColumn("Sonstige_Alt_1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_Alt_1)
            Me.columnSonstige_Alt_2 = New Global.System.Data.DataColumn("Sonstige_Alt_2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_Alt_2)
            Me.columnSonstige_Alt_3 = New Global.System.Data.DataColumn("Sonstige_Alt_3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstige_Alt_3)
            Me.columnPrivat_1_Alt = New Global.System.Data.DataColumn("Privat_1_Alt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivat_1_Alt)
            Me.columnPrivat_2_Alt = New Global.System.Data.DataColumn("Privat_2_Alt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivat_2_Alt)
            Me.columnKategorie = New Global.System.Data.DataColumn("Kategorie", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKategorie)
            Me.columnDauer = New Global.System.Data.DataColumn("Dauer", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDauer)
            Me.columnWertstellung = New Global.System.Data.DataColumn("Wertstellung", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWertstellung)
            Me.columnZuordnung_HMK = New Global.System.Data.DataColumn("Zuordnung_HMK", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZuordnung_HMK)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPosition}, true))
            Me.columnPosition.AllowDBNull = false
            Me.columnPosition.Unique = true
            Me.columnPosition.MaxLength = 5
            Me.columnLeistung.MaxLength = 150
            Me.columnSelbstbeteiligung.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVerguetungssaetze_NeuRow() As Verguetungssaetze_NeuRow
            Return CType(Me.NewRow,Verguetungssaetze_NeuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Verguetungssaetze_NeuRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Verguetungssaetze_NeuRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Verguetungssaetze_NeuRowChanged(Me, New Verguetungssaetze_NeuRowChangeEvent(CType(e.Row,Verguetungssaetze_NeuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Verguetungssaetze_NeuRowChanging(Me, New Verguetungssaetze_NeuRowChangeEvent(CType(e.Row,Verguetungssaetze_NeuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Verguetungssaetze_NeuRowDeleted(Me, New Verguetungssaetze_NeuRowChangeEvent(CType(e.Row,Verguetungssaetze_NeuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Verguetungssaetze_NeuRowDeleting(Me, New Verguetungssaetze_NeuRowChangeEvent(CType(e.Row,Verguetungssaetze_NeuRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVerguetungssaetze_NeuRow(ByVal row As Verguetungssaetze_NeuRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ERGO32_2014DataSet = New ERGO32_2014DataSet()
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
            attribute2.FixedValue = "Verguetungssaetze_NeuDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class VStatusDataTable
        Inherits Global.System.Data.TypedTableBase(Of VStatusRow)
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnStatusText As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VStatus"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusText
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VStatusRow
            Get
                Return CType(Me.Rows(index),VStatusRow)
            End Get
        End Property
        
    End Class
    
End Class
