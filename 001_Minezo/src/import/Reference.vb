' Client side of a WCF SOAP import service. It holds four data contracts returned by the service's
' operations, the WSImportData service contract and WSImportDataClient, which forwards each call
' unchanged to a ClientBase channel. Every operation except Version takes a profile name, user and
' password on each call. callAction and getPatient take paging arguments, so a caller that wants
' every result must request the pages one by one. Replies come back as string arrays in
' resultArray and countDTOOf_string, as one patDTO, or as an array of patDTO.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Runtime.Serialization


Namespace import
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="countDTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class countDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Keeps elements the service sends that this class does not declare, so they survive
        ''' sending the object back. It is excluded from runtime serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stays 0 when the reply omits it, which looks the same as a real count of 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private countField As Integer
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wire element name is Count, taken from the property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="countDTOOf_string"),  _
     System.SerializableAttribute()>  _
    Partial Public Class countDTOOf_string
        Inherits object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Filled independently of resultsField; nothing here ties it to the array's length.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private countField As Integer
        
        ''' <summary>
        ''' Nothing when the reply omits the element, so check it before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private resultsField() As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Count() As Integer
            Get
                Return Me.countField
            End Get
            Set
                Me.countField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Results and Count are separate members, so callers must not assume Count equals
        ''' Results.Length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Results() As String()
            Get
                Return Me.resultsField
            End Get
            Set
                Me.resultsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="patDTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class patDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Boolean member is False when absent, which looks the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private dVersField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private idField As Integer
        
        ''' <summary>
        ''' Backs id_Rev; the wire name comes from the property, not from this field's name.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private idRevField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private loeschField As Boolean
        
        ''' <summary>
        ''' Date is a value type, so a missing element leaves Date.MinValue rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private loesch_DatumField As Date
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property dVers() As Boolean
            Get
                Return Me.dVersField
            End Get
            Set
                Me.dVersField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property id() As Integer
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serializes as id_Rev. Renaming the property would change the element name and stop the
        ''' value from arriving.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property id_Rev() As Integer
            Get
                Return Me.idRevField
            End Get
            Set
                Me.idRevField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property loesch() As Boolean
            Get
                Return Me.loeschField
            End Get
            Set
                Me.loeschField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read together with loesch; check for Date.MinValue before treating the value as a real
        ''' date.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property loesch_Datum() As Date
            Get
                Return Me.loesch_DatumField
            End Get
            Set
                Me.loesch_DatumField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="resultArray"),  _
     System.SerializableAttribute()>  _
    Partial Public Class resultArray
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backs Array1; the wire element takes the property name, Array1.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private array1Field() As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing when the reply carries no array, so guard before reading its length.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Array1() As String()
            Get
                Return Me.array1Field
            End Get
            Set
                Me.array1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ConfigurationName is the contract name that client endpoint entries in the application
    ''' configuration must use for the constructors to find them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="import.WSImportData")>  _
    Public Interface WSImportData
        
        ''' <summary>
        ''' Takes a page number and a page size as _page and _count, and returns one page of strings
        ''' in resultArray.Array1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSImportData/callAction", ReplyAction:="http://jalnevan.net/WSImportData/callActionResponse")>  _
        Function callAction(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _action As String, ByVal _page As Integer, ByVal _count As Integer) As Global.Minezo.import.resultArray
        
        ''' <summary>
        ''' Has the same return shape as callAction but no paging, so one call returns the whole
        ''' result for _make.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSImportData/callMake", ReplyAction:="http://jalnevan.net/WSImportData/callMakeResponse")>  _
        Function callMake(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _make As String) As Global.Minezo.import.resultArray
        
        ''' <summary>
        ''' The only operation that takes no profile or credentials.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSImportData/Version", ReplyAction:="http://jalnevan.net/WSImportData/VersionResponse")>  _
        Function Version() As String
        
        ''' <summary>
        ''' Returns a count together with a string array in one countDTOOf_string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSImportData/getCount", ReplyAction:="http://jalnevan.net/WSImportData/getCountResponse")>  _
        Function getCount(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _what As String) As Global.Minezo.import.countDTOOf_string
        
        ''' <summary>
        ''' Returns one patDTO. When the reply has no element, value members stay at their defaults:
        ''' 0, False or Date.MinValue.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSImportData/getPatientOne", ReplyAction:="http://jalnevan.net/WSImportData/getPatientOneResponse")>  _
        Function getPatientOne(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _data As String) As Global.Minezo.import.patDTO
        
        ''' <summary>
        ''' The paged form, with _pageSize here in place of callAction's _count; it returns an array
        ''' of patDTO for one page.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSImportData/getPatient", ReplyAction:="http://jalnevan.net/WSImportData/getPatientResponse")>  _
        Function getPatient(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _page As Integer, ByVal _pageSize As Integer, ByVal _data As String) As Global.Minezo.import.patDTO()
    End Interface
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface WSImportDataChannel
        Inherits Global.Minezo.import.WSImportData, System.ServiceModel.IClientChannel
    End Interface
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class WSImportDataClient
        Inherits System.ServiceModel.ClientBase(Of Global.Minezo.import.WSImportData)
        Implements Global.Minezo.import.WSImportData
        
        '''<remarks/>
        Public Sub New()
            ' Reads the single endpoint configured for this contract. ClientBase throws
            ' InvalidOperationException if it finds none or more than one.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks one endpoint by name, for when the configuration lists several for this
            ' contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the named endpoint's binding with remoteAddress in place of the configured
            ' address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration entry; binding and address come entirely from code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Function callAction(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _action As String, ByVal _page As Integer, ByVal _count As Integer) As Global.Minezo.import.resultArray Implements Global.Minezo.import.WSImportData.callAction
            ' Blocks until the reply arrives. A fault or transport failure surfaces here as an
            ' exception.
            Return MyBase.Channel.callAction(_profil, _user, _password, _action, _page, _count)
        End Function
        
        '''<remarks/>
        Public Function callMake(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _make As String) As Global.Minezo.import.resultArray Implements Global.Minezo.import.WSImportData.callMake
            Return MyBase.Channel.callMake(_profil, _user, _password, _make)
        End Function
        
        '''<remarks/>
        Public Function Version() As String Implements Global.Minezo.import.WSImportData.Version
            ' Forwards with no arguments; ClientBase opens the channel on first use.
            Return MyBase.Channel.Version
        End Function
        
        '''<remarks/>
        Public Function getCount(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _what As String) As Global.Minezo.import.countDTOOf_string Implements Global.Minezo.import.WSImportData.getCount
            Return MyBase.Channel.getCount(_profil, _user, _password, _what)
        End Function
        
        '''<remarks/>
        Public Function getPatientOne(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _data As String) As Global.Minezo.import.patDTO Implements Global.Minezo.import.WSImportData.getPatientOne
            Return MyBase.Channel.getPatientOne(_profil, _user, _password, _data)
        End Function
        
        '''<remarks/>
        Public Function getPatient(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _page As Integer, ByVal _pageSize As Integer, ByVal _data As String) As Global.Minezo.import.patDTO() Implements Global.Minezo.import.WSImportData.getPatient
            ' The paging values are passed through unchecked, so the service decides how
            ' out-of-range pages are handled.
            Return MyBase.Channel.getPatient(_profil, _user, _password, _page, _pageSize, _data)
        End Function
    End Class
End Namespace
