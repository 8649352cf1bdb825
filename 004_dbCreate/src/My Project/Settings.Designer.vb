Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
#If _MyType = "WindowsForms" Then
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("ALGE")>
        Public Property ConnectDB() As String
            Get
                Return CType(Me("ConnectDB"), String)
            End Get
            Set
                Me("ConnectDB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("localhost")>
        Public Property ConnectDBHost() As String
            Get
                Return CType(Me("ConnectDBHost"), String)
            End Get
            Set
                Me("ConnectDBHost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("sa")>
        Public Property ConnectUser() As String
            Get
                Return CType(Me("ConnectUser"), String)
            End Get
            Set
                Me("ConnectUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("ALGE")>
        Public Property Dateiname() As String
            Get
                Return CType(Me("Dateiname"), String)
            End Get
            Set
                Me("Dateiname") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Daten")>
        Public Property Datenpfad() As String
            Get
                Return CType(Me("Datenpfad"), String)
            End Get
            Set
                Me("Datenpfad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute(".")>
        Public Property DrabenorInstallpath() As String
            Get
                Return CType(Me("DrabenorInstallpath"), String)
            End Get
            Set
                Me("DrabenorInstallpath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("localhost")>
        Public Property Host() As String
            Get
                Return CType(Me("Host"), String)
            End Get
            Set
                Me("Host") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("../../../../../001_Minezo/src/bin/Debug/net48/Minezo.exe.config")>
        Public Property KonfigFile() As String
            Get
                Return CType(Me("KonfigFile"), String)
            End Get
            Set
                Me("KonfigFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("localhost")>
        Public Property Server() As String
            Get
                Return CType(Me("Server"), String)
            End Get
            Set
                Me("Server") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("template/alge.sql")>
        Public Property Template() As String
            Get
                Return CType(Me("Template"), String)
            End Get
            Set
                Me("Template") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("Vorlagen")>
        Public Property TemplateAblagePath() As String
            Get
                Return CType(Me("TemplateAblagePath"), String)
            End Get
            Set
                Me("TemplateAblagePath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("sa")>
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"), String)
            End Get
            Set
                Me("UserName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("./sqlcmd.exe")>
        Public Property SqlCmd() As String
            Get
                Return CType(Me("SqlCmd"), String)
            End Get
            Set
                Me("SqlCmd") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.dbCreate.My.MySettings
            Get
                Return Global.dbCreate.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
