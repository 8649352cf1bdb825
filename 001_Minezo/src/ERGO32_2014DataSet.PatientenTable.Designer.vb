Option Strict Off
Option Explicit On

Partial Public Class ERGO32_2014DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PatientenDataTable
        Inherits Global.System.Data.TypedTableBase(Of PatientenRow)
        
        Private columnSatz_Nr As Global.System.Data.DataColumn
        
        Private columnAnrede As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columngeboren As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnTelefon As Global.System.Data.DataColumn
        
        Private columnHandy As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnFrei As Global.System.Data.DataColumn
        
        Private columnKasse As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnMitgliedsnr As Global.System.Data.DataColumn
        
        Private columnTherapeut As Global.System.Data.DataColumn
        
        Private columnRg_Empf As Global.System.Data.DataColumn
        
        Private columnAnrede_2 As Global.System.Data.DataColumn
        
        Private columnNachname_2 As Global.System.Data.DataColumn
        
        Private columnVorname_2 As Global.System.Data.DataColumn
        
        Private columnStrasse_2 As Global.System.Data.DataColumn
        
        Private columnPLZ_2 As Global.System.Data.DataColumn
        
        Private columnOrt_2 As Global.System.Data.DataColumn
        
        Private columnAngehoer As Global.System.Data.DataColumn
        
        Private columnOst_West As Global.System.Data.DataColumn
        
        Private columnIKKostentr As Global.System.Data.DataColumn
        
        Private columnbefreit_ab As Global.System.Data.DataColumn
        
        Private columnbefreit_lfd As Global.System.Data.DataColumn
        
        Private columnIndikation As Global.System.Data.DataColumn
        
        Private columnDiagSchl As Global.System.Data.DataColumn
        
        Private columnGeschlecht As Global.System.Data.DataColumn
        
        Private columnAnschreiben As Global.System.Data.DataColumn
        
        Private columnAnschreiben_2 As Global.System.Data.DataColumn
        
        Private columnTelefon_2 As Global.System.Data.DataColumn
        
        Private columnHandy_2 As Global.System.Data.DataColumn
        
        Private columnEMail As Global.System.Data.DataColumn
        
        Private columnEMail_2 As Global.System.Data.DataColumn
        
        Private columnPrivatpatient As Global.System.Data.DataColumn
        
        Private columnReminder As Global.System.Data.DataColumn
        
        Public Event PatientenRowChanging As PatientenRowChangeEventHandler
        
        Public Event PatientenRowChanged As PatientenRowChangeEventHandler
        
        Public Event PatientenRowDeleting As PatientenRowChangeEventHandler
        
        Public Event PatientenRowDeleted As PatientenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSatz_Nr = MyBase.Columns("Satz_Nr")
            Me.columnAnrede = MyBase.Columns("Anrede")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columngeboren = MyBase.Columns("geboren")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnHandy = MyBase.Columns("Handy")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnFrei = MyBase.Columns("Frei")
            Me.columnKasse = MyBase.Columns("Kasse")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnMitgliedsnr = MyBase.Columns("Mitgliedsnr")
            Me.columnTherapeut = MyBase.Columns("Therapeut")
            Me.columnRg_Empf = MyBase.Columns("Rg_Empf")
            Me.columnAnrede_2 = MyBase.Columns("Anrede_2")
            Me.columnNachname_2 = MyBase.Columns("Nachname_2")
            Me.columnVorname_2 = MyBase.Columns("Vorname_2")
            Me.columnStrasse_2 = MyBase.Columns("Strasse_2")
            Me.columnPLZ_2 = MyBase.Columns("PLZ_2")
            Me.columnOrt_2 = MyBase.Columns("Ort_2")
            Me.columnAngehoer = MyBase.Columns("Angehoer")
            Me.columnOst_West = MyBase.Columns("Ost_West")
            Me.columnIKKostentr = MyBase.Columns("IKKostentr")
            Me.columnbefreit_ab = MyBase.Columns("befreit_ab")
            Me.columnbefreit_lfd = MyBase.Columns("befreit_lfd")
            Me.columnIndikation = MyBase.Columns("Indikation")
            Me.columnDiagSchl = MyBase.Columns("DiagSchl")
            Me.columnGeschlecht = MyBase.Columns("Geschlecht")
            Me.columnAnschreiben = MyBase.Columns("Anschreiben")
            Me.columnAnschreiben_2 = MyBase.Columns("Anschreiben_2")
            Me.columnTelefon_2 = MyBase.Columns("Telefon_2")
            Me.columnHandy_2 = MyBase.Columns("Handy_2")
            Me.columnEMail = MyBase.Columns("EMail")
            Me.columnEMail_2 = MyBase.Columns("EMail_2")
            Me.columnPrivatpatient = MyBase.Columns("Privatpatient")
            Me.columnReminder = MyBase.Columns("Reminder")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSatz_Nr = New Global.System.Data.DataColumn("Satz_Nr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSatz_Nr)
            Me.columnAnrede = New Global.System.Data.DataColumn("Anrede", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columngeboren = New Global.System.Data.DataColumn("geboren", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngeboren)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnHandy = New Global.System.Data.DataColumn("Handy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnFrei = New Global.System.Data.DataColumn("Frei", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrei)
            Me.columnKasse = New Global.System.Data.DataColumn("Kasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasse)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnMitgliedsnr = New Global.System.Data.DataColumn("Mitgliedsnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMitgliedsnr)
            Me.columnTherapeut = New Global.System.Data.DataColumn("Therapeut", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTherapeut)
            Me.columnRg_Empf = New Global.System.Data.DataColumn("Rg_Empf", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRg_Empf)
            Me.columnAnrede_2 = New Global.System.Data.DataColumn("Anrede_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnrede_2)
            Me.columnNachname_2 = New Global.System.Data.DataColumn("Nachname_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname_2)
            Me.columnVorname_2 = New Global.System.Data.DataColumn("Vorname_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname_2)
            Me.columnStrasse_2 = New Global.System.Data.DataColumn("Strasse_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse_2)
            Me.columnPLZ_2 = New Global.System.Data.DataColumn("PLZ_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ_2)
            Me.columnOrt_2 = New Global.System.Data.DataColumn("Ort_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt_2)
            Me.columnAngehoer = New Global.System.Data.DataColumn("Angehoer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAngehoer)
            Me.columnOst_West = New Global.System.Data.DataColumn("Ost_West", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOst_West)
            Me.columnIKKostentr = New Global.System.Data.DataColumn("IKKostentr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIKKostentr)
            Me.columnbefreit_ab = New Global.System.Data.DataColumn("befreit_ab", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbefreit_ab)
            Me.columnbefreit_lfd = New Global.System.Data.DataColumn("befreit_lfd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbefreit_lfd)
            Me.columnIndikation = New Global.System.Data.DataColumn("Indikation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndikation)
            Me.columnDiagSchl = New Global.System.Data.DataColumn("DiagSchl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagSchl)
            Me.columnGeschlecht = New Global.System.Data.DataColumn("Geschlecht", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeschlecht)
            Me.columnAnschreiben = New Global.System.Data.DataColumn("Anschreiben", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnschreiben)
            Me.columnAnschreiben_2 = New Global.System.Data.DataColumn("Anschreiben_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnschreiben_2)
            Me.columnTelefon_2 = New Global.System.Data.DataColumn("Telefon_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon_2)
            Me.columnHandy_2 = New Global.System.Data.DataColumn("Handy_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandy_2)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnEMail_2 = New Global.System.Data.DataColumn("EMail_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail_2)
            Me.columnPrivatpatient = New Global.System.Data.DataColumn("Privatpatient", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivatpatient)
            Me.columnReminder = New Global.System.Data.DataColumn("Reminder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReminder)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSatz_Nr}, true))
            Me.columnSatz_Nr.AutoIncrement = true
            Me.columnSatz_Nr.AutoIncrementSeed = -1
            Me.columnSatz_Nr.AutoIncrementStep = -1
            Me.columnSatz_Nr.AllowDBNull = false
            Me.columnSatz_Nr.ReadOnly = true
            Me.columnSatz_Nr.Unique = true
            Me.columnAnrede.MaxLength = 15
            Me.columnNachname.MaxLength = 50
            Me.columnVorname.MaxLength = 50
            Me.columnStrasse.MaxLength = 50
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.MaxLength = 50
            Me.columnTelefon.MaxLength = 20
            Me.columnHandy.MaxLength = 20
            Me.columnStatus.MaxLength = 4
            Me.columnFrei.DefaultValue = false
            Me.columnKasse.MaxLength = 9
            Me.columnBemerkung.MaxLength = 200
            Me.columnMitgliedsnr.MaxLength = 12
            Me.columnRg_Empf.DefaultValue = false
            Me.columnAnrede_2.MaxLength = 15
            Me.columnNachname_2.MaxLength = 50
            Me.columnVorname_2.MaxLength = 50
            Me.columnStrasse_2.MaxLength = 50
            Me.columnPLZ_2.MaxLength = 5
            Me.columnOrt_2.MaxLength = 50
            Me.columnAngehoer.MaxLength = 20
            Me.columnOst_West.MaxLength = 2
            Me.columnIKKostentr.MaxLength = 9
            Me.columnIndikation.MaxLength = 12
            Me.columnDiagSchl.MaxLength = 12
            Me.columnGeschlecht.MaxLength = 1
            Me.columnAnschreiben.MaxLength = 100
            Me.columnAnschreiben_2.MaxLength = 100
            Me.columnTelefon_2.MaxLength = 20
            Me.columnHandy_2.MaxLength = 20
            Me.columnEMail.MaxLength = 100
            Me.columnEMail_2.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPatientenRow() As PatientenRow
            Return CType(Me.NewRow,PatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PatientenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PatientenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PatientenRowChangedEvent) Is Nothing) Then
                RaiseEvent PatientenRowChanged(Me, New PatientenRowChangeEvent(CType(e.Row,PatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PatientenRowChangingEvent) Is Nothing) Then
                RaiseEvent PatientenRowChanging(Me, New PatientenRowChangeEvent(CType(e.Row,PatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PatientenRowDeletedEvent) Is Nothing) Then
                RaiseEvent PatientenRowDeleted(Me, New PatientenRowChangeEvent(CType(e.Row,PatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PatientenRowDeletingEvent) Is Nothing) Then
                RaiseEvent PatientenRowDeleting(Me, New PatientenRowChangeEvent(CType(e.Row,PatientenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePatientenRow(ByVal row As PatientenRow)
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
            attribute2.FixedValue = "PatientenDataTable"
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
    Partial Public Class Verguetungssaetze_NeuDataTable
        Inherits Global.System.Data.TypedTableBase(Of Verguetungssaetze_NeuRow)
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnLeistung As Global.System.Data.DataColumn
        
        Private columnSelbstbeteiligung As Global.System.Data.DataColumn
        
        Private columnAOK As Global.System.Data.DataColumn
        
        Private columnVDAK As Global.System.Data.DataColumn
        
        Private columnSonstige As Global.System.Data.DataColumn
        
        Private columnSonstige_1 As Global.System.Data.DataColumn
        
        Private columnSonstige_2 As Global.System.Data.DataColumn
        
        Private columnSonstige_3 As Global.System.Data.DataColumn
        
        Private columnPrivat_1 As Global.System.Data.DataColumn
        
        Private columnPrivat_2 As Global.System.Data.DataColumn
        
        Private columnAOK_Alt As Global.System.Data.DataColumn
        
        Private columnVDAK_Alt As Global.System.Data.DataColumn
        
        Private columnSonstige_Alt As Global.System.Data.DataColumn
        
        Private columnSonstige_Alt_1 As Global.System.Data.DataColumn
        
        Private columnSonstige_Alt_2 As Global.System.Data.DataColumn
        
        Private columnSonstige_Alt_3 As Global.System.Data.DataColumn
        
        Private columnPrivat_1_Alt As Global.System.Data.DataColumn
        
        Private columnPrivat_2_Alt As Global.System.Data.DataColumn
        
        Private columnKategorie As Global.System.Data.DataColumn
        
        Private columnDauer As Global.System.Data.DataColumn
        
        Private columnWertstellung As Global.System.Data.DataColumn
        
        Private columnZuordnung_HMK As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Verguetungssaetze_Neu"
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
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LeistungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeistung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SelbstbeteiligungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelbstbeteiligung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AOKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAOK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VDAKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDAK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonstigeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Privat_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivat_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Privat_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivat_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AOK_AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAOK_Alt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VDAK_AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVDAK_Alt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_Alt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_Alt_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_Alt_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_Alt_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_Alt_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sonstige_Alt_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstige_Alt_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Privat_1_AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivat_1_Alt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Privat_2_AltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivat_2_Alt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KategorieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKategorie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DauerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDauer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WertstellungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWertstellung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Zuordnung_HMKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZuordnung_HMK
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Verguetungssaetze_NeuRow
            Get
                Return CType(Me.Rows(index),Verguetungssaetze_NeuRow)
            End Get
        End Property
        
    End Class
    
End Class
