Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LastPath() As String
            Get
                Return CType(Me("LastPath"), String)
            End Get
            Set(value As String)
                Me("LastPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("export.csv")>
        Public Property LastFile() As String
            Get
                Return CType(Me("LastFile"), String)
            End Get
            Set(value As String)
                Me("LastFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute(";")>
        Public Property LastTrennzeichen() As String
            Get
                Return CType(Me("LastTrennzeichen"), String)
            End Get
            Set(value As String)
                Me("LastTrennzeichen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property LastSelectOnly() As Boolean
            Get
                Return CType(Me("LastSelectOnly"), Boolean)
            End Get
            Set(value As Boolean)
                Me("LastSelectOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("True")>
        Public Property LastUeberschriftGenerieren() As Boolean
            Get
                Return CType(Me("LastUeberschriftGenerieren"), Boolean)
            End Get
            Set(value As Boolean)
                Me("LastUeberschriftGenerieren") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.import.My.MySettings
            Get
                Return Global.import.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
