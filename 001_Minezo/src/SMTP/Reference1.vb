' Client side of a WCF SOAP mail service. It holds the data contracts mailDTO and profiles, the
' WSSMTP service contract and WSSMTPClient; access is defined alongside. A caller builds
' WSSMTPClient from an endpoint configuration name, or from an explicit binding and address, and
' then calls operations on it. Each method forwards its arguments unchanged to the ClientBase
' channel and blocks until the reply or a fault comes back. Every operation except Version takes
' the user name and password again, instead of setting them once on the client.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Runtime.Serialization


Namespace SMTP
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="mailDTO"),  _
     System.SerializableAttribute()>  _
    Partial Public Class mailDTO
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Holds elements in a received payload that this contract does not declare, so sending the
        ''' object back keeps them. NonSerialized keeps it out of the runtime-serialization path
        ''' enabled by Serializable.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets runtime-serialized data that lacks this member deserialize, leaving
        ''' the field at Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private fromAdressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private subjectField As String
        
        ''' <summary>
        ''' Nothing when the reply omits the element, so callers reading toAdresses must check for
        ''' Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private toAdressesField() As String
        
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
        ''' With no Name given, the wire element is the property name spelled exactly as fromAdress.
        ''' Renaming the property changes the element name and breaks matching with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property fromAdress() As String
            Get
                Return Me.fromAdressField
            End Get
            Set
                Me.fromAdressField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property toAdresses() As String()
            Get
                Return Me.toAdressesField
            End Get
            Set
                Me.toAdressesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="profiles"),  _
     System.SerializableAttribute()>  _
    Partial Public Class profiles
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An Integer member stays 0 when the payload omits it, which looks the same as an explicit
        ''' 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private id_profilField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private profiles1Field() As String
        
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
        Public Property id_profil() As Integer
            Get
                Return Me.id_profilField
            End Get
            Set
                Me.id_profilField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serializes under the element name profiles, the same as its class name. The data lives
        ''' in profiles1Field, which may be Nothing if the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property profiles() As String()
            Get
                Return Me.profiles1Field
            End Get
            Set
                Me.profiles1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ConfigurationName is the contract name that client endpoint entries in the application
    ''' configuration must use for the default and named-endpoint constructors to find them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SMTP.WSSMTP")>  _
    Public Interface WSSMTP
        
        ''' <summary>
        ''' Action and ReplyAction must equal the service's SOAP action strings exactly, or the
        ''' service cannot dispatch the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSSMTP/getProfiles", ReplyAction:="http://jalnevan.net/WSSMTP/getProfilesResponse")>  _
        Function getProfiles(ByVal _user As String, ByVal _password As String) As Global.Minezo.SMTP.profiles
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSSMTP/getAccessEntries", ReplyAction:="http://jalnevan.net/WSSMTP/getAccessEntriesResponse")>  _
        Function getAccessEntries(ByVal _user As String, ByVal _password As String, ByVal _profil As String) As Global.Minezo.SMTP.access()
        
        ''' <summary>
        ''' _profil comes first here but last in getAccessEntries and getAccessPassword, so
        ''' positional calls must follow each signature. Attachments travel as one Byte array with
        ''' no per-file names or boundaries in this contract. Apart from a fault, the Boolean result
        ''' is the only outcome signal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSSMTP/sendEmailWithAttachments", ReplyAction:="http://jalnevan.net/WSSMTP/sendEmailWithAttachmentsResponse")>  _
        Function sendEmailWithAttachments(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _mailDTO As Global.Minezo.SMTP.mailDTO, ByVal _attachments() As Byte) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSSMTP/getAccessPassword", ReplyAction:="http://jalnevan.net/WSSMTP/getAccessPasswordResponse")>  _
        Function getAccessPassword(ByVal _user As String, ByVal _password As String, ByVal _profil As String) As String
        
        ''' <summary>
        ''' Takes no credentials, unlike every other operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://jalnevan.net/WSSMTP/Version", ReplyAction:="http://jalnevan.net/WSSMTP/VersionResponse")>  _
        Function Version() As String
    End Interface
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface WSSMTPChannel
        Inherits Global.Minezo.SMTP.WSSMTP, System.ServiceModel.IClientChannel
    End Interface
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class WSSMTPClient
        Inherits System.ServiceModel.ClientBase(Of Global.Minezo.SMTP.WSSMTP)
        Implements Global.Minezo.SMTP.WSSMTP
        
        '''<remarks/>
        Public Sub New()
            ' Reads the single client endpoint configured for this contract. ClientBase throws
            ' InvalidOperationException if it finds none or more than one.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects one endpoint by its configuration name, for when several endpoints exist for
            ' the contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes the binding from the named configuration but overrides its address with
            ' remoteAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration file entry at all; binding and address are fully supplied in
            ' code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Function getProfiles(ByVal _user As String, ByVal _password As String) As Global.Minezo.SMTP.profiles Implements Global.Minezo.SMTP.WSSMTP.getProfiles
            ' ClientBase opens the channel on first use of Channel. A service fault or transport
            ' failure surfaces as an exception from this call, not as a return value.
            Return MyBase.Channel.getProfiles(_user, _password)
        End Function
        
        '''<remarks/>
        Public Function getAccessEntries(ByVal _user As String, ByVal _password As String, ByVal _profil As String) As Global.Minezo.SMTP.access() Implements Global.Minezo.SMTP.WSSMTP.getAccessEntries
            Return MyBase.Channel.getAccessEntries(_user, _password, _profil)
        End Function
        
        '''<remarks/>
        Public Function sendEmailWithAttachments(ByVal _profil As String, ByVal _user As String, ByVal _password As String, ByVal _mailDTO As Global.Minezo.SMTP.mailDTO, ByVal _attachments() As Byte) As Boolean Implements Global.Minezo.SMTP.WSSMTP.sendEmailWithAttachments
            Return MyBase.Channel.sendEmailWithAttachments(_profil, _user, _password, _mailDTO, _attachments)
        End Function
        
        '''<remarks/>
        Public Function getAccessPassword(ByVal _user As String, ByVal _password As String, ByVal _profil As String) As String Implements Global.Minezo.SMTP.WSSMTP.getAccessPassword
            Return MyBase.Channel.getAccessPassword(_user, _password, _profil)
        End Function
        
        '''<remarks/>
        Public Function Version() As String Implements Global.Minezo.SMTP.WSSMTP.Version
            ' Forwards without arguments, so it can be called before any credentials are known.
            Return MyBase.Channel.Version
        End Function
    End Class
End Namespace
