' Data contract for one entry returned by WSSMTP.getAccessEntries. It carries six string settings
' and two Boolean flags, all with the db_ prefix. Every member is optional on the wire: an entry
' missing from a reply leaves Nothing for strings and False for Booleans. Unknown elements are
' kept through ExtensionData so they survive a round trip back to the service.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


Namespace SMTP
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="access"),  _
     System.SerializableAttribute()>  _
    Partial Public Class access
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Receives elements the service sends that this class does not declare. It is excluded
        ''' from runtime serialization by NonSerialized.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Backs db_Pw. It is distinct from db_pw1Field, which holds the element named db_pw.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_PwField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_adressField As String
        
        ''' <summary>
        ''' False when absent from the reply, which looks the same as an explicit False sent by the
        ''' service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_directField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_pathField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_pinField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_pw1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_typField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private db_userField As String
        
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
        ''' Serializes as db_Pw. Data contract names are case-sensitive, so this and the db_pw
        ''' element read by db_pw1 are two separate values that must not be merged.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_Pw() As String
            Get
                Return Me.db_PwField
            End Get
            Set
                Me.db_PwField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wire name is the property name exactly as spelled; renaming it breaks matching with
        ''' the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_adress() As String
            Get
                Return Me.db_adressField
            End Get
            Set
                Me.db_adressField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_direct() As Boolean
            Get
                Return Me.db_directField
            End Get
            Set
                Me.db_directField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_path() As String
            Get
                Return Me.db_pathField
            End Get
            Set
                Me.db_pathField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_pin() As Boolean
            Get
                Return Me.db_pinField
            End Get
            Set
                Me.db_pinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name maps this property to the element db_pw. The property can be renamed freely, but
        ''' changing Name stops the value from arriving.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Name:="db_pw")>  _
        Public Property db_pw1() As String
            Get
                Return Me.db_pw1Field
            End Get
            Set
                Me.db_pw1Field = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_typ() As String
            Get
                Return Me.db_typField
            End Get
            Set
                Me.db_typField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property db_user() As String
            Get
                Return Me.db_userField
            End Get
            Set
                Me.db_userField = value
            End Set
        End Property
    End Class
End Namespace
