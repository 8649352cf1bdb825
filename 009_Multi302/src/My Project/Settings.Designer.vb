Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastMandant() As String
            Get
                Return CType(Me("LastMandant"), String)
            End Get
            Set(value As String)
                Me("LastMandant") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastBegleitschein() As String
            Get
                Return CType(Me("LastBegleitschein"), String)
            End Get
            Set(value As String)
                Me("LastBegleitschein") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastUrbeleg() As String
            Get
                Return CType(Me("LastUrbeleg"), String)
            End Get
            Set(value As String)
                Me("LastUrbeleg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property TableGroup() As String
            Get
                Return CType(Me("TableGroup"), String)
            End Get
            Set(value As String)
                Me("TableGroup") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module MySettingsProperty
        Friend ReadOnly Property Settings() As Global.Multi302.My.MySettings
            Get
                Return Global.Multi302.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
